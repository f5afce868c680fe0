Namespace dalnoRen
Partial Public Class DrgForm

    ' Column order of both sheets of sprIbList, as sprIbList_CellDoubleClick reads them.
    Private Enum cSprIbType
        Chart
        Yuhyung
        Name
        Sex
        Nai
        Station
        Ibymd
        Startymd
        EndYmd
        Jumin
        Saup
        Yoyangkiho
        fibyumd
        drrAuto
    End Enum
    Private Enum cSprDrList
        Chart
        Yuhyung
        Name
        Sex
        Nai
        Station
        Ibymd
        Startymd
        EndYmd
        Jumin
        Saup
        Yoyangkiho
        fibyumd
        drrAuto
    End Enum

    ' The main diagnosis (first row of sprSK) and the next three other codes; a code repeated in a
    ' later month counts once.
    Private Sub CopySkCodes(ByRef r As DRGReportRecord)
        Dim sk As New List(Of String)
        With sprSK.Sheets(0)
            For i As Integer = 0 To .RowCount - 1
                Dim code As String = Trim(.Cells(i, 0).Value & "")
                If code <> "" AndAlso Not sk.Contains(code) Then sk.Add(code)
            Next
        End With
        sk.AddRange({"", "", "", ""})
        r.skCode = sk(0) : r.skCode1 = sk(1) : r.skCode2 = sk(2) : r.skCode3 = sk(3)
    End Sub

End Class
End Namespace
