' Fills a pneumonia checklist sheet from one record by writing each value into the first-sheet
' cell whose tag matches a fixed label, and marking chosen answers with a box character.
Imports VB = Microsoft.VisualBasic

Namespace dalnoRen
Partial Public Class userSpread_폐렴점검표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView

    ''' <summary>
    ''' DataSetting
    ''' </summary>
    Friend Sub DataSetting(ldlR As Structures.emrLtcDrgListRecord)
        With FpSpread1.Sheets(0)
            ' Looks up the cell by tag and sets it, silently skipping tags the sheet layout lacks.
            Dim IS_pCellSet = Sub(CellTag As String, CellValue As String)
                                  Dim pCell = .GetCellFromTag(Nothing, CellTag)
                                  If pCell Is Nothing Then Return
                                  pCell.Value = CellValue
                              End Sub
            IS_pCellSet("차트번호", ldlR.Chart & "-" & ldlR.Yuhyung)
            ' Splits the room code into 3-, 4- and 2-character pieces joined by slashes.
            IS_pCellSet("병실", VB.Left(ldlR.Byungsil, 3) & "/" & VB.Mid(ldlR.Byungsil, 4, 4) & "/" & VB.Mid(ldlR.Byungsil, 8, 2))
            ' Val turns the digit string into a number, which the format pattern splits into year,
            ' month and day digits.
            IS_pCellSet("입원일", Format(Val(ldlR.Ibymd), "0000년 00월 00일"))
            IS_pCellSet("시작일", Format(Val(ldlR.Startymd), "0000년 00월 00일"))
            IS_pCellSet("환자명", ldlR.Suname)
            IS_pCellSet("진단일", Format(Val(ldlR.Ymd), "0000년 00월 00일"))
            ' The follow-up answers are marked only when question 1 was answered 1; each tag is
            ' "CQn_" plus that answer's value.
            If ldlR.PneumoniaQ1 = 1 Then
                IS_pCellSet("CQ1_" & ldlR.PneumoniaQ1, "▣")
                IS_pCellSet("CQ2_" & ldlR.PneQ2, "▣")
                IS_pCellSet("CQ3_" & ldlR.PneQ3, "▣")
                IS_pCellSet("CQ4_" & ldlR.PneQ4, "▣")
                IS_pCellSet("CQ5_" & ldlR.PneQ5, "▣")
                IS_pCellSet("CQ6_" & ldlR.PneQ6, "▣")
            End If
            ' A doctor value of "1" marks the doctor cell; any other value marks the nurse cell.
            IS_pCellSet(IIf(ldlR.Doctor = "1", "의사", "간호사"), "▣")

            IS_pCellSet("평가자", ldlR.Tester)
        End With


    End Sub

End Class
End Namespace
