Imports cspModCommon

Namespace dalnoRen
Partial Public Class 패혈증점검표

    ' Saves the checklist in seplist as well, where SEPLoad and SEPDelete find it.
    Friend Function SEPSave() As Boolean
        Dim ldlR As Structures.emrLtcDrgListRecord
        If Not sepToStructureSetting(ldlR) Then Return False
        OldListSave("sep", {"q1", "q21", "q22", "q23", "q24"}, sepAutoSeek(ADKey.Chart, ADKey.Yuhyung, ADKey.Ibymd, ADKey.Startymd),
                    ldlR, Format(_mainForm.dtpYmd.Value, "yyyyMMdd"), If(_mainForm.chkEnd.Checked, "1", "0"))
        Return True
    End Function

End Class
End Namespace
