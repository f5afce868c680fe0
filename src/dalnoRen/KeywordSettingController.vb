' Holds keyword entries keyed by code, loaded from one of two string-collection settings picked by
' gubun. Init must run before SettingSave, since it sets gubun and mySet. Each stored line is a
' tab-separated code, title and keyword.
Imports cspModCommon

Namespace dalnoRen
Public Class KeywordSettingController
    Public Dict As Dictionary(Of String, KeywordModel)

    Private gubun As String
    Private collect As Specialized.StringCollection
    Private mySet As My.MySettings

    Public Structure KeywordModel
        Public code As String
        Public title As String
        Public keyword As String

        Sub New(text As String)
            Dim words As String() = Split(text, vbTab)
            code = words(0)
            ' Code is read straight from position 0; title and keyword come from positions 1 and 2
            ' through modCommon.Get.
            title = modCommon.[Get](Of String)(words, 1)
            keyword = modCommon.[Get](Of String)(words, 2)
        End Sub
    End Structure

    Sub New()
        Dict = New Dictionary(Of String, KeywordModel)
    End Sub


    Public Sub Init(gubun As String)
        Me.gubun = gubun

        mySet = New My.MySettings()
        ' Only "C5" selects keywords_c5; any other gubun selects keywords_d.
        collect = If(gubun = "C5", mySet.keywords_c5, mySet.keywords_d)
        SetDict()
    End Sub

    Private Sub SetDict()
        Dict.Clear()
        For Each text As String In collect
            Dim key As New KeywordModel(text)
            ' Add throws on a repeated code, so a duplicate line stops the load.
            Dict.Add(key.code, key)
        Next
    End Sub

    Public Function GetModel(code As String) As KeywordModel
        Dim key As New KeywordModel
        ' For a missing code, TryGetValue leaves key at its default, so every field is Nothing.
        Dict.TryGetValue(code, key)
        Return key
    End Function

    Public Sub SettingSave(collect As Specialized.StringCollection)
        If gubun = "C5" Then
            ' Dict is not rebuilt here, so it keeps the old entries until Init runs again.
            mySet.keywords_c5 = collect
        Else
            mySet.keywords_d = collect
        End If

        mySet.Save()
    End Sub


    Public Sub SettingReset()

    End Sub

End Class
End Namespace
