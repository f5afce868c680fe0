Namespace dalnoRen
Partial Public Class 환자평가표
    ' The reverse of LtcDRGDisplay's ChkDisplay: element n is 1 when box n-1 is checked, element 0 stays 0.
    Private Function BuildCheckFlags(ChkBox As CheckBox(), Upper As Integer) As Integer()
        Dim flags(Upper) As Integer
        For i As Integer = 0 To Math.Min(UBound(ChkBox), Upper - 1)
            flags(i + 1) = IIf(ChkBox(i).Checked, 1, 0)
        Next
        Return flags
    End Function
End Class
End Namespace
