' Deletes, prints and flags input errors for the DRG checklist record held in the shared DrgRecord
' structure. Deletion finds the row key, asks for an EMR signature when setup option 240 requires
' one, then marks the drgreport row as cancelled instead of removing it. Printing hands DrgRecord
' to ClsDRG. DRGPrint_PrintPage draws the blank form on a grid of cells and then calls
' printingDRG, which fills in the patient data and the ▣/□ marks from the same DrgRecord. ErrCheck
' and EraseHighLight share HighLightControl: one sets a red highlight and the other clears it when
' the user enters the control.
Imports cspModCommon.modCommon
Imports Microsoft.VisualBasic.Strings

Namespace dalnoRen
Partial Public Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Cancels the current checklist. It reads the key from DrgRecord and ends by clearing the
    ''' form.
    ''' </summary>
    Private Sub DRGDelete()
        Dim DAuto As Double
        Dim UpdSql As String
        Dim EmrCheck As String
        Dim DBFile As String

        ' Answering No returns before any lookup, signature or database work happens.
        If Msg(DrgRecord.Suname & "님의 DRG점검표를 삭제하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then Exit Sub

        ' A record that was never saved, or was cleared, has Auto = 0. In that case the key is
        ' looked up from business unit, chart, type, admission date and start date.
        DAuto = DrgRecord.Auto
        If DAuto = 0 Then DAuto = drrAutoSeek(DrgRecord.Saup, DrgRecord.Chart, DrgRecord.Yuhyung, DrgRecord.Ibymd, DrgRecord.Startymd)

        ' If the lookup also gives 0, there is no stored row to cancel, so nothing is changed.
        If DAuto = 0 Then Exit Sub

        EmrCheck = ""
        ' The signature step applies only when setup 240 is "Y" (the check ignores case) and
        ' NOSIGN is off. Otherwise the update runs without a new signature.
        If UCase(WSREC.Setup240) = "Y" And Not NOSIGN Then   '양식240번
            ' Signatures are kept in one table per year, named from the first four characters of
            ' Ymd. A Ymd whose year is yyyy gives "emrsign" followed by yyyy.
            DBFile = "emrsign" & Mid(DrgRecord.Ymd, 1, 4)
            TableExist(myCon, "emrsign", WSREC.DBDir, DBFile, True)
            ' If the signature is refused or fails, the user is told and the method returns, so
            ' the row stays uncancelled.
            If EMRSignRequest(EmrCheck, DBFile, "DRG점검표", DrgRecord.Ymd, DusrR, "drg", Nothing) = False Then
                Msg("사인을 하셔야 저장할 수 있습니다.!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
        End If

        ' The delete is soft. The row stays in drgreport with drr_dc set to '1', plus who
        ' cancelled it, their sign value and when.
        UpdSql = " UPDATE drgreport SET "
        UpdSql = UpdSql & " drr_dc = '1', "
        ' Both user values are escaped before being placed inside quotes. A Nothing value becomes
        ' an empty string.
        UpdSql = UpdSql & " drr_dcuser = '" & MySqlConnector.MySqlHelper.EscapeString(If(DusrR.ID, "")) & "', "
        ' EMRSignAuto is written whether or not the signature step ran. When setup 240 is off, it
        ' holds whatever value was already there.
        UpdSql = UpdSql & " drr_dcsign = '" & MySqlConnector.MySqlHelper.EscapeString(If(EMRSignAuto, "")) & "', "
        ' The cancel time comes from the database server's clock as a 14-digit yyyyMMddHHmmss
        ' string, not from the client.
        UpdSql = UpdSql & " drr_dcdate = DATE_FORMAT(now(), '%Y%m%d%H%i%s') "
        ' DAuto is numeric, so it is concatenated without quotes.
        UpdSql = UpdSql & " WHERE drr_auto = " & DAuto & " "
        My_EXECUTE(myCon, UpdSql, WSREC.DBDir)
        ' The deleted row's key is dropped, so the next save looks the key up again and inserts.
        DrgRecord.Auto = 0
        ' The form is emptied only after the update has been issued, so DrgRecord still holds the
        ' data while the SQL is built.
        DRGClear()

    End Sub
    ''' <summary>
    ''' Prints through ClsDRG. The record is passed after its discharge date is refreshed from the
    ''' screen.
    ''' </summary>
    Private Sub DRGPrint()
        Dim clsDRGPrint As ClsDRG
        Dim DPt = New System.Drawing.Printing.PrintDocument()
        DPt.PrintController = New System.Drawing.Printing.StandardPrintController()
        ' The label shows a dashed date. Removing the dashes turns yyyy-MM-dd into the eight-digit
        ' yyyyMMdd form that the masks in printingDRG expect.
        DrgRecord.Teymd = Replace(lblTeYmd.Text, "-", "")

        clsDRGPrint = New ClsDRG
        clsDRGPrint.DRGPrint(DrgRecord)
    End Sub
    ''' <summary>
    ''' PrintPage handler that draws one page. The fixed labels and frame come first, then
    ''' printingDRG overlays the record's values in the same cell coordinates.
    ''' </summary>
    Private Sub DRGPrint_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        Dim dPrt As cspDrawPrint.clsDrawPrint
        dPrt = New cspDrawPrint.clsDrawPrint
        ' Every later coordinate is a grid cell relative to this origin. The form spans columns 1
        ' to 49 and rows 5 to 76.
        dPrt.Set_Position(e, 50, 80, 0, 0)

        dPrt.Pen(Brushes.Black, 1, Drawing2D.DashStyle.Solid, Nothing)
        ' Outer frames for the title (rows 5–8), the patient block (9–18) and the checklist
        ' (19–76).
        dPrt.myDrawBox(1, 5, 49, 8)
        dPrt.myDrawBox(1, 9, 49, 18)
        dPrt.myDrawBox(1, 19, 49, 76)
        ' Boxes with equal top and bottom rows act as horizontal rules dividing the patient block
        ' at rows 11 and 13.
        dPrt.myDrawBox(1, 11, 49, 11)
        dPrt.myDrawBox(1, 13, 49, 13)
        ' Boxes with equal left and right columns act as vertical dividers between label and value
        ' cells. Those at 18 and 39 span only the dates row.
        dPrt.myDrawBox(8, 9, 8, 18)
        dPrt.myDrawBox(18, 11, 18, 13)
        dPrt.myDrawBox(25, 9, 25, 18)
        dPrt.myDrawBox(32, 9, 32, 18)
        dPrt.myDrawBox(39, 11, 39, 13)

        '  ▣□

        'title
        dPrt.Font("돋움", 16, FontStyle.Bold, GraphicsUnit.Point, 1, False)
        ' Title centred ("C") across the whole width.
        dPrt.myCelText("의료의 질 향상을 위한 점검표", 1, 5, 49, 8, "C", 0, 0, Nothing, -1, False, 0.45F)

        '-- 환자정보
        dPrt.Font("돋움", 11, FontStyle.Bold, GraphicsUnit.Point, 1, False)
        dPrt.myCelText("환자명", 1, 9, 8, 11, "C", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("주민등록번호", 25, 9, 32, 11, "C", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("입원일", 1, 11, 8, 13, "C", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("퇴원일", 18, 11, 25, 13, "C", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("수술일", 32, 11, 39, 12, "C", 0, 0, Nothing, 0, False, 0.45F)
        dPrt.myCelText("(DRG 수술기준)", 32, 12, 39, 13, "C", 0, 0, Nothing, 0, False, 0.45F)
        dPrt.myCelText("주진단", 1, 13, 8, 18, "C", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("기타진단", 25, 13, 32, 18, "C", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.Font("돋움", 10, FontStyle.Bold, GraphicsUnit.Point, 1, False)
        ' The three secondary diagnosis numbers sit in overlapping two-row cells offset by one row
        ' each. printingDRG writes skCode1–3 at the same rows, starting at column 33.
        dPrt.myCelText("1.", 32, 13, 36, 15, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("2.", 32, 14, 36, 16, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("3.", 32, 15, 36, 17, "L", 0, 0, Nothing, -1, False, 0.45F)

        '-- 점검 리스트
        dPrt.Font("돋움", 11, FontStyle.Bold, GraphicsUnit.Point, 1, False)
        dPrt.myCelText("1. 수술 전 진료의 점검 사항", 1, 19, 49, 21, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.Font("돋움", 10, FontStyle.Bold, GraphicsUnit.Point, 1, False)
        dPrt.myCelText("1.1. 수술 전 검사 시행여부", 2, 21, 25, 23, "L", 0, 0, Nothing, -1, False, 0.45F)
        ' Answer labels start at columns 26 and 32. printingDRG places the matching ▣/□ marks just
        ' to their left, at columns 25 and 31.
        dPrt.myCelText("미시행", 26, 21, 31, 23, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("시행", 32, 21, 37, 23, "L", 0, 0, Nothing, -1, False, 0.45F)
        ' Anesthesia sub-options are numbered 1 to 3. Their marks are drawn at columns 3, 18 and
        ' 33.
        dPrt.myCelText("1) 전신마취 전", 4, 23, 17, 25, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("2) 척추마취 전", 19, 23, 32, 25, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("3) 기타 국소마취 전", 34, 23, 47, 25, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.Font("돋움", 11, FontStyle.Bold, GraphicsUnit.Point, 1, False)
        dPrt.myCelText("2. 입원 중 진료의 점검 사항", 1, 25, 49, 27, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.Font("돋움", 10, FontStyle.Bold, GraphicsUnit.Point, 1, False)
        dPrt.myCelText("2.1. 입원중에 일어난 사고", 2, 27, 25, 29, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("1) 불의의 병원 내 물리적 사고(낙상 등)", 3, 29, 25, 31, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 29, 31, 31, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 29, 37, 31, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("2) 수혈사고 혹은 수혈부작용", 3, 31, 25, 33, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 31, 31, 33, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 31, 37, 33, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("3) 투약사고 혹은 약물부작용", 3, 33, 25, 35, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 33, 31, 35, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 33, 37, 35, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("4) 마취사고 혹은 마취부작용", 3, 35, 25, 37, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 35, 31, 37, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 35, 37, 37, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText("2.2. 감염증", 2, 39, 25, 41, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 39, 31, 41, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 39, 37, 41, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText("2.3. 수술 합병증 및 부작용", 2, 41, 25, 43, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 41, 31, 43, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 41, 37, 43, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText("2.4. 합병증 치료를 위한 수술 및 처치", 2, 45, 25, 47, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 45, 31, 47, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 45, 37, 47, "L", 0, 0, Nothing, -1, False, 0.45F)

        '-- 퇴원전 진료 사항
        dPrt.Font("돋움", 11, FontStyle.Bold, GraphicsUnit.Point, 1, False)
        dPrt.myCelText("3. 퇴원 전 진료의 점검 사항", 1, 47, 49, 49, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.Font("돋움", 10, FontStyle.Bold, GraphicsUnit.Point, 1, False)
        dPrt.myCelText("3.1. 퇴원의 유형(정상퇴원여부)", 2, 49, 25, 51, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("정상", 26, 49, 31, 51, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("이상", 32, 49, 37, 51, "L", 0, 0, Nothing, -1, False, 0.45F)

        ' The four abnormal-discharge types are filled only when item 3.1 is answered as abnormal
        ' (option 1).
        dPrt.myCelText("1) 의학적 권고에 반하는 퇴원", 4, 51, 16, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("2) 타 의료기관으로의 응급전원", 17, 51, 30, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("3) 타 의료기관으로의 기타전원", 31, 51, 44, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("4) 사망", 45, 51, 49, 53, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText("3.2. 퇴원시 환자 상태의 안전성(퇴원 전 24시간 이내)", 2, 53, 25, 55, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("1) 혈압: SBP(<85mmHg or >180mmHg)", 3, 55, 25, 57, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("         DBP(<50mmHg or >110mmHg)", 3, 57, 25, 59, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 55, 31, 57, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 55, 37, 57, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText("2) 맥박: 50회/min 이하(β-blocker 투여시 45회/min)", 3, 59, 25, 61, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("         또는 120회/min 이상", 3, 61, 25, 63, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 59, 31, 61, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 59, 37, 61, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText("3) 체온: 측정방법 불문하고 38.3℃ 이상", 3, 63, 25, 65, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 63, 31, 65, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 63, 37, 65, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText("4) 통증", 3, 65, 25, 67, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 65, 31, 67, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 65, 37, 67, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText("5) 수술부위출혈", 3, 67, 25, 69, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 67, 31, 69, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 67, 37, 69, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText("6) 수술부위감염", 3, 69, 25, 71, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("없음", 26, 69, 31, 71, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText("있음", 32, 69, 37, 71, "L", 0, 0, Nothing, -1, False, 0.45F)

        ' The writer's name is printed after this label by printingDRG, starting at column 30.
        dPrt.myCelText("작성자 : ", 25, 72, 30, 74, "L", 0, 0, Nothing, -1, False, 0.45F)

        ' Must run after the labels so the values are drawn over the finished frame on the same
        ' Graphics.
        printingDRG(dPrt, e)

    End Sub

    ''' <summary>
    ''' Fills the printed form from DrgRecord. Each answer is drawn as a pair or set of boxes, and
    ''' only the one whose option code equals the stored value is filled.
    ''' </summary>
    Private Sub printingDRG(dPrt As cspDrawPrint.clsDrawPrint, e As System.Drawing.Printing.PrintPageEventArgs)

        ' Returns ▣ when the stored answer equals the box's option code, else □. For example,
        ' dr2_2 = 1 gives □ at column 25 (option 0) and ▣ at column 31 (option 1).
        Dim drgCheck = New IntPairFunc(Of Integer, Integer, String)(Function(answer As Integer, optionCode As Integer) As String
                                                                        ' A record with a blank chart number prints every
                                                                        ' box empty, so a cleared form still gives a blank
                                                                        ' sheet.
                                                                        If Trim(DrgRecord.Chart) = "" Then Return "□"
                                                                        Return If(answer = optionCode, "▣", "□")
                                                                    End Function)

        With DrgRecord
            ' Patient details are written only for a record with a chart number. Otherwise those
            ' cells stay empty.
            If Trim(.Chart) <> "" Then
                '-- 환사정보
                dPrt.Font("돋움", 10, FontStyle.Bold, GraphicsUnit.Point, 1, False)
                dPrt.myCelText(.Suname, 8, 9, 25, 11, "L", 0, 0, Nothing, -1, False, 0.45F)
                ' Resident number and dates are printed through digit masks. An eight-digit date
                ' becomes "0000년 00월 00일" with the digits filled in.
                dPrt.myCelText(vbFormat(.Jumin, "000000-0000000"), 32, 9, 49, 11, "L", 0, 0, Nothing, -1, False, 0.45F)

                dPrt.myCelText(vbFormat(.Ibymd, "0000년 00월 00일"), 8, 11, 18, 13, "L", 0, 0, Nothing, -1, False, 0.45F)
                dPrt.myCelText(vbFormat(.Teymd, "0000년 00월 00일"), 25, 11, 32, 13, "L", 0, 0, Nothing, 0, False, 0.45F)
                dPrt.myCelText(vbFormat(.Opymd, "0000년 00월 00일"), 39, 11, 49, 13, "L", 0, 0, Nothing, -1, False, 0.45F)

                dPrt.Font("돋움", 11, FontStyle.Bold, GraphicsUnit.Point, 1, False)
                ' The main diagnosis gets the larger font and the whole five-row cell. The three
                ' other diagnoses return to size 10.
                dPrt.myCelText(.skCode, 8, 13, 25, 18, "L", 0, 0, Nothing, -1, False, 0.45F)
                dPrt.Font("돋움", 10, FontStyle.Bold, GraphicsUnit.Point, 1, False)
                dPrt.myCelText(.skCode1, 33, 13, 49, 15, "L", 0, 0, Nothing, -1, False, 0.45F)
                dPrt.myCelText(.skCode2, 33, 14, 49, 16, "L", 0, 0, Nothing, -1, False, 0.45F)
                dPrt.myCelText(.skCode3, 33, 15, 49, 17, "L", 0, 0, Nothing, -1, False, 0.45F)
            End If
        End With

        dPrt.myCelText(drgCheck(DrgRecord.dr1_1, 0), 25, 21, 27, 23, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr1_1, 1), 31, 21, 37, 23, "L", 0, 0, Nothing, -1, False, 0.45F)
        ' The anesthesia type is drawn from dr1_1_1 whatever dr1_1 says. For example, dr1_1_1 = 2
        ' fills only the box at column 18.
        dPrt.myCelText(drgCheck(DrgRecord.dr1_1_1, 1), 3, 23, 5, 25, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr1_1_1, 2), 18, 23, 20, 25, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr1_1_1, 3), 33, 23, 35, 25, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr2_1_1, 0), 25, 29, 27, 31, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr2_1_1, 1), 31, 29, 37, 31, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr2_1_2, 0), 25, 31, 27, 33, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr2_1_2, 1), 31, 31, 37, 33, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr2_1_3, 0), 25, 33, 27, 35, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr2_1_3, 1), 31, 33, 37, 35, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr2_1_4, 0), 25, 35, 27, 37, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr2_1_4, 1), 31, 35, 37, 37, "L", 0, 0, Nothing, -1, False, 0.45F)
        ' When a transfusion accident is marked, a detail line on row 37 shows the names looked up
        ' for its two sub-codes, the second in 【】 brackets.
        If DrgRecord.dr2_1_4 = 1 Then
            dPrt.myCelText(drNameSeek("2_1_4_1", DrgRecord.dr2_1_4_1) & "【" & drNameSeek("2_1_4_2", DrgRecord.dr2_1_4_2) & "】", 15, 37, 49, 39, "L", 0, 0, Nothing, -1, False, 0.45F)
        End If

        dPrt.myCelText(drgCheck(DrgRecord.dr2_2, 0), 25, 39, 27, 41, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr2_2, 1), 31, 39, 37, 41, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr2_3, 0), 25, 41, 27, 43, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr2_3, 1), 31, 41, 37, 43, "L", 0, 0, Nothing, -1, False, 0.45F)
        If DrgRecord.dr2_3 = 1 Then
            ' The second lookup key joins dr2_3_1 and dr2_3_2 as text, so the sub-item name
            ' depends on its parent code. Codes 3 and 2 give the key "32".
            dPrt.myCelText(drNameSeek("2_3_1", DrgRecord.dr2_3_1) & "【" & drNameSeek("2_3_2", DrgRecord.dr2_3_1 & DrgRecord.dr2_3_2) & "】", 15, 43, 49, 45, "L", 0, 0, Nothing, -1, False, 0.45F)
        End If

        dPrt.myCelText(drgCheck(DrgRecord.dr2_4, 0), 25, 45, 27, 47, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr2_4, 1), 31, 45, 37, 47, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr3_1, 0), 25, 49, 27, 51, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr3_1, 1), 31, 49, 37, 51, "L", 0, 0, Nothing, -1, False, 0.45F)

        ' Discharge subtypes use options 1 to 4. When the discharge is not marked abnormal, four
        ' empty boxes are drawn so that a leftover subtype value never prints.
        If DrgRecord.dr3_1 = 1 Then
            dPrt.myCelText(drgCheck(DrgRecord.dr3_1_1, 1), 3, 51, 5, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
            dPrt.myCelText(drgCheck(DrgRecord.dr3_1_1, 2), 16, 51, 18, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
            dPrt.myCelText(drgCheck(DrgRecord.dr3_1_1, 3), 30, 51, 32, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
            dPrt.myCelText(drgCheck(DrgRecord.dr3_1_1, 4), 44, 51, 46, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
        Else
            dPrt.myCelText("□", 3, 51, 5, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
            dPrt.myCelText("□", 16, 51, 18, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
            dPrt.myCelText("□", 30, 51, 32, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
            dPrt.myCelText("□", 44, 51, 46, 53, "L", 0, 0, Nothing, -1, False, 0.45F)
        End If

        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_1, 0), 25, 55, 27, 57, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_1, 1), 31, 55, 37, 57, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_2, 0), 25, 59, 27, 61, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_2, 1), 31, 59, 37, 61, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_3, 0), 25, 63, 27, 65, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_3, 1), 31, 63, 37, 65, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_4, 0), 25, 65, 27, 67, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_4, 1), 31, 65, 37, 67, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_5, 0), 25, 67, 27, 69, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_5, 1), 31, 67, 37, 69, "L", 0, 0, Nothing, -1, False, 0.45F)

        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_6, 0), 25, 69, 27, 71, "L", 0, 0, Nothing, -1, False, 0.45F)
        dPrt.myCelText(drgCheck(DrgRecord.dr3_2_6, 1), 31, 69, 37, 71, "L", 0, 0, Nothing, -1, False, 0.45F)

        ' Writer name printed beside the "작성자" label. This runs even when the chart is blank.
        dPrt.myCelText(DrgRecord.Nurse, 30, 72, 38, 74, "L", 0, 0, Nothing, -1, False, 0.45F)
    End Sub

    ''' <summary>
    ''' Shows an error message and paints the control red. The Enter handler is removed just before
    ''' being added, so repeated errors on one control leave a single subscription.
    ''' </summary>
    Private Sub ErrCheck(ByVal errMsg As String, ByVal myCtrl As Control)
        '-- 에러난 부분 하이라이트 주고 에러메세지보내기
        RemoveHandler myCtrl.Enter, AddressOf EraseHighLight
        ' Shared with EraseHighLight, which resets it when the flagged control gets focus.
        HighLightControl = myCtrl
        Msg(errMsg, MessageBoxButtons.OK, 1, "")
        ' The highlight is applied after the message box closes, while the control remains the
        ' current HighLightControl.
        Call ValidationHighlighter.SetHighlightColor(myCtrl, DevComponents.DotNetBar.Validator.eHighlightColor.Red)
        AddHandler myCtrl.Enter, AddressOf EraseHighLight
    End Sub

    ''' <summary>
    ''' Enter handler added by ErrCheck. It stays attached afterwards, but the remove-then-add in
    ''' ErrCheck keeps it from doubling.
    ''' </summary>
    Private Sub EraseHighLight(sender As Object, e As EventArgs)

        '-- 하이라이트 지우기
        HighLightControl = Nothing
        ' The colour is reset on the control that raised Enter, which is the one ErrCheck
        ' subscribed.
        Call ValidationHighlighter.SetHighlightColor(sender, DevComponents.DotNetBar.Validator.eHighlightColor.None)
    End Sub

End Class

End Namespace
