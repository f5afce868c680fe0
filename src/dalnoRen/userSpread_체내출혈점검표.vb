Imports VB = Microsoft.VisualBasic

Namespace dalnoRen
Partial Public Class userSpread_체내출혈점검표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView

    ' Fills the internal-bleeding checklist sheet from a record that LtcDrgData read with index 3: the answers come from
    ' its lineText (HemQ1 to HemQ3), each ticking its 유 (1) or 무 (0) box.
    Friend Sub DataSetting(ldlR As Structures.emrLtcDrgListRecord)
        With FpSpread1.Sheets(0)
            Dim IS_pCellSet = Sub(CellTag As String, CellValue As String)
                                  Dim pCell = .GetCellFromTag(Nothing, CellTag)
                                  If pCell Is Nothing Then Return
                                  pCell.Value = CellValue
                              End Sub
            IS_pCellSet("차트번호", ldlR.Chart & "-" & ldlR.Yuhyung)
            IS_pCellSet("병실", VB.Left(ldlR.Byungsil, 3) & "/" & VB.Mid(ldlR.Byungsil, 4, 4) & "/" & VB.Mid(ldlR.Byungsil, 8, 2))
            IS_pCellSet("입원일", Format(Val(ldlR.Ibymd), "0000년 00월 00일"))
            IS_pCellSet("시작일", Format(Val(ldlR.Startymd), "0000년 00월 00일"))
            IS_pCellSet("환자명", ldlR.Suname)
            IS_pCellSet("진단일", Format(Val(ldlR.Ymd), "0000년 00월 00일"))
            ' Every answer is printed, so a missing finding 1 shows as its 무 box.
            IS_pCellSet("EQ1_" & ldlR.HemQ1, "▣")
            IS_pCellSet("EQ2_" & ldlR.HemQ2, "▣")
            IS_pCellSet("EQ3_" & ldlR.HemQ3, "▣")
            ' Any value other than "1" ticks the nurse box.
            IS_pCellSet(IIf(ldlR.Doctor = "1", "의사", "간호사"), "▣")

            IS_pCellSet("평가자", ldlR.Tester)
        End With
    End Sub

End Class
End Namespace
