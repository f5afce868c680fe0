' Turns answers entered on the analysis form's spreadsheet into coded fields of DrgListRecord,
' finding every input cell by its Tag string rather than its position. The click handlers keep
' each ADL row to one choice, lock or clear the cells that depend on a 예/아니오 answer, and refresh
' the ADL score cell as the user works. The update button then walks the codes in DicCode and
' writes the matching answers into the record, stopping early when a required day count is
' missing. D_DataSetting and Get_ADL serve both the live score display and the update step, so
' both read the same ADL choices. After coding, AnalysisCheck decides whether sprDisplay shows the
' result or the form closes.
Option Explicit On

Namespace dalnoRen
Partial Public Class frmAnalysisProgram
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Most cases write a field only when its cell holds 예 or is checked, so a field that no case
    ''' touches keeps whatever DrgListRecord already held. Only a few steps write 0 back
    ''' (SpecialTreatmentFlags(2), ContinenceAidFlags(2) and ContinenceAidFlags(8)). An Exit Sub on
    ''' a failed day-count check leaves the fields written so far in place and skips the
    ''' AnalysisCheck step, so the form stays open for correction.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As System.EventArgs) Handles btnUpdate.Click
        Dim sView As FarPoint.Win.Spread.SheetView = Me.Spread.Sheets(0)

        ' The scan starts at index 1, so element 0 is never looked at. An array whose only 1 sits
        ' at index 0 gives False.
        Dim AnyIsOne = Function(intArr As Integer()) As Boolean
                        For lp As Integer = 1 To UBound(intArr, 1)
                            If intArr(lp) = 1 Then Return True
                        Next
                        Return False
                    End Function

        ' The target is set black first, and the cell found again by its tag is set red
        ' afterwards, so when the tag leads back to the same cell it ends up red. Both callers
        ' exit the Sub right after this call.
        Dim ShowCellError = Sub(TargetCell As FarPoint.Win.Spread.Cell, Msg As String)
                                MsgBoxEx_Alert(Msg)
                                TargetCell.ForeColor = Color.Black
                                sView.GetCellFromTag(Nothing, TargetCell.Tag).ForeColor = Color.Red
                            End Sub

        Dim SetK1 = Sub(value As Integer)
                        ' Version "090" keeps this flag at SpecialTreatmentFlags(12). Other versions keep
                        ' it at SpecialTreatmentFlags(11).
                        If Me.DrgListRecord.Version = "090" Then
                            Me.DrgListRecord.SpecialTreatmentFlags(12) = value
                        Else
                            Me.DrgListRecord.SpecialTreatmentFlags(11) = value
                        End If
                    End Sub

        Dim Code As String
        ' The fifteen codes in the first Case all lead to the same ADL block, and this flag makes
        ' that block run at most once per click.
        Dim D_Check As Boolean = False

        '//-- 화면에서 선택된 값들 포맷으로 코드화

        With DrgListRecord
            For Each Code In DicCode.Keys
                Select Case Code
                    Case "B1_0002", "C5_0001", "D11_0001", "D1_11_0001", "D1_11_0002", "D1_11_0003", "D1_11_0004", "D1_11_0005", "D1_11_0006", "D1_11_0007", "D1_11_0008", "D1_11_0009", "D1_11_0010", "D1_11_0011", "D1_11_0012"
                        If Not D_Check Then
                            ' Get_ADL calls D_DataSetting again, so the grid's ADL choices are
                            ' read twice here; both reads see the same cells.
                            .ActivityScores = D_DataSetting()
                            .ADL = Get_ADL()
                            D_Check = True
                        End If
                    Case "B1_0001" '욕창
                        If sView.GetCellFromTag(Nothing, "B1_0001_와상상태").Text = "예" Then
                            .ActivityCode = 1
                        End If
                    Case "B1_0003" '영양
                        If sView.GetCellFromTag(Nothing, "B1_0003_정맥영양").Text = "예" Then .ParenteralNutritionCode = 1
                        If sView.GetCellFromTag(Nothing, "B1_0003_경관영양").Text = "예" Then
                            If Me.DrgListRecord.Version = "090" Then
                                .TubeFeedingCode = 1
                            Else
                                Dim daysCell As FarPoint.Win.Spread.Cell = sView.GetCellFromTag(Nothing, "B1_0003_경관영양일수")
                                .TubeFeedingDoneCode = 1
                                ' Val turns blank or non-numeric text into 0, so an empty days
                                ' cell fails the check below.
                                .TubeFeedingDays = CInt(Val(daysCell.Value))

                                If .TubeFeedingDays <= 0 Then
                                    ShowCellError(daysCell, "경관영양일수를 입력하세요.!!")
                                    Exit Sub
                                End If
                            End If
                        End If
                        If sView.GetCellFromTag(Nothing, "B1_0003_정맥주사").Text = "예" Then
                            ' Intravenous injection sets flag 1 and clears the K1 flag at the
                            ' version-dependent index through SetK1(0).
                            .SpecialTreatmentFlags(1) = 1
                            SetK1(0)
                        End If

                        ' Tube feeding is TubeFeedingCode in 090 and TubeFeedingDoneCode in later versions.
                        If .ParenteralNutritionCode = 1 Or .TubeFeedingCode = 1 Or .TubeFeedingDoneCode = 1 Then     '//정맥영양 또는 경관영양
                            ' Calorie and fluid are read only when a nutrition code is 1.
                            ' Otherwise spr_ButtonClicked has already zeroed and locked these two
                            ' cells.
                            .CalorieIntakeCode = CStr(sView.GetCellFromTag(Nothing, "B1_0003_칼로리").Value)
                            .FluidIntakeCode = CStr(sView.GetCellFromTag(Nothing, "B1_0003_수분량").Value)

                        End If

                    Case "B1_0004" '연하장애
                        If sView.GetCellFromTag(Nothing, "B1_0004_연하장애").Text = "예" Then
                            .SwallowingDifficultyCode = 1
                        End If

                    Case "K1_0001"
                        If sView.GetCellFromTag(Nothing, "K1_0001_인식기술심하게손상").Text = "예" Then
                            ' DecisionMakingCode is also written by the C6a_0002 keys. When several are
                            ' present and answered 예, the last key enumerated decides the value.
                            .DecisionMakingCode = "3"
                        End If

                    Case "K1_0002"
                        If sView.GetCellFromTag(Nothing, "K1_0002_거의전혀이해시키지못함").Text = "예" Then
                            .MakeUnderstoodCode = "3"

                        End If
                    Case "E3_0001"
                        If sView.GetCellFromTag(Nothing, "E3_0001_배뇨관련루관리").Text = "아니오" Then
                            .SpecialTreatmentFlags(2) = 0

                            ' The flag is set to 1 only when no other score in SpecialTreatmentFlags is
                            ' still 1.
                            If Not AnyIsOne(.SpecialTreatmentFlags) Then SetK1(1)

                        End If
                    Case "E3_0002"
                        If sView.GetCellFromTag(Nothing, "E3_0002_배뇨일지작성여부").Text = "예" Then
                            If Me.DrgListRecord.Version = "090" Then
                                .VoidingDiaryCode090 = 1
                            Else
                                Dim daysCell As FarPoint.Win.Spread.Cell = sView.GetCellFromTag(Nothing, "E3_0002_배뇨일지작성일수")
                                .VoidingDiaryCode = 1
                                ' Unlike the tube-feeding days, there is no Val here. An empty
                                ' cell becomes 0 through CInt and fails the check below.
                                .VoidingDiaryDays = CInt(daysCell.Value)

                                If .VoidingDiaryDays <= 0 Then
                                    ShowCellError(daysCell, "배뇨일지 작성일수를 입력하세요.!!")
                                    Exit Sub
                                End If
                            End If
                        End If
                    Case "E4_0001"
                        ' These are checkbox cells, so their Value is compared with True rather
                        ' than their Text with 예.
                        If sView.GetCellFromTag(Nothing, "E4_0001_일정하게짜여진배뇨계획").Value = True Then
                            .ContinenceAidFlags(1) = 1
                        End If
                        If sView.GetCellFromTag(Nothing, "E4_0001_방광훈련프로그램").Value = True Then
                            .ContinenceAidFlags(2) = 1
                        End If
                        If sView.GetCellFromTag(Nothing, "E4_0001_규칙적도뇨").Value = True Then
                            .ContinenceAidFlags(3) = 1
                        End If
                        ' 1 (none of the above) only when none of items 1 to 7 is set; item 8
                        ' itself is left out of the scan.
                        .ContinenceAidFlags(8) = CInt(IIf(AnyIsOne(.ContinenceAidFlags.Take(8).ToArray()), 0, 1))
                    Case "C6a_0001"
                        If sView.GetCellFromTag(Nothing, "C6a_0001_단기기억력이상").Text = "예" Then
                            .ShortTermMemoryCode = CStr(1)
                        End If
                    ' The four keys C6a_0002_0 to C6a_0002_3 write DecisionMakingCode levels "0"
                    ' to "3", each only when its own cell is 예.
                    Case "C6a_0002_0"
                        If sView.GetCellFromTag(Nothing, "C6a_0002_0_합리적의사결정").Text = "예" Then
                            .DecisionMakingCode = "0"
                        End If
                    Case "C6a_0002_1"
                        If sView.GetCellFromTag(Nothing, "C6a_0002_1_인식기술새로운상황의사결정어려움").Text = "예" Then
                            .DecisionMakingCode = "1"
                        End If
                    Case "C6a_0002_2"
                        If sView.GetCellFromTag(Nothing, "C6a_0002_2_인식기술다소손상됨").Text = "예" Then
                            .DecisionMakingCode = "2"
                        End If

                    Case "C6a_0002_3"
                        If sView.GetCellFromTag(Nothing, "C6a_0002_3_인식기술심하게손상됨").Text = "예" Then
                            .DecisionMakingCode = "3"
                        End If

                    Case "C6a_0003"
                        If sView.GetCellFromTag(Nothing, "C6a_0003_거의전혀이해시키지못함").Text = "예" Then
                            .MakeUnderstoodCode = "3"

                        End If

                    Case "C6a_0004"
                        If sView.GetCellFromTag(Nothing, "C6a_0004_방광훈련프로그램").Text = "아니오" Then
                            .ContinenceAidFlags(2) = 0

                            ' This only raises ContinenceAidFlags(8) to 1. It never clears it.
                            If Not AnyIsOne(.ContinenceAidFlags) Then .ContinenceAidFlags(8) = 1

                        End If


                    Case "F1_0001"
                        If sView.GetCellFromTag(Nothing, "F1_0001_방광훈련프로그램").Text = "아니오" Then
                            .ContinenceAidFlags(2) = 0

                            ' As in C6a_0004, the scan covers every element from index 1 up,
                            ' including element 8 itself.
                            If Not AnyIsOne(.ContinenceAidFlags) Then .ContinenceAidFlags(8) = 1

                        End If

                    Case "H3_0001"
                        If sView.GetCellFromTag(Nothing, "H3_0001_연하장애").Text = "예" Then
                            .SwallowingDifficultyCode = 1
                        End If
                    Case "M_I1_0001"
                        For i As Integer = 1 To 4
                            ' Items 1 to 4 come from cells tagged M_I1_0001_a1…a4 and
                            ' M_I1_0001_b1…b4. Val makes a blank cell count as 0.
                            .PressureUlcerCounts(i) = CInt(Val(sView.GetCellFromTag(Nothing, "M_I1_0001_a" & CStr(i)).Value))
                            .VascularUlcerCounts(i) = CInt(Val(sView.GetCellFromTag(Nothing, "M_I1_0001_b" & CStr(i)).Value))
                        Next

                    Case "M_H22_0001"
                        If sView.GetCellFromTag(Nothing, "M_H22_0001_체중감소여부").Text = "예" Then
                            .WeightLossCode = 1
                        End If
                End Select


            Next
        End With

        ' When AnalysisCheck returns True the results are shown with sprDisplay. Otherwise the
        ' form is closed.
        If Me.AnalysisCheck Then       '//레벨에 맞는 분석코드 추출

            Call sprDisplay()         '//횟수별-양식별 화면 디스플레이
        Else
            Me.Close()
        End If


    End Sub


    ''' <summary>
    ''' Returns an array whose indices 1 to 10 hold the chosen level of ADL items D1 to D10; index 0
    ''' stays 0. For item i it checks the cells tagged Di_0, Di_1, Di_2, Di_3, Di_4 and Di_8. For
    ''' example, a checked D5_3 gives D(5) = 3, and an item with nothing checked gives 0.
    ''' </summary>
    Private Function D_DataSetting() As Integer()
        '//ADL 관련 배열로 변환
        Dim D(10) As Integer
        With Me.Spread.Sheets(0)
            For i As Integer = 1 To 10
                Dim Item As Integer = 0

                ' The list is scanned in order and a later checked cell overwrites an earlier one.
                ' If D4_1 and D4_8 were both checked, D(4) would be 8. SpreadCheck normally keeps
                ' only one checked per item.
                For Each r In {"0", "1", "2", "3", "4", "8"}
                    If .GetCellFromTag(Nothing, ("D" & CStr(i) & "_" & r)).Value = True Then
                        Item = CInt(Val(r))
                    End If
                Next
                D(i) = Item
            Next
        End With

        Return D

    End Function

    ''' <summary>
    ''' Makes one ADL row act like a set of option buttons. Nothing happens unless the clicked
    ''' cell's tag starts with Gubun.
    ''' </summary>
    Private Sub SpreadCheck(ByVal Gubun As String, ByVal SelRow As Integer, ByVal SelCol As Integer)
        Dim view As FarPoint.Win.Spread.SheetView = Me.Spread.Sheets(0)

        Dim tCode As String = Trim(CStr(view.Cells(SelRow, SelCol).Tag)) '//공통코드 Tag로 주어진다.

        If Strings.Left(tCode, 1) = Gubun Then
            Dim tmpCodes As String() = Split(tCode, "_")

            ' For a tag such as "D5_3", orgCode is "D5", and the loop unchecks D5_0, D5_1, D5_2,
            ' D5_4 and D5_8. The clicked cell itself is left as it is.
            Dim orgCode As String = tmpCodes(0)

            For Each Itm In {"0", "1", "2", "3", "4", "8"}
                Dim tCode2 As String = orgCode & "_" & Itm

                If tCode2 <> tCode Then
                    view.GetCellFromTag(Nothing, tCode2).Value = False
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Cells without a tag are ignored. Which block the clicked row falls in decides which
    ''' dependent cells are updated.
    ''' </summary>
    Private Sub spr_ButtonClicked(sender As Object, e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles Spread.ButtonClicked
        Dim sView As FarPoint.Win.Spread.SheetView = Me.Spread.Sheets(0)

        Dim tmpCode As String
        tmpCode = Trim(CStr(sView.Cells(e.Row, e.Column).Tag))

        If tmpCode = "" Then Exit Sub

        ' Each block spans the rows between its start and end marker rows, looked up by the names
        ' S_… and E_….
        Select Case e.Row
            Case sView.Rows("S_B1_0003").Index To sView.Rows("E_B1_0003").Index
                '//영양
                Dim parenteral As Boolean = (sView.GetCellFromTag(Nothing, "B1_0003_정맥영양").Text = "예")
                Dim tubeFeeding As Boolean = (sView.GetCellFromTag(Nothing, "B1_0003_경관영양").Text = "예")
                If parenteral Or tubeFeeding Then
                    sView.GetCellFromTag(Nothing, "B1_0003_칼로리").Locked = False
                    sView.GetCellFromTag(Nothing, "B1_0003_수분량").Locked = False

                Else
                    If parenteral = False And tubeFeeding = False Then
                        sView.GetCellFromTag(Nothing, "B1_0003_칼로리").Value = CType(0, Object)
                        sView.GetCellFromTag(Nothing, "B1_0003_칼로리").Locked = True
                        sView.GetCellFromTag(Nothing, "B1_0003_수분량").Value = CType(0, Object)
                        sView.GetCellFromTag(Nothing, "B1_0003_수분량").Locked = True


                    End If
                End If
                Dim daysCell As FarPoint.Win.Spread.Cell = sView.GetCellFromTag(Nothing, "B1_0003_경관영양일수")
                ' The days cell can be edited only while tube feeding is 예, and it is cleared
                ' otherwise. This matches btnUpdate_Click, which checks the day count only when
                ' tube feeding is 예.
                daysCell.Locked = Not tubeFeeding
                If tubeFeeding = False Then daysCell.Value = Nothing


            Case sView.Rows("S_E3_0002").Index To sView.Rows("E_E3_0002").Index
                '//유치도뇨
                Dim diaryWritten As Boolean = (sView.GetCellFromTag(Nothing, "E3_0002_배뇨일지작성여부").Text = "예")
                Dim daysCell As FarPoint.Win.Spread.Cell = sView.GetCellFromTag(Nothing, "E3_0002_배뇨일지작성일수")
                ' This follows the same pattern as tube feeding: the diary-days cell is open and
                ' kept only while the diary answer is 예.
                daysCell.Locked = Not diaryWritten
                If diaryWritten = False Then daysCell.Value = Nothing

            Case sView.Rows("S_D").Index To sView.Rows("E_D").Index
                Call SpreadCheck("D", e.Row, e.Column)
                ' SpreadCheck runs first so that the score is computed from a row with a single
                ' choice.
                sView.GetCellFromTag(Nothing, "ADL점수").Value = CType(Get_ADL(), Object)

        End Select

    End Sub


    ''' <summary>
    ''' Adds points for ADL items 5, 6, 8 and 10 only. Levels 0 to 3 score 1 to 4, and any other
    ''' level (4 or 8) scores 5, giving totals from 4 to 20. For example, levels 0, 2, 3 and 8 give
    ''' 1 + 3 + 4 + 5 = 13. An item with nothing checked reads as 0 and scores 1.
    ''' </summary>
    Public Function Get_ADL() As Integer
        'ADL 점수 계산
        Dim d As Integer() = D_DataSetting()

        ' The function's return variable is used as the running total, so it is set to 0 before
        ' the sum starts.
        Get_ADL = 0 '초기화 오류 문제

        For Each Itm In New Integer() {d(5), d(6), d(8), d(10)}
            Select Case Itm
                Case 0
                    Get_ADL = Get_ADL + 1

                Case 1
                    Get_ADL = Get_ADL + 2

                Case 2
                    Get_ADL = Get_ADL + 3

                Case 3
                    Get_ADL = Get_ADL + 4

                Case Else
                    Get_ADL = Get_ADL + 5
            End Select
        Next

    End Function

    ''' <summary>
    ''' Clicking a column header tagged D0_Header to D8_Header checks that level for all ten ADL
    ''' items at once.
    ''' </summary>
    Private Sub spr_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles Spread.CellClick
        '// 스프레드 ADL 관련
        Dim sView As FarPoint.Win.Spread.SheetView = Me.Spread.Sheets(0)

        Dim tmpCode As String = Trim(CStr(sView.Cells(e.Row, e.Column).Tag))

        If tmpCode = "D0_Header" Or tmpCode = "D1_Header" Or tmpCode = "D2_Header" Or tmpCode = "D3_Header" Or tmpCode = "D4_Header" Or tmpCode = "D8_Header" Then
            ' The level is the second character of the tag; "D8_Header" gives "8". This works only
            ' because every level is a single digit.
            Dim ItmNO As String = Mid(tmpCode, 2, 1)

            For i As Integer = 1 To 10

                Dim tCode As String = "D" & CStr(i) & "_" & ItmNO
                '//D번호_0,1,2,3,4,8

                Dim c As FarPoint.Win.Spread.Cell = sView.GetCellFromTag(Nothing, tCode)


                c.Value = True
                ' Each newly checked cell clears the other levels in its own row, so every item
                ' ends up with exactly the header's level.
                Call SpreadCheck("D", c.Row.Index, c.Column.Index)
            Next

            sView.GetCellFromTag(Nothing, "ADL점수").Value = CType(Get_ADL(), Object)

        End If

    End Sub

    ''' <summary>
    ''' Closes the form without writing anything to DrgListRecord.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub


End Class


End Namespace
