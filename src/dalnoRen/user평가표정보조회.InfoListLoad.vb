' Fills the sprInfo grid with one patient's records for the assessment item picked on the form,
' limited to the two date pickers, which are turned into yyyyMMdd text for the queries.
' InfoListLoad clears the grid and hands the item name to a loader. MinusWeight compares past
' weights from ltcdrglist with the weight typed on the form. vsList lists vital-sign readings from
' the vs table, grouped by day. Both loaders filter on ADKey.Chart and skip rows whose dc flag is
' '1'.
Imports cspModCommon
Imports FarPoint.Win.Spread

Namespace dalnoRen
Partial Public Class user평가표정보조회
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Loaders called with Return pass their own result back. The branches from 영양섭취방법 down ignore
    ''' what their loaders return, so they end at the final Return False, as does any item name not
    ''' listed.
    ''' </summary>
    Private Function InfoListLoad(ByVal ltcGubun As String) As Boolean
        ' The grid is emptied before dispatch, so an item name with no matching case leaves it
        ' blank.
        sprInfo.Sheets(0).RowCount = 0

        Dim Symd As String = Format(dtiInfoSymd.Value, "yyyyMMdd")
        Dim Eymd As String = Format(dtiInfoEymd.Value, "yyyyMMdd")

        Select Case ltcGubun
            Case "혈압", "체중", "BST공복", "BST식후", "체온", "몸무게", "키", "산소포화도"
                Return vsList(ltcGubun, Symd, Eymd)
            Case "체중감소"
                Return MinusWeight(Format(dtiInfoSymd.Value, "yyyyMMdd"), Eymd)
            Case "MMSE", "CDR", "GDS"
                Return mmseList(ltcGubun, Symd, Eymd)
            Case "HbA1c"
                Return HbA1cList(Format(dtiInfoSymd.Value, "yyyyMMdd"), Eymd)
            Case "통증", "낙상30일이내", "낙상31-180일"
                Return FixedFormList(ltcGubun, Symd, Eymd)
            Case "산소", "유치도뇨관삽입"
                Return JinryoList(ltcGubun, dtiInfoSymd.Value, dtiInfoEymd.Value)
            Case "영양실시"
                Return Nutrition(Symd, Eymd)
            Case "영양섭취방법"
                IOSheetList(ltcGubun, Symd, Eymd)
                BesikList(Format(dtiInfoSymd.Value, "yyyyMMdd"), Eymd)
            Case "인슐린주사", "행동심리증상", "치매약제"
                JinryoLoad(dtiInfoSymd.Value, dtiInfoEymd.Value, {ltcGubun}, False, New Structures.ADRGKey)
            Case "정맥주사", "전문재활치료"
                JinryoLoad(dtiInfoSymd.Value, dtiInfoEymd.Value, {ltcGubun}, False, New Structures.ADRGKey)
            Case "복용한의약품"
                InMedLoad(dtiInfoSymd.Value, dtiInfoEymd.Value, False, New Structures.ADRGKey)
            Case "배뇨일지작성일수"
                UrinLoad(ADKey.Chart, dtiInfoSymd.Value, dtiInfoEymd.Value)
            Case "유치도뇨관삽입기간"
                catheterList(ADKey.Chart, dtiInfoSymd.Value, dtiInfoEymd.Value)
        End Select
        Return False
    End Function

    ''' <summary>
    ''' Reads ltcdrglist rows with ldl_index '0' for the current chart and yuhyung whose start date
    ''' lies in the range and whose ldl_h21_b1 is above zero, newest first. It returns True even
    ''' when no row matches.
    ''' </summary>
    Private Function MinusWeight(ByVal Symd As String, ByVal Eymd As String) As Boolean
        sprInfo.ActiveSheet.RowCount = 0
        Dim strSql As String = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist "
        strSql &= " WHERE ldl_index = '0' "
        strSql &= " AND ldl_chart = '" & ADKey.Chart & "' "
        strSql &= " AND ldl_yuhyung = '" & ADKey.Yuhyung & "' "
        strSql &= " AND ldl_startymd >= '" & Symd & "' "
        strSql &= " AND ldl_startymd <= '" & Eymd & "' "
        strSql &= " AND ldl_h21_b1 > 0 "
        strSql &= " AND ldl_dc <> '1' "
        strSql &= " ORDER BY ldl_startymd DESC "

        Dim DT As DataTable = My_SELECT(myCon, strSql, WSREC.DBDir)

        If DT.Rows.Count > 0 Then
            With sprInfo.ActiveSheet
                .RowCount = DT.Rows.Count
                Dim rowIdx As Integer = -1
                Dim strWeight As String = CType(_controls.txtH21b_1, TextBox).Text
                ' Blank or non-numeric text in the weight box makes currentWeight 0, and the
                ' current-weight column then shows 미입력.
                Dim currentWeight As Double = If(IsNumeric(strWeight), CDbl(strWeight), 0)
                For Each DR As DataRow In DT.Rows
                    Dim ldlR = ldlReadFromRs(DR)
                    Dim changeWt As Single
                    Dim rowCell As Cell
                    Dim rowCell2 As Cell
                    ' Loss is measured against the past weight. For example, a past 60 and a
                    ' current 57 give (60 - 57) / 60 * 100 = 5, which is shown as -5 in red with
                    ' ↓. A current 63 gives -5, which is shown as +5 in blue with ↑.
                    Dim weightLoss = If(currentWeight = 0, 0, (ldlR.BodyWeight - currentWeight) / ldlR.BodyWeight * 100)

                    weightLoss = RoundD(weightLoss, 2)
                    ' The sign is flipped so that a positive value means a gain.
                    changeWt = -(weightLoss)

                    rowIdx += 1

                    .Cells(rowIdx, .Columns("조회시작일자").Index).Value = sFormat(ldlR.Startymd, "0000-00-00")
                    .Cells(rowIdx, .Columns("조회체중").Index).Value = ldlR.BodyWeight
                    .Cells(rowIdx, .Columns("현재체중").Index).Value = If(currentWeight = 0, "미입력", CObj(currentWeight))
                    .Cells(rowIdx, .Columns("체중변경률").Index).Value = changeWt

                    rowCell = .Cells(rowIdx, .Columns("체중변경률").Index)
                    rowCell2 = .Cells(rowIdx, .Columns("증감구분").Index)

                    rowCell.Value = changeWt

                    ' A change of exactly zero, including every row when no current weight is
                    ' entered, gets no arrow and keeps the default color.
                    If changeWt > 0 Then
                        rowCell.ForeColor = Color.Blue
                        rowCell2.ForeColor = Color.Blue
                        rowCell2.Value = "↑"
                    ElseIf changeWt < 0 Then
                        rowCell.ForeColor = Color.Red
                        rowCell2.ForeColor = Color.Red
                        rowCell2.Value = "↓"
                    End If
                Next
            End With
        End If
        DT.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' Lists vs readings for one vital-sign item into columns 0 to 3. It returns False and leaves
    ''' the grid empty when nothing matches.
    ''' </summary>
    Private Function vsList(ByVal ltcGubun As String, ByVal Symd As String, ByVal Eymd As String) As Boolean
        Dim row As Integer
        sprInfo.ActiveSheet.RowCount = 0

        Dim DT As DataTable

        '혈압, BST, 체중, 키, 체온, 산소포화도
        Dim strYmd As String
        Dim strTime As String
        Dim strSql As String = ""
        Dim chkYmd As String = ""

        ' Each item maps its column to value1. For 혈압, vs_hulap2 is value1 and vs_hulap1 is
        ' value2, and they show in columns 2 and 3.
        Select Case ltcGubun
            Case "혈압"
                strSql = " SELECT vs_ymd, vs_time, vs_hulap2 AS value1, vs_hulap1 AS value2 FROM vs "
            Case "BST공복", "BST식후"
                strSql = " SELECT vs_ymd, vs_time, vs_glucose AS value1 FROM vs "
            Case "체중"
                strSql = " SELECT vs_ymd, vs_time, vs_weight AS value1 FROM vs "
            Case "체온"
                strSql = " SELECT vs_ymd, vs_time, vs_cheon AS value1 FROM vs "
            Case "몸무게"
                strSql = " SELECT vs_ymd, vs_time, vs_weight AS value1 FROM vs "
            Case "키"
                strSql = " SELECT vs_ymd, vs_time, vs_height AS value1 FROM vs "
            Case "산소포화도"
                strSql = " SELECT vs_ymd, vs_time, vs_spo2 AS value1 FROM vs "
        End Select
        strSql &= " WHERE vs_chart = '" & ADKey.Chart & "' "
        strSql &= " AND vs_ymd >= '" & Symd & "' "
        strSql &= " AND vs_ymd <= '" & Eymd & "' "

        ' Rows whose chosen column is an empty string are dropped. For 혈압 only vs_hulap1 is
        ' checked, so an empty vs_hulap2 can still come through.
        Select Case ltcGubun
            Case "혈압"
                strSql &= " AND vs_hulap1 <> '' "
            Case "BST공복", "BST식후"
                strSql &= " AND vs_glucose <> '' "
            Case "체중"
                strSql &= " AND vs_weight <> '' "
            Case "체온"
                strSql &= " AND vs_cheon <> '' "
            Case "몸무게"
                strSql &= " AND vs_weight <> '' "
            Case "키"
                strSql &= " AND vs_height <> '' "
            Case "산소포화도"
                strSql &= " AND vs_spo2 <> '' "
        End Select
        strSql &= " AND vs_dc <> '1' "
        ' Newest day first with times ascending inside a day; the day grouping below depends on
        ' each day's rows being next to each other.
        strSql &= " ORDER BY vs_ymd DESC, vs_time ASC "
        DT = My_SELECT(myCon, strSql, WSREC.DBDir)

        If DT.Rows.Count = 0 Then
            DT.Dispose()
            DT = Nothing
            Return False
        End If

        With sprInfo.ActiveSheet
            .RowCount = DT.Rows.Count
            For Each DR As DataRow In DT.Rows
                ' Lets the form process pending messages between rows while a long list fills.
                Application.DoEvents()

                strYmd = Trim(DR("vs_ymd") & "")
                strTime = Trim(DR("vs_time") & "")

                ' The date is written only on the first row of each day, and the row above gets a
                ' dashed blue bottom border as a day separator. For example, rows for 0801 09:00,
                ' 0801 15:00 and 0731 08:00 show a date in rows 0 and 2 and a border under row 1.
                If Trim(chkYmd) <> Trim(strYmd) Then
                    If row > 0 Then
                        .Rows(row - 1).Border = New FarPoint.Win.ComplexBorder(Nothing, Nothing, Nothing, New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Dashed, Color.Blue))
                    End If

                    .Cells(row, 0).Value = vbFormat(strYmd, "0000-00-00")
                    chkYmd = Trim(strYmd)
                End If

                ' Every row keeps the raw yyyyMMdd in the Tag, even where the date cell is left
                ' blank.
                .Cells(row, 0).Tag = strYmd
                ' The time is read with Val, so a blank or non-numeric vs_time gives 0.
                .Cells(row, 1).Value = Format(Val(strTime), "00:00")
                .Cells(row, 2).Value = Trim(DR("Value1") & "")
                ' Only 혈압 has a second value, so column 3 stays empty for the other items.
                If ltcGubun = "혈압" Then .Cells(row, 3).Value = Trim(DR("Value2") & "")

                row += 1
            Next
        End With

        DT.Dispose()
        DT = Nothing

        Return True
    End Function
End Class
End Namespace
