Namespace dalnoRen
''' <summary>
''' One nsiosheet intake row as NsIoSheetRepository selects it.
''' </summary>
Public Class NsIoSheetModel
    Public Ymd As String, Shift As String, Time As String, Nurse As String, In_index As String
    Public In_water As Double, In_dietcc As Double, In_dietcal As Double, In_etccc As Double, In_etccal As Double, In_fluidcc As Double, In_fluid As Double

    ''' <summary>
    ''' Each field is read by column name; appending "" turns a database null into an empty string,
    ''' so text fields become "" and number fields go through Val.
    ''' </summary>
    Public Sub New(dr As MySqlDataReader)
        Ymd = Trim(dr("io_ymd") & "")
        Shift = Trim(dr("io_shift") & "")
        Time = Trim(dr("io_time") & "")
        Nurse = Trim(dr("io_nurse") & "")
        In_index = Trim(dr("io_in_index") & "")
        ' Val reads only leading digits, so "12.5" gives 12.5 and a blank or non-numeric value
        ' gives 0.
        In_water = Val(dr("io_in_water") & "")
        In_dietcc = Val(dr("io_in_dietcc") & "")
        In_dietcal = Val(dr("io_in_dietcal") & "")
        In_etccc = Val(dr("io_in_etccc") & "")
        In_etccal = Val(dr("io_in_etccal") & "")
        In_fluidcc = Val(dr("io_in_fluidcc") & "")
        In_fluid = Val(dr("io_in_fluid") & "")
    End Sub
End Class
End Namespace
