Imports VB = Microsoft.VisualBasic

Namespace dalnoRen
Partial Public Class userSpread_패혈증점검표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView

    ' Fills the sepsis checklist sheet from a record that LtcDrgData read with index 2: the answers come from
    ' its lineText (SepQ1, SepQ21 to SepQ24), each ticking its 유 (1) or 무 (0) box.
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
            ' The claim holds on 1 or on 2 (two of ⑴ to ⑷), so every answer is printed.
            IS_pCellSet("DQ1_" & ldlR.SepQ1, "▣")
            IS_pCellSet("DQ21_" & ldlR.SepQ21, "▣")
            IS_pCellSet("DQ22_" & ldlR.SepQ22, "▣")
            IS_pCellSet("DQ23_" & ldlR.SepQ23, "▣")
            IS_pCellSet("DQ24_" & ldlR.SepQ24, "▣")
            ' Any value other than "1" ticks the nurse box.
            IS_pCellSet(IIf(ldlR.Doctor = "1", "의사", "간호사"), "▣")

            IS_pCellSet("평가자", ldlR.Tester)
        End With
    End Sub

End Class
End Namespace
