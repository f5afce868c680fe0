' Stand-in for cspControls.dll modControls: combo fillers.
Imports cspModCommon.modCommon

Namespace cspControls
    Public Module modControls
        ' The business units that have doctors on ymd, as "<saup> 사업자" (an "00 전체" item first when asked).
        Public Sub ComboSet_Saup(cmb As ComboBox, ymd As String, Optional addAll As Boolean = False, Optional b2 As Boolean = False, Optional b3 As Boolean = False)
            cmb.Items.Clear()
            If addAll Then cmb.Items.Add("00 전체")
            For Each r As DataRow In Lookup("SELECT DISTINCT doctor_saup FROM doctor WHERE doctor_kwamok < '80' AND doctor_symd <= @p0 AND doctor_eymd >= @p0 ORDER BY doctor_saup", ymd).Rows
                cmb.Items.Add(r(0) & " 사업자")
            Next
        End Sub
    End Module
End Namespace
