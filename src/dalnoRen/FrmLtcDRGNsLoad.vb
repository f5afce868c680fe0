' Shows one patient admission's ward records for a chosen date range, hosting each record kind as
' a borderless child form docked inside a panel. The constructor fills the admission key, takes it
' from the report record when the key has no chart, looks up a missing end date in the ich table,
' and then sets the date pickers and the header label. On Load, and on each later tab change,
' FormAdd disposes earlier child forms, creates the one that matches the selected tab caption, and
' calls SearchProc. SearchProc passes the chart and the yyyyMMdd dates to that child's load
' method.
Option Explicit On

Imports cspModCommon.modCommon
Imports MySql.Data.MySqlClient
Namespace dalnoRen
	Public Class FrmLtcDRGNsLoad
		
		''' <summary>
		''' FormAdd disposes each of these and sets it to Nothing before it creates the child for
		''' the selected tab, so at most one is live in the panel; the I/O sheet tab uses
		''' frmWardIOSheetNew.
		''' </summary>
		Private frmWardNs As frmWardNs
        Private frmWardNtpr As frmWardNtpr
        Private frmWardVital As frmWardVital
        Private frmWardIOSheet As frmWardIOSheet
        Private frmWardIOSheetNew As frmWardIOSheet
        Private frmWardProgress As frmWardProgress
        Private frmMedication As ComPublic.frmMedication

        ''' <summary>
        ''' This key is used by every search; when its Chart is blank, the constructor copies the
        ''' fields from drgR.
        ''' </summary>
        Private aKeyR As Structures.ADRGKey
        ''' <summary>
        ''' Tab-change events are ignored until Load has built the first child form.
        ''' </summary>
        Private FormLoadChk As Boolean = False
        '--------------------------------------------------------------------------------
        '	기존의 DRG 등에서 사용하던 것을 수정
        	Friend Sub New(ByVal ADRGKey As Structures.ADRGKey, Optional ByVal drgR As DRGReportRecord = Nothing)
                
                'This call is required by the Windows Form Designer.
                InitializeComponent()
		
			'Add any initialization after the InitializeComponent() call.
			aKeyR = ADRGKey
			
			' drgR must be supplied when the key's chart is blank, or these reads fail on Nothing.
			' The end date comes from drgR.Teymd.
			If Trim(aKeyR.Chart) = "" Then
				aKeyR.Saup = drgR.Saup
				aKeyR.Chart = drgR.Chart 
				aKeyR.Yuhyung = drgR.Yuhyung
				aKeyR.Startymd = drgR.Startymd
				aKeyR.Endymd = drgR.Teymd
				
				aKeyR.Suname = drgR.Suname
				aKeyR.Sex = drgR.Sex
				aKeyR.Nai = drgR.Nai
				aKeyR.Ibymd = drgR.Ibymd
				aKeyR.Byungsil = drgR.Byungsil
			End If

            ' Turns a yyyyMMdd string into a Date. For example, "20200315" gives Val 20200315,
            ' which formats as "2020-03-15" and parses. An empty or invalid value gives Val 0,
            ' which formats as "0000-00-00", is not a date, and falls back to today.
            Dim GetYmdDate = Function(Ymd As String) As Date
                                 Dim rtnDate As Date
                                 If IsDate(Format(Val(Ymd), "0000-00-00")) Then
                                     rtnDate = CDate(Format(Val(Ymd), "0000-00-00"))
                                 Else
                                     rtnDate = Date.Now
                                 End If
                                 Return rtnDate
                             End Function
			
			' Looks for an ich episode that is open on the start date: it started on or before the
			' start date and has either no end or an end on or after it. The first row's end date
			' is used. If no row matches, or the end is blank, the end picker shows today.
			If aKeyR.Endymd = "" Then
                Dim SQL As String = String.Format("SELECT ch_endymd FROM ich 
                     WHERE ch_saup = '{0}'
                     AND ch_chart = '{1}'
                     AND ch_ibymd = '{2}'
                     AND ch_yuhyung = '{3}'
                     AND ch_startymd <= '{4}'
                     AND (ch_endymd = '' OR ch_endymd >= '{5}')
                     AND ch_jabo < '1' ", SqlText(aKeyR.Saup), SqlText(aKeyR.Chart), SqlText(aKeyR.Ibymd), SqlText(aKeyR.Yuhyung), SqlText(aKeyR.Startymd), SqlText(aKeyR.Startymd))

                ' The reader is closed and disposed inside the With block, so the connection is
                ' not left with an open reader.
                With MyReader(myCon, SQL, WSREC.DBDir)
                    If .HasRows Then
                        .Read()
                        aKeyR.Endymd = Trim(.Item("ch_endymd") & "")
                    End If
                    .Close()
                    .Dispose()
                End With

            End If
			
			dtiSymd.Value = GetYmdDate(aKeyR.Startymd)
			dtiEymd.Value = GetYmdDate(aKeyR.Endymd)
			
			' Byungsil is split by position into characters 1–3, 4–7 and 8–9, shown joined by
			' slashes.
			lbl.Text = "수진자명: " & aKeyR.Suname & "(" & aKeyR.Chart & ")   " & "성/나이: " & aKeyR.Sex & "/" & aKeyR.Nai _
				 & "   " & "입원일자: " & Format(Val(aKeyR.Ibymd), "0000-00-00") & "   " & "병동: " & Strings.Left(aKeyR.Byungsil, 3) & "/" & Mid(aKeyR.Byungsil, 4, 4) & "/" & Mid(aKeyR.Byungsil, 8, 2)
			
		End Sub

        ''' <summary>
        ''' Escapes quotes and backslashes for the string-built SQL; a Nothing value becomes an
        ''' empty string.
        ''' </summary>
        Private Shared Function SqlText(ByVal value As String) As String
            Return MySqlHelper.EscapeString(If(value, ""))
        End Function
		
		Private Sub FrmLtcDRGNsLoad_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
			Me.Dispose()
		End Sub
		
		Private Sub FrmLtcDRGNsLoad_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
			Call FormAdd()
            Me.FormLoadChk = True
        End Sub
		
		
		''' <summary>
		''' The caption is trimmed and upper-cased so it matches the Case strings in FormAdd and
		''' SearchProc.
		''' </summary>
		Private ReadOnly Property SelectedTabText() As Object
			Get
				
				SelectedTabText = UCase(Trim(stabNs.SelectedTab.Text))
				
			End Get
		End Property

        Private Sub FormAdd()
            Dim subForm As Form = Nothing
		
		    'tabPage 세부화면 모두소멸

            For Each ctrl As Control In pnlBody.Controls
                pnlBody.Controls.Remove(ctrl)
            Next

            If Me.frmWardNs IsNot Nothing Then
                Me.frmWardNs.Dispose()
                Me.frmWardNs = Nothing
            End If

            If Me.frmWardVital IsNot Nothing Then
                Me.frmWardVital.Dispose()
                Me.frmWardVital = Nothing
            End If

            If Me.frmWardNtpr IsNot Nothing Then
                Me.frmWardNtpr.Dispose()
                Me.frmWardNtpr = Nothing
            End If

            If Me.frmWardIOSheetNew IsNot Nothing Then
                Me.frmWardIOSheetNew.Dispose()
                Me.frmWardIOSheetNew = Nothing
            End If

            If Me.frmWardProgress IsNot Nothing Then
                Me.frmWardProgress.Dispose()
                Me.frmWardProgress = Nothing
            End If

            If Me.frmMedication IsNot Nothing Then
                Me.frmMedication.Dispose()
                Me.frmMedication = Nothing
            End If


            ' A caption that matches no Case leaves subForm as Nothing, so the panel stays empty
            ' and no search runs.
            Select Case SelectedTabText

                Case "간호기록"
                    frmWardNs = New frmWardNs
                    subForm = (Me.frmWardNs)

                Case "VITAL"
                    frmWardVital = New frmWardVital
                    subForm = (Me.frmWardVital)

                Case "임상관찰"
                    Me.frmWardNtpr = New frmWardNtpr
                    subForm = (Me.frmWardNtpr)

                Case "I/O SHEET"
                    frmWardIOSheetNew = New frmWardIOSheet
                    subForm = (Me.frmWardIOSheetNew)

                Case "경과기록"
                    Me.frmWardProgress = New frmWardProgress
                    subForm = (Me.frmWardProgress)
                Case "투약주사기록"
                    Me.frmMedication = New ComPublic.frmMedication(True)
                    subForm = (Me.frmMedication)

            End Select

            ' TopLevel must be False before a Form can be added to a panel's Controls.
            If subForm IsNot Nothing Then
                subForm.TopLevel = False
                subForm.FormBorderStyle = FormBorderStyle.None
                subForm.Dock = DockStyle.Fill
                Me.pnlBody.Controls.Add(subForm)

                subForm.Show()

                ' Loads the new child at once, using the dates currently in the pickers.
                Call SearchProc()

            End If

        End Sub
        ''' <summary>
        ''' Depends on FormAdd having created the child for the current tab; the same caption picks
        ''' both the child and the call made here.
        ''' </summary>
        Private Sub SearchProc()

            Dim strS As String = Format(dtiSymd.Value, "yyyyMMdd")
            Dim strE As String = Format(dtiEymd.Value, "yyyyMMdd")
            ' Lets pending UI messages run before the controls are disabled and the load starts.
            Application.DoEvents()


            ' Blocks tab changes during a load, because a tab change would dispose the child that
            ' is loading.
            Me.stabNs.Enabled = False


            Me.btnSearch.Enabled = False
		
		    Select Case SelectedTabText
			    Case "간호기록"
                    Me.frmWardNs.nsList(aKeyR.Chart, strS, strE)
                Case "VITAL"
                    Me.frmWardVital.vitalList(aKeyR.Chart, strS, strE)
                Case "임상관찰"
                    Me.frmWardNtpr.ntprList(aKeyR.Chart, strS, strE)
                Case "I/O SHEET"
                    Me.frmWardIOSheetNew.IOSheetLoad(aKeyR.Chart, strS, strE)
                Case "경과기록"
                    Me.frmWardProgress.ProgressRead(aKeyR.Saup, aKeyR.Chart, strS, strE)
                Case "투약주사기록"
                    ' The medication form is configured first, with the end date as its reference
                    ' date; History then reads the full range.
                    Me.frmMedication.Environment_Setting(False, LusrR, aKeyR.Saup, aKeyR.Chart, aKeyR.Suname, aKeyR.Yuhyung, aKeyR.Jinchal, strE, aKeyR.Ibymd, aKeyR.Byungsil, "")
                    Me.frmMedication.History(Nothing, False, strS, strE)


            End Select
		
		
		    Me.stabNs.Enabled = True
		    Me.btnSearch.Enabled = True
		
        End Sub
		
		Private Sub btnSearch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSearch.Click
			Call SearchProc()
		End Sub

        ''' <summary>
        ''' Rebuilds the panel only after Load has run, so selection changes during initialisation
        ''' do nothing.
        ''' </summary>
        Private Sub stabNs_SelectedTabChanged(sender As Object, e As DevComponents.DotNetBar.SuperTabStripSelectedTabChangedEventArgs) Handles stabNs.SelectedTabChanged
            If Me.FormLoadChk = True Then FormAdd()
        End Sub

        Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
            Me.Close()
        End Sub
    End Class
End Namespace
