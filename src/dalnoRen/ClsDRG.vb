' Entry points that open, compute and print DRG and long-term-care (LTC DRG) checklists. Each one
' resolves an app path, the user and sign state, and the required tables before handing off to a
' form or to the seek routines. The DRG path sets DRGappPath, runs ComNameSeek and DRGTableCreate,
' and then either shows DrgForm or returns DRGcodeSeek's result. The LTC path sets LDRGAppPath and
' LusrR, creates its list tables and shows FrmLtcDrgMain. Printing builds FarPoint sheets from
' stored records, and pnelist and seplist rows are copied into the LTC list and flagged with etc3
' = '1' so later runs skip them.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win
Imports MySql.Data.MySqlClient
Imports System.Data.DataTable
Imports cspModCommon
Imports cspModCommon.modCommon
Imports cspVarSetup
Imports cspVarSetup.clsVarSetup

Namespace dalnoRen
''' <summary>
''' The class declares no fields. Its methods read and write module-level values such as DRGappPath,
''' LDRGAppPath, LusrR, WSREC and myCon, and these are set here before forms are created or seek
''' routines run.
''' </summary>
Public Class ClsDRG
    Sub New()

    End Sub

    ''' <summary>
    ''' Opens the DRG report form for one admission. The path falls back from tappPath to BasePath
    ''' and then to the startup folder, so an empty argument still yields a path.
    ''' </summary>
    Public Sub DRGReportLoad(tCon As MySqlConnection, tWSREC As clsVarSetup.SuRec, tWKSREC() As KwaSuRec,
                                 Optional tappPath As String = "", Optional ByVal tUsrR As clsVarSetup.userRecord = Nothing, Optional Saup As String = "", Optional Chart As String = "", Optional Yuhyung As String = "", Optional Ibymd As String = "", Optional ByVal Startymd As String = "", Optional tLoadingHwnd As Long = 0)
        DRGappPath = tappPath
        ' Trim makes an all-space path count as empty, so the fallback applies to it too.
        If Microsoft.VisualBasic.Trim(DRGappPath) = "" Then
            DRGappPath = BasePath
        End If
        If Microsoft.VisualBasic.Trim(DRGappPath) = "" Then
            DRGappPath = Application.StartupPath
        End If

        ' ComNameSeek and then DRGTableCreate run in the same order as in DRGCodeFromInterface.
        ComNameSeek()

        Dim DRGReportForm As dalnoRen.DrgForm = New dalnoRen.DrgForm

		' The user record is given to the form first, because the sign check below receives the
		' form's own DusrR and NOSIGN rather than tUsrR.
		DRGReportForm.DusrR = tUsrR
		With DRGReportForm
			' A blank user ID skips modDRG.userCheck, so NOSIGN keeps whatever value the new form
			' started with.
			If Microsoft.VisualBasic.Trim(.DusrR.ID) <> "" Then
				modDRG.userCheck(.DusrR, .NOSIGN, False)
			End If
		End With

		' Tables are ensured before ChartLoad, which is the first call here that gives the form an
		' admission to load.
		DRGTableCreate()
		DRGReportForm.Show()
		DRGReportForm.BringToFront()
		DRGReportForm.ChartLoad(Saup, Chart, Yuhyung, Ibymd, Startymd)
		' Only the local reference is dropped; a form opened with Show stays open.
		DRGReportForm = Nothing
	End Sub

    ''' <summary>
    ''' Computes a DRG code without opening a form. It prepares the same path, names and tables as
    ''' DRGReportLoad and returns DRGcodeSeek's result. The ByRef optionals (Ilsu, addCode, drgName,
    ''' drgWeight, drgGasan1 to 3, errMessage and others) are passed straight through, so callers
    ''' receive whatever DRGcodeSeek assigns to them.
    ''' </summary>
    Public Function DRGCodeFromInterface(tCon As MySqlConnection, tWSREC As clsVarSetup.SuRec,
                                Yoyangkiho As String, Saup As String, Chart As String, Yuhyung As String, Ibymd As String, Startymd As String, Endymd As String, ByVal Jumin As String,
                                        Optional ByRef Ilsu As Integer = 0, Optional ByRef addCode As String = "", Optional ByRef drgGonghyu As String = "", Optional ByRef drgNight As String = "", Optional ByVal tappPath As String = "",
        Optional ByRef errMessage As String = "", Optional proGubun As Integer = 0, Optional ByRef drgName As String = "", Optional chungTrue As Boolean = False, Optional ByRef MT036 As String = "", Optional ByRef opDate As String = "", Optional ByRef drgWeight As String = "", Optional ByRef drgGasan1 As String = "", Optional ByRef drgGasan2 As String = "", Optional ByRef drgError As String = "", Optional ByRef drgGasan3 As String = "", Optional ByRef exeptionIndex As String = "") As String
        DRGappPath = tappPath
        If Microsoft.VisualBasic.Trim(DRGappPath) = "" Then
            DRGappPath = BasePath
        End If

        If Microsoft.VisualBasic.Trim(DRGappPath) = "" Then
            DRGappPath = Application.StartupPath
        End If
		ComNameSeek()

		DRGTableCreate()
        ' The argument order here differs from this method's signature: errMessage and proGubun
        ' come before Ilsu. Any change to DRGcodeSeek's parameters must be mirrored here.
        DRGCodeFromInterface = DRGcodeSeek(Yoyangkiho, Saup, Chart, Yuhyung, Ibymd, Startymd, Endymd, Jumin, errMessage, proGubun, Ilsu, addCode, drgGonghyu, drgNight, drgName, chungTrue, MT036, opDate, drgWeight, drgGasan1, drgGasan2, drgError, drgGasan3, exeptionIndex)

    End Function

    ''' <summary>
    ''' Opens the LTC checklist main form for one admission after permission, certificate and sign
    ''' setup.
    ''' </summary>
    Public Sub LtcDrgLoad(tCon As MySqlConnection, tWSREC As clsVarSetup.SuRec, tWKSREC() As KwaSuRec,
                                 Optional ByVal tUsrR As clsVarSetup.userRecord = Nothing, Optional ByVal tAppPath As String = "", Optional ByVal Chart As String = "", Optional ByVal Yuhyung As String = "", Optional ByVal IbYmd As String = "", Optional ByVal StartYmd As String = "", Optional ByVal Index As String = "", Optional PForm As Form = Nothing, Optional EMRSignAuto As String = "0")
        Dim authCode As String = "장기요양점검표"

        '권한체크
        If BaseListR.공통항목.프로그램권한체크 = True Then
            ' When program permission checking is on, a failed authReadFromID ends the method
            ' before the path, user or form are touched.
            If authReadFromID(tUsrR, authCode, True) = False Then
                Exit Sub
            End If
        End If

        ' Uses the same fallback chain as the DRG path, but stores the result in LDRGAppPath.
        LDRGAppPath = If(Microsoft.VisualBasic.Trim(tAppPath) = "", BasePath, tAppPath)

        If Microsoft.VisualBasic.Trim(LDRGAppPath) = "" Then
            LDRGAppPath = Application.StartupPath
        End If

        ' When Setup30 is "Y" in any case, the certificate index comes from Setup32 and is clamped
        ' to 1..3. A value of "5" gives 1, "2" stays 2, and non-numeric text becomes 0 through Val
        ' and then 1.
        If UCase(WSREC.Setup30) = "Y" Then
            tUsrR.certIndex = Val(WSREC.Setup32)
            If tUsrR.certIndex < 1 Or tUsrR.certIndex > 3 Then tUsrR.certIndex = 1
        End If

        ' LusrR takes the record with its certIndex already adjusted, and userCheck then runs on
        ' LusrR.
        LusrR = tUsrR
        Dim LtcDRGForm As dalnoRen.FrmLtcDrgMain = New dalnoRen.FrmLtcDrgMain
        ' Index is a string, so a non-numeric value becomes "0", and IbwonChart receives that.
        If Not IsNumeric(Index) Then Index = 0
        LtcDRGForm.NOSIGN = False
        userCheck(LusrR, LtcDRGForm.NOSIGN, True)

        ' The sign prompt appears only when NOSIGN is False after userCheck, EMR login signing is
        ' on, and the passed EMRSignAuto is not positive.
        If LtcDRGForm.NOSIGN = False Then
            If WSREC.LtcEMRLoginSign = True Then
                modLtcDRG.EMRSignAuto = EMRSignAuto
                If Val(modLtcDRG.EMRSignAuto) <= 0 Then
                    If Msg("사인을 하시겠습니까?" & vbCrLf & vbCrLf & "사인을 하지 않으면 저장(삭제) 할 수 없습니다.!!", MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then
                        ' clsSign.Request is handed modLtcDRG.EMRSignAuto, and the next line
                        ' re-reads that field, so the warning shows when it is still zero or below
                        ' after the request.
                        Call clsSign.Request(LusrR, Format(Date.Now, "yyyyMMdd"), "장기요양점검표", "", modLtcDRG.EMRSignAuto, "", "0")
                        If Val(modLtcDRG.EMRSignAuto) <= 0 Then Call Msg("사인을 하지않으면 저장할 수 없습니다.", MessageBoxButtons.OK, 1, "")
                    End If
                End If
            End If
        End If

        ' The list tables and the log table are ensured before the form opens; dementiaresultlist
        ' goes through TableExist instead.
        TableCreate(myCon, "", WSREC.DBDir, "adllist")
        TableCreate(myCon, "", WSREC.DBDir, "qualist")
        TableCreate(myCon, "", WSREC.DBDir, "syplist")
        TableCreate(myCon, "", WSREC.DBDir, "pnelist")
        TableCreate(myCon, "", WSREC.DBDir, "seplist")
        TableCreate(myCon, "", WSREC.DBDir, "ltcdrglist")
        TableCreate(myCon, "", WSREC.DBDir, "ltcdrglistlog")
        TableExist(myCon, "", WSREC.DBDir, "dementiaresultlist", True)
        ComNameSeek()

        ' With a parent, the form is shown owned by it, so it stays above that parent.
        If PForm IsNot Nothing Then
            LtcDRGForm.Show(PForm)
        Else
            LtcDRGForm.Show()
        End If
        ' IbwonChart loads the admission before HistoryLoadQuery, which is passed the form's
        ' ADKey.
        LtcDRGForm.IbwonChart(Chart, Yuhyung, IbYmd, StartYmd, Index)
        LtcDRGForm.HistoryLoadQuery(LtcDRGForm.ADKey)
        LtcDRGForm = Nothing

    End Sub

    ''' <summary>
    ''' Packs the admission fields into an ADRGKey and returns LtcDRGCodeSeek's result. Startymd
    ''' goes both into the key and in as its own argument. Insertymd, LDRGLine and Beginymd are
    ''' forwarded ByRef, so callers get whatever LtcDRGCodeSeek assigns to them.
    ''' </summary>
    Public Function LtcDRGSeek(tCon As MySqlConnection, tWSREC As clsVarSetup.SuRec, Ymd As String, Saup As String, Chart As String, Yuhyung As String, Ibymd As String, Startymd As String, Optional Chojae As String = "", Optional ByRef Insertymd As String = "", Optional hanConsult As Boolean = False, Optional ByRef LDRGLine As String = "", Optional ByVal tappPath As String = "", Optional ByRef Beginymd As String = "", Optional ByVal nonMessage As Boolean = False) As String

        Dim aKey As New Structures.ADRGKey
        aKey.Saup = Saup
        aKey.Chart = Chart
        aKey.Yuhyung = Yuhyung
        aKey.Ibymd = Ibymd
        aKey.Startymd = Startymd
        aKey.Chojae = Chojae
        aKey.hanConsult = hanConsult

        LtcDRGSeek = LtcDRGCodeSeek(aKey, Startymd, Insertymd, LDRGLine, Beginymd, nonMessage)

    End Function

    Public Sub LtcDrgPrint(Index As Integer, Ymd As String, Chart As String, Yuhyung As String,
                           Ibymd As String, Startymd As String, Optional ByVal Version As String = "", Optional ByVal PrintSettingDialog As Boolean = False)
        ' Version is compared as a string, so "090" and above (for example "100") takes the
        ' sheet-based print, as does any Index from 1. An empty Version with Index 0 takes the
        ' FrmLtcDrgPrint path below.
        If Version >= "090" Or Index >= 1 Then
            Select Case Index
                ' For Index 1 and 2, rows not yet copied from pnelist or seplist are moved into
                ' the LTC list first, so the print below can read them.
                Case 1 '페레 역차트에서 장기요양점검표 테이블로 데이터 이관 점진적으로 페레 폐지 예정
                    Call pneToLdlTableInsert("", Chart)
                Case 2
                    Call sepToLdlTableInsert("", Chart)
            End Select

            Print_LtcDRG(Index, Ymd, Chart, Yuhyung, Ibymd, Startymd, Version, PrintSettingDialog)

            ' Exit Sub keeps the FrmLtcDrgPrint path below from also running.
            Exit Sub
        End If

        ' On this path, Chart and Ibymd go into the form's AdmissionRecord and the other arguments
        ' go into plain properties. The form itself is not shown.
        Dim ifm As New dalnoRen.FrmLtcDrgPrint

        ifm.Ymd = Ymd
        ifm.AdmissionRecord.Chart = Chart
        ifm.AdmissionRecord.Ibymd = Ibymd
        ifm.Yuhyung = Yuhyung
        ifm.StartYmd = Startymd

        ' An Index of 1 or more took the earlier branch, so Index 0 prints here and a negative
        ' Index prints nothing.
        Select Case Index
            Case 0
                ifm.LDRG_Print(PrintSettingDialog)
        End Select

        ifm = Nothing
    End Sub
    ''' <summary>
    ''' Draws grid lines flat in white and hides both headers, so a printed sheet shows no grid or
    ''' headers.
    ''' </summary>
    Private Sub SheetSetting(sv As FarPoint.Win.Spread.SheetView)
        'gridline
        Dim gd As New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Flat, Color.White)

        '선 보이지 않게
        sv.HorizontalGridLine = gd
        sv.VerticalGridLine = gd

        sv.RowHeader.Visible = False
        sv.ColumnHeader.Visible = False
    End Sub

#Region "DRG 중증도분류"
    ''' <summary>
    ''' Prints the saved checklist of this key as the record overload does: the sheet that
    ''' GetSheetView_DRG filled, through SafePrint.
    ''' </summary>
    Public Function DRGPrint(ByVal drAuto As Long) As Boolean
        ' Returns False, and prints nothing, when the record for drAuto cannot be read.
        Dim sv As FarPoint.Win.Spread.SheetView = GetSheetView_DRG(drAuto)
        If sv Is Nothing Then Return False
        Dim objectClass = cspModCommon.modCommon.DllRef("cspEMRNewViewer.dll", "clsEMRNewViewer")
        ' The sheet index is looked up on the sheet's own spread, because GetSheetView_DRG can
        ' return sheet 0 or sheet 1.
        Dim nSheet As Integer = sv.FpSpread.Sheets.IndexOf(sv)
        ' The viewer object comes from DllRef. Its print settings are applied before SafePrint
        ' prints the same sheet index.
        Call objectClass.PrintInfoSetting(spread:=sv.FpSpread, nSheet:=nSheet, mrfCode:=Nothing)
        Call sv.FpSpread.SafePrint(sv.FpSpread, nSheet)
        Return True
    End Function

    Friend Function DRGPrint(drR As DRGReportRecord) As Boolean
        ' The trimmed yyyyMMdd Ibymd is compared as a string: "20230301" gives sheet 1 and
        ' "20230228" gives sheet 0.
        Dim nSheet As Integer = If(Trim(drR.Ibymd) >= "20230301", 1, 0)
        Dim sv As FarPoint.Win.Spread.SheetView = GetSheetViewFromDrR_DRG(drR, nSheet)
        If sv Is Nothing Then Return False
        Dim objectClass = cspModCommon.modCommon.DllRef("cspEMRNewViewer.dll", "clsEMRNewViewer")
        Call objectClass.PrintInfoSetting(spread:=sv.FpSpread, nSheet:=nSheet, mrfCode:=Nothing)
        Call sv.FpSpread.SafePrint(sv.FpSpread, nSheet)
        Return True
    End Function
    ''' <summary>
    ''' Fills a fresh UserSpread_DRG점검표 and returns Sheets(nSheet). Sheet 1 is filled by
    ''' DataSetting20230301 and any other index by DataSetting.
    ''' </summary>
    Private Function GetSheetViewFromDrR_DRG(drR As DRGReportRecord, Optional nSheet As Integer = 0) As FarPoint.Win.Spread.SheetView
        Dim usp As New UserSpread_DRG점검표
        Dim sv As FarPoint.Win.Spread.SheetView = usp.FpSpread1.Sheets(nSheet)
        If nSheet = 1 Then
            usp.DataSetting20230301(drR)
            Return sv
        End If
        usp.DataSetting(drR)
        Return sv
    End Function
    ''' <summary>
    ''' Reads the record by its auto key through DrgForm.DRGReportReadFromAuto and returns Nothing
    ''' if that read fails. It applies the same Ibymd rule for the sheet index as the record
    ''' overload of DRGPrint.
    ''' </summary>
    Public Function GetSheetView_DRG(ByVal drAuto As Long) As FarPoint.Win.Spread.SheetView
        Dim drR As New DRGReportRecord
        If Not DrgForm.DRGReportReadFromAuto(drAuto, drR) Then Return Nothing
        Dim nSheet As Integer = If(Trim(drR.Ibymd) >= "20230301", 1, 0)
        Return GetSheetViewFromDrR_DRG(drR, nSheet)
    End Function
#End Region

#Region "장기요양점검표(LTC DRG)"
    ''' <summary>
    ''' Loads one LTC record through LtcDrgData and returns a formatted sheet from the user spread
    ''' chosen by Index. Index 0 uses the sheet numbered by the record's Version, and 1 to 3 use
    ''' sheet 0. An empty Chart is reported to the user, and any Index outside 0..3 returns Nothing
    ''' without a message.
    ''' </summary>
    Public Function GetSheetView_LtcDRG(ByVal ldlAuto As Integer, ByVal Index As Integer, Optional ByVal Ymd As String = "", Optional ByVal Chart As String = "", Optional ByVal Yuhyung As String = "", Optional ByVal Ibymd As String = "", Optional ByVal Startymd As String = "", Optional ByVal Version As String = "") As FarPoint.Win.Spread.SheetView
        Dim nLDR As Structures.emrLtcDrgListRecord = LtcDrgData(ldlAuto, Index, Ymd, Chart, Yuhyung, Ibymd, Startymd, Version)
        If nLDR.Chart = "" Then
            Call Msg("출력할 환자정보가 없습니다.!!", MessageBoxButtons.OK, 1, "")
            Return Nothing
        End If
        Select Case Index
            Case 0
                Dim usp As New userSpread_환자평가표
                usp.DataSetting(nLDR)
                Dim sv As FarPoint.Win.Spread.SheetView = usp.FpSpread1.Sheets(nLDR.Version)
                SheetSetting(sv)
                ' The user spread is disposed after its sheet is taken; Print_LtcDRG then attaches
                ' the returned sheet to a new FpSpread.
                usp.Dispose()
                Return sv
            Case 1
                Dim usp As New userSpread_폐렴점검표
                usp.DataSetting(nLDR)
                Call SheetSetting(usp.FpSpread1.Sheets(0))
                Dim sv As FarPoint.Win.Spread.SheetView = usp.FpSpread1.Sheets(0)
                usp.Dispose()
                usp = Nothing
                Return sv
            Case 2
                Dim usp As New userSpread_패혈증점검표
                usp.DataSetting(nLDR)
                Call SheetSetting(usp.FpSpread1.Sheets(0))
                Dim sv As FarPoint.Win.Spread.SheetView = usp.FpSpread1.Sheets(0)
                usp.Dispose()
                usp = Nothing
                Return sv
            Case 3
                Dim usp As New userSpread_체내출혈점검표
                usp.DataSetting(nLDR)
                Call SheetSetting(usp.FpSpread1.Sheets(0))
                Dim sv As FarPoint.Win.Spread.SheetView = usp.FpSpread1.Sheets(0)
                usp.Dispose()
                usp = Nothing
                Return sv
        End Select
        Return Nothing

    End Function
    Public Sub Print_LtcDRG(ByVal Index As Integer, ByVal Ymd As String, ByVal Chart As String, ByVal Yuhyung As String, ByVal Ibymd As String, ByVal Startymd As String, Optional ByVal Version As String = "", Optional ByVal PrintSettingDialog As Boolean = False)
        ' Passes 0 for ldlAuto, leaving LtcDrgData to work from the key arguments.
        Dim sv = GetSheetView_LtcDRG(0, Index, Ymd, Chart, Yuhyung, Ibymd, Startymd, Version)
        If sv Is Nothing Then Return
        ' The sheet is added to a new FpSpread that is never shown, so PrintSheet has a control to
        ' print from.
        Dim fpSpread As New FarPoint.Win.Spread.FpSpread
        fpSpread.Sheets.Add(sv)
        'PrintSetting
        With sv
            .PrintInfo.Preview = True
            .PrintInfo.ShowBorder = False
            .PrintInfo.ShowColor = True
            .PrintInfo.ShowPrintDialog = PrintSettingDialog
            .PrintInfo.Centering = Centering.Horizontal
            ' Smart print aims for one page wide by one page tall. The ScaleRule lets the scale
            ' shrink from 1 down to 0.3 in steps of 0.01 to fit.
            .PrintInfo.SmartPrintPagesWide = 1
            .PrintInfo.SmartPrintPagesTall = 1

            Dim SPCol As New FarPoint.Win.Spread.SmartPrintRulesCollection
            SPCol.Add(New FarPoint.Win.Spread.ScaleRule(ResetOption.All, 1, 0.3, 0.01))
            .PrintInfo.SmartPrintRules = SPCol
        End With

        ' Preview is on, so PrintSheet opens a preview; the print dialog appears only when
        ' PrintSettingDialog is True.
        fpSpread.PrintSheet(0)

    End Sub

    ''' <summary>
    ''' Copies the chart's pnelist rows that are neither flagged in pne_etc3 nor DC into the LTC
    ''' list as Index 1 records. Each source row is then flagged with pne_etc3 = '1' so it is not
    ''' copied again.
    ''' </summary>
    Public Sub pneToLdlTableInsert(Saup As String, Chart As String)
        Dim Query As String
        Dim pneR As emrPneListRecord
        Dim ldlR As New Structures.emrLtcDrgListRecord

        ' ldlR is initialised once and reused for every row. Each field set below is overwritten per
        ' row, and any other field keeps its init value.
        ldlR.init()
        ' The jumin column is selected a second time through Decryptsql under the alias pnejumin.
        Query = " SELECT *, " & cspModCommon.modCommon.Decryptsql("pne_jumin", "pnejumin") & " FROM pnelist "
        ' Chart is escaped, and a Nothing chart becomes an empty string.
        Query &= " WHERE pne_chart = '" & MySqlHelper.EscapeString(If(Chart, "")) & "' "
        Query &= " AND pne_etc3 <> '1' "
        Query &= " AND pne_dc <> '1' "
        Dim mRs As DataTable = cspModCommon.modCommon.My_SELECT(cspModCommon.modCommon.myCon, Query, cspModCommon.modCommon.WSREC.DBDir)
        If mRs.Rows.Count = 0 Then
            mRs.Dispose()
            mRs = Nothing
            Exit Sub
        End If

        For Each dr As DataRow In mRs.Rows
            pneR = modLtcDRG.pneReadFromRs(dr)
            ldlR.Ymd = pneR.Ymd
            ' A blank Saup is resolved from the first row's year-month (Ymd "20240115" gives
            ' "202401"). Because the parameter itself is overwritten, every later row reuses that
            ' value.
            If Saup = "" Then Saup = modLtcDRGSeek.Get_Saup(Chart, Microsoft.VisualBasic.Left(ldlR.Ymd, 6))
            ldlR.Saup = Saup
            ' YoyangKiho comes from the WKSREC entry at the numeric value of Saup; for example,
            ' Saup "2" reads WKSREC(2).
            ldlR.YoyangKiho = WKSREC(Val(ldlR.Saup)).Yoyangno
            ldlR.Chart = pneR.Chart
            ldlR.Yuhyung = pneR.Yuhyung
            ldlR.Ibymd = pneR.Ibymd
            ldlR.Startymd = pneR.Startymd
            ldlR.Jinchal = ""
            ldlR.Index = "1"
            ldlR.Beginymd = ""
            ldlR.Suname = pneR.Suname
            ldlR.Sex = pneR.Sex
            ldlR.Nai = pneR.Nai
            ldlR.Jumin = pneR.Jumin
            ldlR.Byungsil = pneR.Byungsil
            ldlR.Fibymd = itFIbymdSeek(ldlR.Chart, ldlR.Ibymd)
            If Microsoft.VisualBasic.Trim(ldlR.Fibymd) = "" Then
                ldlR.Fibymd = ldlR.Ibymd
            End If
            ' The first two characters of ibwonJinchalSeek's result become Jinchal, and the
            ' trimmed rest overwrites Byungsil; "AB 305" gives "AB" and "305".
            Dim strData As String = ibwonJinchalSeek(ldlR.Chart, ldlR.Ibymd, ldlR.Startymd)
            ldlR.Jinchal = Microsoft.VisualBasic.Left(strData, 2)
            ldlR.Byungsil = Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.Mid(strData, 3))
            ldlR.SagoYmd = ""
            ldlR.End_ = pneR.Etc1
            ldlR.Doctor = pneR.Doctor
            ldlR.Tester = pneR.Tester
            ldlR.inSign = pneR.inSign
            ldlR.upSign = pneR.upSign
            ldlR.dcSign = pneR.dcSign
            ldlR.Etc6 = ldlR.End_
            ldlR.Etc7 = pneR.Etc2
            ' Q1 to Q6 become Y or N flags (1 is Y), followed by the row date, giving for example
            ' "Y/N/N/Y/N/N/20240115".
            ldlR.lineText = IIf(pneR.Q1 = 1, "Y", "N") & "/" & IIf(pneR.Q2 = 1, "Y", "N") & "/" & IIf(pneR.Q3 = 1, "Y", "N") & "/" & IIf(pneR.Q4 = 1, "Y", "N") & "/" & IIf(pneR.Q5 = 1, "Y", "N") & "/" & IIf(pneR.Q6 = 1, "Y", "N") & "/" & ldlR.Ymd
            ' A non-zero Auto means a record with this key and Index 1 already exists, so the
            ' insert is skipped. The source row is flagged below either way.
            ldlR.Auto = ldlAutoSeek(ldlR.Saup, ldlR.Chart, ldlR.Yuhyung, ldlR.Ibymd, ldlR.Startymd, 1, "", "", "")
            If ldlR.Auto = 0 Then
                LtcDRGDataSet(ldlR, "insert", True)
            End If

            Dim sQuery As String = " UPDATE pnelist SET "
            sQuery &= " pne_etc3 = '1' "
            sQuery &= " WHERE pne_auto = " & pneR.Auto & " "
            Call cspModCommon.modCommon.My_EXECUTE(cspModCommon.modCommon.myCon, sQuery, cspModCommon.modCommon.WSREC.DBDir)


        Next dr
        mRs.Dispose()
        mRs = Nothing
    End Sub

    ''' <summary>
    ''' Performs the same copy as pneToLdlTableInsert but for seplist, producing Index 2 records.
    ''' </summary>
    Public Sub sepToLdlTableInsert(Saup As String, Chart As String)
        Dim Query As String
        Dim ldlR As New Structures.emrLtcDrgListRecord

        ldlR.init()
        Query = " SELECT *, " & cspModCommon.modCommon.Decryptsql("sep_jumin", "sepjumin") & " FROM seplist "
        Query &= " WHERE sep_chart = '" & MySqlHelper.EscapeString(If(Chart, "")) & "' "
        Query &= " AND sep_etc3 <> '1' "
        Query &= " AND sep_dc <> '1' "
        Dim mRs As DataTable = cspModCommon.modCommon.My_SELECT(cspModCommon.modCommon.myCon, Query, cspModCommon.modCommon.WSREC.DBDir)
        If mRs.Rows.Count = 0 Then
            mRs.Dispose()
            mRs = Nothing
            Exit Sub
        End If
        For Each dr As DataRow In mRs.Rows
            Dim sepR As emrSepListRecord = sepReadFromRs(dr)
            ldlR.Ymd = sepR.Ymd
            If Saup = "" Then Saup = modLtcDRGSeek.Get_Saup(Chart, Microsoft.VisualBasic.Left(ldlR.Ymd, 6))
            ldlR.Saup = Saup
            ldlR.YoyangKiho = WKSREC(Val(ldlR.Saup)).Yoyangno
            ldlR.Chart = sepR.Chart
            ldlR.Yuhyung = sepR.Yuhyung
            ldlR.Ibymd = sepR.Ibymd
            ldlR.Startymd = sepR.Startymd
            ldlR.Jinchal = ""
            ldlR.Index = "2"
            ldlR.Beginymd = ""
            ldlR.Suname = sepR.Suname
            ldlR.Sex = sepR.Sex
            ldlR.Nai = sepR.Nai
            ldlR.Jumin = sepR.Jumin
            ldlR.Byungsil = sepR.Byungsil
            ldlR.Fibymd = itFIbymdSeek(ldlR.Chart, ldlR.Ibymd)
            If Microsoft.VisualBasic.Trim(ldlR.Fibymd) = "" Then
                ldlR.Fibymd = ldlR.Ibymd
            End If
            Dim strData As String = ibwonJinchalSeek(ldlR.Chart, ldlR.Ibymd, ldlR.Startymd)
            ldlR.Jinchal = Microsoft.VisualBasic.Left(strData, 2)
            ldlR.Byungsil = Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.Mid(strData, 3))
            ldlR.SagoYmd = ""
            ldlR.End_ = sepR.Etc1
            ldlR.Doctor = sepR.Doctor
            ldlR.Tester = sepR.Tester
            ldlR.inSign = sepR.inSign
            ldlR.upSign = sepR.upSign
            ldlR.dcSign = sepR.dcSign
            ldlR.Etc6 = ldlR.End_
            ldlR.Etc7 = sepR.Etc2
            ' Here lineText holds five flags (Q1 and Q21 to Q24) before the date, rather than six.
            ldlR.lineText = IIf(sepR.Q1 = 1, "Y", "N") & "/" & IIf(sepR.Q21 = 1, "Y", "N") & "/" & IIf(sepR.Q22 = 1, "Y", "N") & "/" & IIf(sepR.Q23 = 1, "Y", "N") & "/" & IIf(sepR.Q24 = 1, "Y", "N") & "/" & ldlR.Ymd
            ' The lookup uses Index 2, the same value the record is stored under above.
            ldlR.Auto = ldlAutoSeek(ldlR.Saup, ldlR.Chart, ldlR.Yuhyung, ldlR.Ibymd, ldlR.Startymd, 2, "", "", "")
            If ldlR.Auto = 0 Then
                LtcDRGDataSet(ldlR, "insert", True)
            End If

            Dim sQuery As String = " UPDATE seplist SET "
            sQuery &= " sep_etc3 = '1' "
            sQuery &= " WHERE sep_auto = " & sepR.Auto & " "
            Call cspModCommon.modCommon.My_EXECUTE(cspModCommon.modCommon.myCon, sQuery, cspModCommon.modCommon.WSREC.DBDir)

        Next dr
        mRs.Dispose()
        mRs = Nothing
    End Sub

    ''' <summary>
    ''' Opens the batch check form, first closing and disposing any form already open under the name
    ''' frmLtcDRGBatchCheck.
    ''' </summary>
    Public Sub batchLDRGChecking(tJinchal As String, tUsrR As userRecord, tEMRSIGN As Integer, tEMRSignAuto As String, tEMRSignFile As String)
        Dim bForm = Application.OpenForms("frmLtcDRGBatchCheck")
        If bForm IsNot Nothing Then
            bForm.Close()
            bForm.Dispose()
            bForm = Nothing
        End If

        Dim bfrm As frmLtcDRGBatchCheck = New frmLtcDRGBatchCheck
        bfrm.mUsrR = tUsrR
        ' userCheck runs on the form's own copy of the user record and its NOSIGN field.
        userCheck(bfrm.mUsrR, bfrm.NOSIGN, True)
        bfrm.PJINCHAL = tJinchal
        bfrm.EMRSIGN = tEMRSIGN
        bfrm.EMRSignAuto = tEMRSignAuto
        bfrm.EMRSignFile = tEMRSignFile
        TableCreate(myCon, "", WSREC.DBDir, "ltcdrglist")
        TableCreate(myCon, "", WSREC.DBDir, "ltcdrglistlog")
        ' The form is shown only when FirstSetting returns True; otherwise it is never displayed.
        If bfrm.FirstSetting() = True Then bfrm.Show()
        bfrm = Nothing

    End Sub

    ''' <summary>
    ''' Shows the keyword selection dialog modally, after closing any open instance, and returns the
    ''' dialog's Ok flag.
    ''' </summary>
    Public Function Ns_SelectKeyWord(MainObj As Object, Gubun As String, Code As String, ByRef DataArr() As Integer, Saup As String, Chart As String,
                                     Symd As String, Eymd As String, idx As Integer) As Boolean
        Dim frm = Application.OpenForms("frmLtcDRGNsSelectKeword")
        If frm IsNot Nothing Then
            frm.Close()
            frm.Dispose()
            frm = Nothing
        End If

        Dim ifm As New frmLtcDRGNsSelectKeword(MainObj) With {.Gubun = Gubun, .Code = Code, .Saup = Saup, .Chart = Chart, .DataArr = DataArr}
        ' A date is checked by formatting its yyyyMMdd number as 0000-00-00. For example,
        ' "20240230" gives 2024-02-30, which IsDate rejects, so today's date is used instead.
        If IsDate(Format(Val(Symd), "0000-00-00")) = False Then Symd = Format(Date.Now, "yyyyMMdd")
        If IsDate(Format(Val(Eymd), "0000-00-00")) = False Then Eymd = Format(Date.Now, "yyyyMMdd")
        ifm.dtiSymd.Value = Format(Val(Symd), "0000-00-00")
        ifm.dtiEymd.Value = Format(Val(Eymd), "0000-00-00")
        ifm.FirstSetting()
        ifm.ShowDialog()

        ' Arrays are references, so element changes the dialog made to the array it was given are
        ' already visible through the caller's DataArr.
        ifm.DataArr = DataArr
        Return ifm.Ok
    End Function
#End Region

    ''' <summary>
    ''' Maps classification codes to names by the year-month of ymd, compared as strings. Before
    ''' 201911, codes 1 to 7 are present. From 201911, codes 4 and 5 are dropped and code 7 gets
    ''' another name. For example, "20191031" gives 201910 and the older table.
    ''' </summary>
    Public Shared Function GetDict_BunryuCode(ymd As String) As Dictionary(Of String, String) '201911 부터  1   의료최고도    2 고도 3 중도 6 경도 7 선택
        Dim ym = Microsoft.VisualBasic.Left(ymd, 6)
        Dim dic As New Dictionary(Of String, String)
        If ym < "201911" Then
            dic.Add("1", "의료최고도")
            dic.Add("2", "의료고도")
            dic.Add("3", "의료중도")
            dic.Add("4", "문제행동군")
            dic.Add("5", "인지장애군")
            dic.Add("6", "의료경도")
            dic.Add("7", "신체기능저하군")
        Else
            dic.Add("1", "의료최고도")
            dic.Add("2", "의료고도")
            dic.Add("3", "의료중도")
            dic.Add("6", "의료경도")
            dic.Add("7", "선택입원군")
        End If
        Return dic
    End Function
End Class
End Namespace
