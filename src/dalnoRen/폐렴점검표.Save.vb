Imports cspModCommon

Namespace dalnoRen
Partial Public Class 폐렴점검표

    ' Saves the checklist in pnelist as well, where PNELoad and PNEDelete find it.
    Friend Function PNESave() As Boolean
        Dim ldlR As Structures.emrLtcDrgListRecord
        If Not pneToStructureSetting(ldlR) Then Return False
        OldListSave("pne", {"q1", "q2", "q3", "q4", "q5", "q6"}, pneAutoSeek(ADKey.Chart, ADKey.Yuhyung, ADKey.Ibymd, ADKey.Startymd),
                    ldlR, Format(frmLtcDRG.dtpYmd.Value, "yyyyMMdd"), If(frmLtcDRG.chkEnd.Checked, "1", "0"))
        Return True
    End Function

End Class
End Namespace
