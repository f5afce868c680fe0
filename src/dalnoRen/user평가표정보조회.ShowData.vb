' Shows a pop-up panel for one evaluation item (ltcGubun) of a patient key, and works out the
' period to search for that item. ShowData stores the key and the parent form, then calls
' GetYmd_Search, which reads both, so that order matters. It fills the date pickers, maps the item
' to a sheet name and calls InfoCtrlSet to move the control onto the given panel at fixed
' coordinates for that item. InfoListLoad then loads the data, unless the same item was already
' open, in which case the panel just closes. The six-month check box and the search button reload
' using the title label's text.
Imports System.Windows.Forms
Imports FarPoint.Win.Spread
Imports cspModCommon

Namespace dalnoRen
Partial Public Class user평가표정보조회
    Inherits System.Windows.Forms.UserControl



    Public Function ShowData(ADKey As Structures.ADRGKey, ltcGubun As String, pnl As Control, Optional Ymd As String = "") As Boolean
        ' A blank or whitespace chart returns False before any state or control is touched.
        If Trim(ADKey.Chart) = "" Then Return False

        '조회키로 바꾼다.
        Me.ADKey = ADKey
        ' The Ymd argument always replaces the key's Ymd, even when it is the empty default;
        ' GetYmd_Search uses it as the end date for 유치도뇨관삽입기간.
        Me.ADKey.Ymd = Ymd

        ' drgForm must be set before GetYmd_Search runs, because that method reads the form's
        ' start and today values.
        drgForm = ParentForm

        Dim Startymd As String = Nothing
        Dim Endymd As String = Nothing
        Me.GetYmd_Search(ltcGubun, Startymd, Endymd)

        ' Every extra check box is hidden on each call, and only the cases below show them again.
        ' Unchecking fires the handler only if the box was checked, and the dates are overwritten
        ' just after.
        chkPrev6Month.Visible = False : chkPrev6Month.Checked = False
        chkEtcCc.Visible = False
        chkCheck1.Visible = False

        dtiInfoSymd.Value = Set_Date(Startymd)
        dtiInfoEymd.Value = Set_Date(Endymd)

        ' InfoTitle is the sheet to show, so several items share a sheet. For example, "CDR" and
        ' "GDS" show the "MMSE" sheet, and "유치도뇨관삽입" shows the "산소" sheet.
        Dim InfoTitle As String = ltcGubun
        Select Case ltcGubun
            Case "BST공복", "BST식후" : InfoTitle = "BST"
            Case "MMSE", "CDR", "GDS" : InfoTitle = "MMSE"
            Case "낙상30일이내", "낙상31-180일" : InfoTitle = "낙상"
            Case "산소", "유치도뇨관삽입" : InfoTitle = "산소"
        End Select

        Dim IsOK As Boolean = False
        ' Each item has a fixed Left, Top, Width and Height inside pnl; "혈압", for example, goes at
        ' (341,10) with size 320×220. An item not listed leaves IsOK False, so nothing is shown or
        ' loaded.
        Select Case ltcGubun
            Case "혈압" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 341, 10, 320, 220)
            Case "MMSE" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 315, 340, 415, 220)
            Case "CDR" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 315, 400, 415, 220)
            Case "GDS" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 315, 448, 415, 220)
            Case "BST공복", "BST식후" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 475, 120, 320, 220)
            Case "HbA1c"
                ' The initial check states for HbA1c come from the stored BaseListData settings
                ' rather than from the user's last choice.
                chkEtcCc.Visible = True : chkEtcCc.Text = "처방일자" : chkEtcCc.Checked = BaseListData.장기요양점검표.HbA1c처방일자
                chkCheck1.Visible = True : chkCheck1.Text = "채혈일자" : chkCheck1.Checked = BaseListData.장기요양점검표.HbA1c채혈일자
                IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 320, 145, 500, 220)
            Case "체온" : chkPrev6Month.Visible = True : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 170, 210, 320, 220)
            Case "통증" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 330, 290, 320, 220)
            Case "몸무게" : chkPrev6Month.Visible = True : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 500, 100, 310, 220)
            Case "체중감소" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 490, 95, 360, 220)
            Case "키" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 500, 170, 310, 220)
            Case "산소포화도" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 345, 57, 320, 220)
            Case "산소" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 400, 57, 320, 220)
            Case "낙상30일이내", "낙상31-180일" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 433, 400, 320, 220)
            Case "유치도뇨관삽입" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 300, 477, 320, 220)
            Case "영양실시" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 180, 230, 640, 450)
            Case "영양섭취방법"
                chkEtcCc.Visible = True : chkEtcCc.Text = "Etc cc 포함"
                IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 150, 230, 700, 450)
            Case "인슐린주사" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 40, 68, 500, 250)
            Case "행동심리증상" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 40, 115, 500, 250)
            Case "치매약제" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 40, 165, 500, 250)
            Case "복용한의약품" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 300, 220, 500, 400)
            Case "정맥주사" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 40, 285, 500, 250)
            Case "전문재활치료" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 100, 430, 500, 250)
            Case "배뇨일지작성일수" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 365, 477, 360, 220)
            Case "유치도뇨관삽입기간" : IsOK = InfoCtrlSet(pnl, ltcGubun, InfoTitle, 230, 420, 320, 320)
        End Select

        ' IsOK is also False when InfoCtrlSet closed an already open panel for the same item, so
        ' no load happens in that case.
        If IsOK Then
            Return InfoListLoad(ltcGubun)
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' 평가표에 따라, Key기준으로 조회기간을 구한다.
    ''' </summary>
    Public Sub GetYmd_Search(ltcGubun As String, ByRef Startymd As String, ByRef Endymd As String, Optional adKey As Structures.ADRGKey = Nothing)
        ' With the default argument, Chart is Nothing, which VB treats as equal to "", so the
        ' stored key is used.
        If adKey.Chart = "" Then adKey = Me.ADKey
        ' The "search10" option widens the default window from start+6 to start+9 days.
        Dim is10Detail As Boolean = clsBaseList.Exists("LTC", "search10")

        '조회 시작일
        '=================================================================================================================================
        Startymd = adKey.Startymd
        If drgForm.StartYmdChanged Then Startymd = drgForm.GetStartYmd
        Dim sYmd As String = Format(Val(Startymd), "0000-00-00")
        ' An invalid start sets Startymd to Nothing and returns early, so Endymd keeps whatever
        ' the caller passed and no item-specific range is applied.
        If Not IsDate(sYmd) Then Startymd = Nothing : Return
        Dim dsYmd As Date = CDate(sYmd)


        '조회 종료일
        '일단 조회시작일+7
        '=================================================================================================================================
        Endymd = Format(dsYmd.AddDays(If(is10Detail, 9, 6)), "yyyyMMdd")
        ' Both values are yyyyMMdd strings, so this string comparison orders them as dates and
        ' extends the end to the form's date when that is later.
        If drgForm.GetYmd > Endymd Then Endymd = drgForm.GetYmd '오늘까지

        Select Case ltcGubun
            Case "키" : Startymd = Format(dsYmd.AddYears(-1), "yyyyMMdd") '지난일년 일단위
            Case "몸무게" : Startymd = Format(dsYmd.AddMonths(-1), "yyyyMMdd") '지난한달 일단위
            ' This covers whole months: day 01 of the month six months back, through the last day
            ' of the previous month. DaysInMonth is always 28 to 31, so the appended day is always
            ' two digits.
            Case "체중감소" : Startymd = Format(dsYmd.AddMonths(-6), "yyyyMM") & "01" : Endymd = Format(dsYmd.AddMonths(-1), "yyyyMM") & Date.DaysInMonth(dsYmd.AddMonths(-1).Year, dsYmd.AddMonths(-1).Month) '지난6개월 월단위, 5점평가때과거 6개월 무게보고, 지난달 무게보고.. 5점을 준다.
            ' These items count back from the end date, which may already have been extended to
            ' the form's date, not from the start date.
            Case "MMSE" : Startymd = getDate(Endymd, Date.MinValue).AddMonths(-6).ToString("yyyyMMdd") '지난6개월 월단위
            Case "CDR", "GDS" : Startymd = getDate(Endymd, Date.MinValue).AddMonths(-12).ToString("yyyyMMdd") '지난1년 월단위
            Case "HbA1c" : Startymd = getDate(Endymd, Date.MinValue).AddMonths(-3).ToString("yyyyMMdd") '지난3개월 월단위
            ' The range runs from 30 days before the start date to the start date.
            Case "낙상30일이내" : Startymd = dsYmd.AddDays(-30).ToString("yyyyMMdd") : Endymd = dsYmd.ToString("yyyyMMdd") '지난1개월 일단위, 3개월간 평일 1회(정기낙상30일이내), 3개월간 임시낙상30일이내
            ' The range runs from 180 days to 31 days before the start date, so it never overlaps
            ' the 30-day case.
            Case "낙상31-180일" : Startymd = dsYmd.AddDays(-180).ToString("yyyyMMdd") : Endymd = dsYmd.AddDays(-31).ToString("yyyyMMdd") '낙상31-180일
            ' This uses a fixed 14-day span around the start date and ignores the earlier
            ' extension of the end date.
            Case "산소" : Startymd = dsYmd.AddDays(-7).ToString("yyyyMMdd") : Endymd = dsYmd.AddDays(6).ToString("yyyyMMdd") '지난1주 일단위
            ' The end moves back one day, and the start is six days before that new end, giving a
            ' 7-day span; 영양섭취방법 subtracts five days instead, giving 6 days.
            Case "영양실시" : Endymd = getDate(Endymd, Date.MinValue).AddDays(-1).ToString("yyyyMMdd") : Startymd = getDate(Endymd, Date.MinValue).AddDays(-6).ToString("yyyyMMdd") '이전 주 월~일
            Case "영양섭취방법" : Endymd = getDate(Endymd, Date.MinValue).AddDays(-1).ToString("yyyyMMdd") : Startymd = getDate(Endymd, Date.MinValue).AddDays(-5).ToString("yyyyMMdd") '이전 주 토~금
            ' The end is reset to start+6, which discards any extension to the form's date.
            Case "인슐린주사", "행동심리증상", "치매약제", "복용한의약품", "정맥주사" '금주~월주
                Endymd = dsYmd.AddDays(6).ToString("yyyyMMdd")
            ' "C5" and "D1-10" keep the default range computed above.
            Case "C5"
            Case "D1-10"
            Case "유치도뇨관삽입기간" ' 시작년월~종료년월
                ' The key's own fields are used, so ShowData's Ymd argument becomes the end here.
                Startymd = adKey.prevMonthStart '지난달 이후
                Endymd = adKey.Ymd
        End Select
    End Sub


    ''' <summary>
    ''' 지정 부모컨트롤로, 정보설정 - 다른 햇더가 있을 경우, 다시 클릭하면 닫고, 다른 것이면 컨트롤을 옮긴다.
    ''' </summary>
    Private Function InfoCtrlSet(ParentPnl As Control, Title As String, SheetName As String, Left As Integer, Top As Integer, Width As Integer, Height As Integer) As Boolean
        ' This acts as a toggle. It compares the item name, not the sheet name, against the label;
        ' a visible panel with the same item is hidden, and False stops ShowData from loading.
        If Me.Visible And lblinfoTitle.Text = Title Then
            Me.Visible = False
            Return False
        Else
            ' Reparenting makes Left and Top relative to ParentPnl, and BringToFront keeps the
            ' panel above the panel's other controls.
            Me.Parent = ParentPnl
            Me.Location = New Point(Left, Top)
            Me.Size = New Size(Width, Height)
            Me.BringToFront()
            Me.Visible = True

            lblinfoTitle.Text = Title '제목을 입력한다.

            '디폴트 시트의 변경
            For Sheet As Integer = 0 To sprInfo.Sheets.Count - 1
                ' Only sheets whose name equals SheetName stay visible; if none match, all are
                ' hidden.
                sprInfo.Sheets(Sheet).Visible = sprInfo.Sheets(Sheet).SheetName = SheetName
            Next

            '특정 경우 처리...
            If Title = "영양섭취방법" Then
                '식이정보시트 + 추가로 필요하지만 숨겨놓았던 시트..
                sprInfo.TabStripPolicy = TabStripPolicy.AsNeeded
                ' 영양섭취방법 also needs the hidden 식이정보 sheet, so the tab strip switches to AsNeeded
                ' to let both sheets be reached.
                sprInfo.Sheets("식이정보").Visible = True
            Else
                sprInfo.TabStripPolicy = TabStripPolicy.Always
            End If

            Return True
        End If
    End Function

    Private Sub chkPrev6Month_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrev6Month.CheckedChanged
        ' This starts from the key's start date, not from a start date overridden on the form, and
        ' moves only the start picker; the end picker is left as is.
        Dim sYmd As String = Format(Val(ADKey.Startymd), "0000-00-00")
        If Not IsDate(sYmd) Then Return

        If chkPrev6Month.Checked Then
            dtiInfoSymd.Value = CDate(sYmd).AddMonths(-6)
        Else
            dtiInfoSymd.Value = CDate(sYmd)
        End If

        Call InfoListLoad(lblinfoTitle.Text)
    End Sub

    Private Sub btnInfoSearch_Click(sender As Object, e As EventArgs) Handles btnInfoSearch.Click
        ' This reloads the item whose name ShowData last wrote into the title label.
        Call InfoListLoad(lblinfoTitle.Text)
    End Sub

End Class
End Namespace
