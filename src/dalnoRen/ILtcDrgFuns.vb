' Declares what a caller uses to drive a form through an interface: a settable key, Boolean
' functions that take a list record, and subs with optional flags.
Namespace dalnoRen
    Public Interface ILtcDrgFuns

        Property ADKey() As Structures.ADRGKey
        Function LtcDRGDisplay(ldlR As Structures.emrLtcDrgListRecord, Optional ByVal nRepeat As Boolean = False, Optional ByVal CompareLoad As Boolean = False) As Boolean
        ''' <summary>
        ''' ByRef lets the implementer assign the caller's record.
        ''' </summary>
        Function patRecordSetting(ByRef ldlR As Structures.emrLtcDrgListRecord) As Boolean
        Sub AutoDataSetting(Optional AutoCheck As Boolean = False)
        Sub SetCode(LDRGCode As String, StartYmd As String)
        Sub LtcDRGClear(Optional Repeat As Boolean = False)
        Sub FocusToPanelA5()
        Sub CheckToOptA5_1()
        ReadOnly Property tabPatient() As DevComponents.DotNetBar.TabControl

    End Interface
End Namespace
