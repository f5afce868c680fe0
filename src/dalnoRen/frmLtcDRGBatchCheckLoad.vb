' Copies an LTC DRG list record into the header spread's tagged cells, then builds the patient
' evaluation control for the record's version, loads the record into it and docks it in the body
' panel.
Namespace dalnoRen
Public Class frmLtcDRGBatchCheckLoad
    Friend Sub FirstSetting(ByVal ldlR As Structures.emrLtcDrgListRecord)
        Dim DisplayCell = Sub(CellTag As String, Value As String)
                              FpSpread2.Sheets(0).GetCellFromTag(Nothing, CellTag).Value = Value
                              Exit Sub
                          End Sub
        With Me
            DisplayCell("차트번호", ldlR.Chart)
            DisplayCell("수진자명", ldlR.Suname)
            DisplayCell("성/나이", ldlR.Sex & "/" & Val(ldlR.Nai))
            ' Val of an empty or non-numeric date gives 0, which formats as 0000-00-00.
            DisplayCell("작성일자", Format(Val(ldlR.Ymd), "0000-00-00"))
            DisplayCell("입원일자", Format(Val(ldlR.Ibymd), "0000-00-00"))
            DisplayCell("시작일자", Format(Val(ldlR.Startymd), "0000-00-00"))
            ' Ward text is cut into three-, four- and two-character pieces; empty text leaves the
            ' cell as it was.
            If ldlR.Byungsil <> "" Then DisplayCell("병동", Strings.Left(ldlR.Byungsil, 3) & "/" & Mid(ldlR.Byungsil, 4, 4) & "/" & Mid(ldlR.Byungsil, 8, 2))
            DisplayCell("ADL점수", ldlR.ADL)

        End With


        ' The record is shown in the form of its own version (090, 091 or 092).
        Dim user환자평가표 As Object = If(ldlR.Version >= "092", New 환자평가표092(True), If(ldlR.Version = "091", CObj(New 환자평가표091(True)), New 환자평가표090(True)))
        ' Versions compare as strings, so any value below "092" other than "091" falls back to
        ' 090.
        With user환자평가표
            .Dock = DockStyle.Fill
            .FormLoadChk = True
            .LtcDRGClear(False)
            .LtcDRGDisplay(ldlR, False, False)
        End With
        pnlBody.Controls.Add(user환자평가표)
    End Sub

End Class
End Namespace
