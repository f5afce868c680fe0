' Sets up the form's starting state when it is constructed. After the designer creates the
' controls, the constructor seeds the date picker and the year/month combos from the current time
' and selects sprIbList's first sheet. It then applies shared Spread options, hides the Jumin
' column on two sheets and fills four code combos. Mnemonics fire only while Alt alone is held.
Imports ComPublic.clsRtn
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports cspModComSpread
Imports DevExpress.Utils.Drawing

Namespace dalnoRen
Partial Public Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    Public Sub New()
        ' Cleared before InitializeComponent, so it is already False before any designer-created
        ' control exists.
        FormLoadChk = False
        '이 호출은 Windows Form 디자이너에 필요합니다.
        InitializeComponent()

        '처방일자 SET
        dtpYmd.Value = Now

        'DateTimePicker(년월) SET
        modLtcDRG.YmComboSet(cmbYy, cmbMm, Format(Now, "yyyyMMdd"))

        'INDEX 0번 선택
        sprIbList.ActiveSheetIndex = 0


        'FP 옵션 SET
        SpreadSetCursor(Me)

        Dim i As Integer

        '상병기호 숨기기
        For i = 0 To 1
            ' The loop covers only sheets 0 and 1, so sprIbList must have at least two sheets.
            sprIbList.Sheets(i).Columns(cSprIbType.Jumin).Visible = False
        Next

        'Combo에 코드 SET(마취방법)
        With cmb214_1
            ' The empty first item allows a blank selection, and each later item begins with its
            ' code followed by a space.
            .Items.Add("")
            .Items.Add("A 전신마취")
            .Items.Add("B 부위마취")
            .Items.Add("C 기타국소마취")
        End With
        'Combo에 코드 SET(마취사고 내용)
        With cmb214_2
            .Items.Add("")
            .Items.Add("1 중추신경계(경련,마비,의식장애 등)")
            .Items.Add("2 순환계(부정맥,저혈압,심장정지 등)")
            .Items.Add("3 호흡계(후두경련,호흡장애 등)")
            .Items.Add("4 과민반응(Anaphylaxis)")
            .Items.Add("5 국소합병증(혈종,손상등)")
            .Items.Add("6 기타부작용")
        End With
        'Combo에 코드 SET(질병코드)
        With cmb23_1
            .Items.Add("")
            .Items.Add("1 수정체수술")
            .Items.Add("2 편도 및 아데노이드 절제술")
            .Items.Add("3 충수절제술")
            .Items.Add("4 서혜 및 대퇴부 탈장수술")
            .Items.Add("5 항문 및 항문주위 수술")
            .Items.Add("6 기타 자궁 및 자궁 부속기 수술")
            .Items.Add("7 제왕절개분만")
        End With
        'Combo에 코드 SET(MKBA40)
        With cmbExceptIndex
            ' This combo has no blank item, so each item's index equals its leading code, for
            ' example index 3 holds code 3.
            .Items.Add("0 해당사항없음")
            .Items.Add("1 연성 인공수정체, 단안제외")
            .Items.Add("2 연성 인공수정체, 양안제외")
            .Items.Add("3 경성 인공수정체, 단안제외")
            .Items.Add("4 경성 인공수정체, 양안제외")

        End With

    End Sub

    Protected Overrides Function ProcessMnemonic(ByVal charCode As Char) As Boolean

        ' The test is an equality, so Alt together with Ctrl or Shift does not qualify, and
        ' returning False stops plain keys from triggering mnemonics.
        If ModifierKeys = Keys.Alt Then
            Return MyBase.ProcessMnemonic(charCode)
        Else
            Return False
        End If

    End Function

End Class
End Namespace
