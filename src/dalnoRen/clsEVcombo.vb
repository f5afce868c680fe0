' Fills an evaluation-indicator combo box with text/code pairs chosen by year, and reads or sets
' its selection by code rather than by position. ComboSet_Evaulation saves the current code with
' Combo_GetSelectedValue, rebuilds the list, then restores that code with Combo_SelectValue, so
' the selection survives a year change whenever the new list still holds that code.
Namespace dalnoRen
Public Class clsEvCombo
    ''' <summary>
    ''' The combo box shows Text through ToString, while Value is the code that callers read and
    ''' match.
    ''' </summary>
    Friend Structure ComboStructure
        Dim Text As String
        Dim Value As String

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Structure

    ''' <summary>
    ''' Year 2024 and later gets its own list of 13 items in a different order. Earlier years share
    ''' one list: year 2021 gives 13 items, including 지표6 and 지표7, while year 2023 drops those two,
    ''' adds 지표19 and prefixes the 지표9 label, giving 12 items.
    ''' </summary>
    Friend Shared Sub ComboSet_Evaulation(cmb As DevComponents.DotNetBar.Controls.ComboBoxEx, year As Integer)

        ' The code is read before Clear, because clearing discards the selected item.
        Dim tmp As String = Combo_GetSelectedValue(cmb)
        With cmb.Items
            .Clear()
            If year >= 2024 Then
                .Add(New ComboStructure With {.Text = "유치도뇨관이 있는 환자분율", .Value = "지표5"})
                .Add(New ComboStructure With {.Text = "항정신성의약품 처방률", .Value = "지표17"})
                .Add(New ComboStructure With {.Text = "의약품안전사용서비스[DUR] 점검률", .Value = "지표16"})
                .Add(New ComboStructure With {.Text = "욕창 처치를 실시한 환자분율", .Value = "지표20"})
                .Add(New ComboStructure With {.Text = "욕창이 새로 생긴 환자분율", .Value = "지표8"})
                .Add(New ComboStructure With {.Text = "욕창개선 환자분율", .Value = "지표9"})
                .Add(New ComboStructure With {.Text = "일상생활수행능력 [ADL] 개선 환자분율", .Value = "지표11"})
                .Add(New ComboStructure With {.Text = "당뇨병 환자 중 HbA1c 검사결과 적정범위 환자분율", .Value = "지표12"})
                .Add(New ComboStructure With {.Text = "장기입원 [181일 이상] 환자분율", .Value = "지표13"})
                .Add(New ComboStructure With {.Text = "지역사회 복귀율", .Value = "지표19"})
                .Add(New ComboStructure With {.Text = "유치도뇨관 관련 요로감염률", .Value = "지표15"})
                .Add(New ComboStructure With {.Text = "중등도 이상 통증 개선 환자분율", .Value = "지표10"})
                .Add(New ComboStructure With {.Text = "최면.진정의약품 처방률", .Value = "지표18"})
            Else
                .Add(New ComboStructure With {.Text = "유치도뇨관이 있는 환자분율", .Value = "지표5"})
                If year < 2022 Then
                    .Add(New ComboStructure With {.Text = "치매 환자 중 MMSE검사와 치매척도검사 실시 환자분율", .Value = "지표6"})
                    .Add(New ComboStructure With {.Text = "전월 비교 5% 이상 체중감소 환자분율", .Value = "지표7"})
                End If
                .Add(New ComboStructure With {.Text = "욕창이 새로 생긴 환자분율", .Value = "지표8"})
                .Add(New ComboStructure With {.Text = If(year >= 2022, "피부문제를 통한 ", "") & "욕창 개선 환자분율", .Value = "지표9"})
                .Add(New ComboStructure With {.Text = "중등도 이상 통증 개선 환자분율", .Value = "지표10"})
                .Add(New ComboStructure With {.Text = "일상생활수행능력 [ADL] 개선 환자분율", .Value = "지표11"})
                .Add(New ComboStructure With {.Text = "당뇨병 환자 중 HbA1c 검사결과 적정범위 환자분율", .Value = "지표12"})
                .Add(New ComboStructure With {.Text = "장기입원 [181일 이상] 환자분율", .Value = "지표13"})
                .Add(New ComboStructure With {.Text = "유치도뇨관 관련 요로감염률", .Value = "지표15"})
                .Add(New ComboStructure With {.Text = "의약품안전사용서비스[DUR] 점검률", .Value = "지표16"})
                .Add(New ComboStructure With {.Text = "항정신성의약품 처방률", .Value = "지표17"})
                .Add(New ComboStructure With {.Text = "최면.진정의약품 처방률", .Value = "지표18"})
                If year >= 2022 Then
                    .Add(New ComboStructure With {.Text = "지역사회 복귀율", .Value = "지표19"})
                End If
            End If
        End With
        ' If the saved code is absent from the new list, no item is selected here.
        Combo_SelectValue(cmb, tmp)

    End Sub

    ''' <summary>
    ''' The scan is linear and stops at the first match; every item must be a ComboStructure, or the
    ''' cast throws.
    ''' </summary>
    Friend Shared Sub Combo_SelectValue(ByVal cmb As DevComponents.DotNetBar.Controls.ComboBoxEx, ByVal myValue As String)
        Dim ix As Integer = 0
        For ix = 0 To cmb.Items.Count - 1
            If CType(cmb.Items(ix), ComboStructure).Value = myValue Then
                cmb.SelectedIndex = ix : Exit Sub
            End If
        Next
    End Sub

    Friend Shared Function Combo_GetSelectedValue(ByVal cmb As DevComponents.DotNetBar.Controls.ComboBoxEx) As String
        ' With nothing selected, CType of Nothing gives a default structure, so this returns
        ' Nothing instead of throwing.
        Dim tmp As ComboStructure = CType(cmb.SelectedItem, ComboStructure)
        Return tmp.Value
    End Function

End Class
End Namespace
