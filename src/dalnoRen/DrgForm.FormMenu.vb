' Builds the form submenu from the database. FormMenuAdd queries the forms assigned to the current
' user, leaving out two mrf_kind values, and passes each row to AddmnuButton. AddmnuButton
' attaches a button under btnForm, packs its index and form code into Tag, and wires it to
' btnObj_Click. Two option buttons toggle the reason box, and closing the form logs the logout.
Option Strict Off
Option Explicit On

Imports cspModCommon.modCommon
Imports MySql.Data.MySqlClient.MySqlConnection
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType


Namespace dalnoRen
Partial Public Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    '================================================================
    Private Sub FormMenuAdd()
        Dim formDT As DataTable = Nothing
        Dim strSQL As String = ""
        Dim nCnt As Integer

        Dim strForm As String
        Dim strName As String

        Dim mnuButton() As DevComponents.DotNetBar.ButtonItem

        ' With nCnt still 0, this gives a one-slot array.
        ReDim mnuButton(nCnt)
        If TableExist(myCon, "", "emr", "mrform", False) Then
            ' The menu needs both tables; if the user-form table is missing, the method returns
            ' without adding anything.
            If TableExist(myCon, "", "emr", "emrusersform", False) = False Then Exit Sub

            Try
                strSQL = " SELECT DISTINCT euf_mrfcode, euf_mrfname FROM emr.emrusersform, emr.mrform "
                strSQL = strSQL & " WHERE euf_mrfcode = mrf_code "
                ' With a blank user ID the user filter is dropped, so forms assigned to any user
                ' are listed.
                If Trim(DusrR.ID) <> "" Then
                    strSQL = strSQL & " AND euf_user = '" & MySqlConnector.MySqlHelper.EscapeString(DusrR.ID) & "' "
                End If
                strSQL = strSQL & " AND NOT( mrf_kind IN ( 'SCAN', '차트서식' )) "
                strSQL = strSQL & " ORDER BY euf_seq ASC "
                formDT = My_SELECT(myCon, strSQL, WSREC.DBDir)
                If formDT.Rows.Count = 0 Then
                    formDT = Nothing
                    Exit Sub
                End If

                If formDT.Rows.Count > 0 Then
                    ' nCnt is incremented before use, so three rows get indexes 2, 3 and 4, and
                    ' slots 0 and 1 stay empty.
                    nCnt = 1
                    For Each row As DataRow In formDT.Rows
                        strForm = Trim(row("euf_mrfcode") & "")
                        strName = Trim(row("euf_mrfname") & "")
                        nCnt = nCnt + 1
                        ' The first row recreates the array, and later rows keep the buttons
                        ' already stored.
                        If nCnt = 2 Then
                            ReDim mnuButton(nCnt)
                        Else
                            ReDim Preserve mnuButton(nCnt)
                        End If

                        mnuButton(nCnt) = New DevComponents.DotNetBar.ButtonItem
                        AddmnuButton(mnuButton(nCnt), nCnt, strName, strForm)
                    Next
                End If
            Catch ex As Exception
                ' Buttons added before the failure stay in the menu.
                ErrLog2(strSQL, True)
                formDT = Nothing
                Exit Sub
            End Try
            formDT = Nothing
        End If

    End Sub
    Private Sub AddmnuButton(ByVal btnObj As DevComponents.DotNetBar.ButtonItem, ByVal Index As Integer, ByVal mrfName As String, ByVal mrfCode As String)
        btnForm.SubItems.Add(btnObj)
        ' Index 2 with code A01 gives the tag "2,FA01".
        btnObj.Tag = Index & ",F" & mrfCode
        btnObj.Text = mrfName
        AddHandler btnObj.Click, AddressOf btnObj_Click
    End Sub

    Private Sub opt42_0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles opt42_1.CheckedChanged, opt42_0.CheckedChanged
        Select Case sender.Name
            Case opt42_0.Name
                txt4_2_Reason.Enabled = False
            Case opt42_1.Name
                txt4_2_Reason.Enabled = True
        End Select
    End Sub

    Private Sub FrmDRG_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The logout is logged only when a positive login record number exists.
        If DusrR.plogAuto > 0 Then LoginLogInsert_Out(CInt(DusrR.plogAuto))
        MyBase.Dispose()
    End Sub

End Class
End Namespace
