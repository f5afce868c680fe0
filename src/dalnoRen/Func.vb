' Shared helpers for WinForms forms and a FarPoint spread grid: resetting input controls through
' the whole control tree, setting checkbox groups, keeping the last checkbox of a group exclusive
' with the others, and treating a grid row's checkbox columns as a single choice whose caption can
' be read back. The shared bolControlLock flag stops ChkBoxEvent from re-entering while it changes
' Checked states itself.
Imports System.Runtime.CompilerServices

Namespace dalnoRen
Public Class Func
    ''' <summary>
    ''' True only while ChkBoxEvent is changing boxes, so any call made meanwhile, such as one
    ''' raised by its own Checked changes, returns at once.
    ''' </summary>
    Shared bolControlLock As Boolean

    Public Shared Sub ControlsClear(ByVal ParentCtrl As Control)
        For Each ctl As Control In ParentCtrl.Controls
            Select Case True
                Case TypeOf ctl Is CheckBox : DirectCast(ctl, CheckBox).Checked = False
                Case TypeOf ctl Is RadioButton : DirectCast(ctl, RadioButton).Checked = False
                Case TypeOf ctl Is DevComponents.Editors.DateTimeAdv.DateTimeInput : DirectCast(ctl, DevComponents.Editors.DateTimeAdv.DateTimeInput).Value = Nothing
                Case TypeOf ctl Is DevComponents.DotNetBar.Controls.TextBoxX : DirectCast(ctl, DevComponents.DotNetBar.Controls.TextBoxX).Text = Nothing
                Case TypeOf ctl Is DevComponents.Editors.IntegerInput : DirectCast(ctl, DevComponents.Editors.IntegerInput).Value = 0
                Case TypeOf ctl Is DevComponents.Editors.DoubleInput : DirectCast(ctl, DevComponents.Editors.DoubleInput).Value = 0.0
            End Select

            ' Containers are walked recursively, so controls inside nested panels and group boxes
            ' are reset too.
            If ctl.HasChildren = True Then
                ControlsClear(ctl)
            End If
        Next
    End Sub

    Public Shared Sub CheckBoxChecked(ByVal chkBoxs() As Object, Optional ByVal Checked As Boolean = True)
        For Each obj As Object In chkBoxs
            ' Late-bound call that needs Option Strict Off, so every element must expose a
            ' settable Checked property or the call fails at run time.
            obj.Checked = Checked
        Next
    End Sub

    Public Shared Sub ChkBoxEvent(ByVal sender As CheckBox, ByVal ParamArray Chk() As CheckBox)
        If bolControlLock = True Then Return
        bolControlLock = True

        Dim bolCheck As Boolean = False

        With Chk
            Dim LastIndex As Integer = UBound(Chk)
            ' The last box acts as the "none" choice. With boxes a, b and c, checking c clears a
            ' and b. Any other change sets c to checked only when neither a nor b is checked.
            ' Unchecking c while a and b are off therefore checks c again.
            If sender.Name = Chk(LastIndex).Name AndAlso Chk(LastIndex).Checked = True Then
                For lng As Integer = 0 To LastIndex - 1
                    Chk(lng).Checked = False
                Next
            Else
                For lng As Integer = 0 To LastIndex - 1
                    If Chk(lng).Checked = True Then
                        bolCheck = True
                    End If
                Next
                If bolCheck = False Then
                    Chk(LastIndex).Checked = True
                Else
                    Chk(LastIndex).Checked = False
                End If
            End If
        End With

        bolControlLock = False
    End Sub

    Public Shared Sub SpreadCheck(ByVal Spr As FarPoint.Win.Spread.FpSpread, ByVal tRow As Integer, ByVal tCol As Integer)
        With Spr.Sheets(0)
            Dim ColLastIndex As Integer = .ColumnCount - 1
            ' The loop starts at column 1, so column 0 is never touched. Every other column in the
            ' row except tCol becomes False, which leaves one choice per row.
            For lng As Integer = 1 To ColLastIndex
                If lng <> tCol Then
                    .Cells(tRow, lng).Value = False
                End If
            Next
        End With
    End Sub


    Public Shared Function SpreadValue(ByVal Spr As FarPoint.Win.Spread.FpSpread, ByVal Row As Integer, ByVal sCol As Integer, ByVal eCol As Integer) As String
        With Spr.Sheets(0)
            For lng As Integer = sCol To eCol
                ' Returns the caption of the first True cell between sCol and eCol. Each column in
                ' that range must use CheckBoxCellType, or the cast throws.
                If .Cells(Row, lng).Value = True Then
                    Return DirectCast(.Columns(lng).CellType, FarPoint.Win.Spread.CellType.CheckBoxCellType).Caption.ToString
                End If
            Next
            ' If nothing is checked, the integer 0 is converted and the function returns the
            ' string "0".
            Return 0
        End With
    End Function

End Class
End Namespace
