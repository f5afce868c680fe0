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

    ' The main diagnosis (first row of sprSK) and the next three.
    Private Sub CopySkCodes(ByRef r As DRGReportRecord)
        Dim sk() As String = {"", "", "", ""}
        With sprSK.Sheets(0)
            For i As Integer = 0 To Math.Min(3, .RowCount - 1)
                sk(i) = Trim(.Cells(i, 0).Value & "")
            Next
        End With
        r.skCode = sk(0) : r.skCode1 = sk(1) : r.skCode2 = sk(2) : r.skCode3 = sk(3)
    End Sub

End Class
End Namespace
