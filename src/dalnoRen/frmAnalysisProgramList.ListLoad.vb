' Builds the "환자분류군" sheet of sprList: it lists patients from ltcdrglist whose stored group only
' partly matches that group's criterion sets, and it also handles the form's search, export,
' print, exit and combo events. ListLoad_Upgrade first resets the sheet. It then queries one month
' and one 사업 code. For each record it asks modLtcDRG.Get_GubunName for the group name and maps the
' record through DrgDataMapper into flags and scores. It then tests several criterion sets. When a
' set hits its exact required count, the record gets its own inserted row under that set's tagged
' section, with the met criteria shaded.
Imports FarPoint.Win.Spread

Namespace dalnoRen
Partial Public Class frmAnalysisProgramList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Rebuilds the patient rows of the "환자분류군" sheet. Three local lambdas share the enclosing With
    ''' sheet and the per-record locals: AddPatientRow inserts a row, CountMet counts the flags in
    ''' criteriaMet, and WriteCell writes under a tagged column. Each record can produce several
    ''' rows, one per criterion set that hits its count.
    ''' </summary>
    Private Sub ListLoad_Upgrade()

        Dim SQL As String
        Dim DT As DataTable
        Dim sSaup As String

        ' Left returns the whole text when it is shorter than two characters, so an empty combo
        ' gives an empty 사업 filter.
        sSaup = Microsoft.VisualBasic.Left(cmbSaup.Text, 2)

        ' Clears the previous result while keeping the sheet's layout rows. Rows inserted by
        ' AddPatientRow carry no tag, so an empty tag marks an earlier patient row. Those rows are
        ' deleted. Every other tagged row except "header" is hidden until a patient re-opens its
        ' section.
        With sprList.Sheets("환자분류군")
            Dim i As Integer
            Dim k As Integer

            ' k is the last row index and shrinks with every deletion, so the loop bound follows
            ' the current row count.
            k = .RowCount - 1
            i = 0

            Do
                Dim Tag As String

                Tag = Trim(.Rows(i).Tag)

                ' After RemoveRows the next row slides into position i. The decrement makes the
                ' following i += 1 revisit that same index, so no row is skipped.
                If Tag = "" Then
                    .RemoveRows(i, 1)
                    i -= 1
                    k -= 1
                ElseIf Tag <> "header" Then
                    .Rows(i).Visible = False
                End If

                i += 1
            Loop While i <= k
        End With

        ' The query selects all columns plus one extra expression produced by modCommon.Decryptsql
        ' from ldl_jumin. It keeps rows with ldl_index '0', rows whose ldl_dc is not '1', the
        ' chosen month, and the chosen 사업 code.
        SQL = " SELECT *, " & modCommon.Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist "
        SQL += " WHERE ldl_index = '0' "
        SQL += " AND ldl_dc <> '1' "
        ' dtiYm formats to six digits (year then month), and the trailing % matches any day part
        ' of ldl_startymd, so every start date in that month qualifies.
        SQL += " AND ldl_startymd LIKE '" & Format(dtiYm.Value, "yyyyMM") & "%'"
        ' Doubling single quotes keeps a quote in the combo text inside the SQL string literal
        ' instead of ending it.
        SQL += " AND ldl_saup = '" & Replace(sSaup, "'", "''") & "'"

        DT = modCommon.My_SELECT(modCommon.myCon, SQL, WSREC.DBDir)

        ' With no matching records the sheet is left cleared and the progress bar is never shown.
        If DT.Rows.Count > 0 Then
            Dim BarCount As Integer = 0
            Dim BarMaxValue As Integer = DT.Rows.Count
            Dim MyRow As DataRow
            Dim Index As Integer
            Dim sGubun As String
            Dim MysprRecord As Structures.emrLtcDrgListRecord
            Dim BunryuRecord As DrgDataMapper.dataRecrod
            Dim criteriaMet As Boolean()
            Dim PCnt As Integer
            BarShow(True)

            With sprList.Sheets("환자분류군")
                For Each MyRow In DT.Rows

                    ' ldlReadFromRs turns the data row into the record used for display.
                    ' DrgDataMapper.GetStructure derives from that record the flags and scores
                    ' that the criterion tests below read.
                    MysprRecord = ldlReadFromRs(MyRow)
                    BunryuRecord = DrgDataMapper.GetStructure(MysprRecord)
                    sGubun = Nothing

                    ' sGubun is reset to Nothing before the call, so a record whose call leaves it
                    ' unset matches none of the group branches and adds no rows.
                    modLtcDRG.Get_GubunName(0, MysprRecord.Startymd, MysprRecord.Etc4, Nothing, sGubun)

                    ' AddPatientRow sets Index to the inserted row. The WriteCell calls that follow write to
                    ' that row.
                    Index = -1

                    ' Reveals the section for RowTag: the group row named by the text before the
                    ' first underscore, the "_H1" and "_H2" rows, and the tagged row itself. It
                    ' then inserts a shaded row carrying chart, name, dates and group name. The
                    ' lambda is rebuilt for every record, so it reads the current MysprRecord and
                    ' sGubun.
                    Dim AddPatientRow As New Action(Of String)(Sub(RowTag As String)
                                                             Dim iCount As Integer = 0
                                                             Index = .Rows(RowTag).Index
                                                             .Rows(Split(RowTag, "_")(0)).Visible = True
                                                             .Rows(RowTag & "_H1").Visible = True
                                                             .Rows(RowTag & "_H2").Visible = True
                                                             .Rows(RowTag).Visible = True
                                                             ' The new row is inserted at the tagged row's index,
                                                             ' which pushes the tagged row down by one. Later
                                                             ' patients in the same section therefore stack in
                                                             ' arrival order directly above it.
                                                             .Rows.Add(Index, 1)
                                                             ' The sequence number continues from the row just
                                                             ' above. The first patient sees a non-patient row,
                                                             ' where Val gives 0 for a blank or non-numeric cell,
                                                             ' so it gets 1. The second patient sees the first
                                                             ' patient's 1, so it gets 2.
                                                             If Index > 0 Then
                                                                 iCount = Val(.Cells(Index - 1, .Columns("순번").Index).Value)
                                                             End If

                                                             .Cells(Index, .Columns("순번").Index, Index, .ColumnCount - 1).BackColor = Color.FromArgb(230, 230, 230)
                                                             .Cells(Index, .Columns("순번").Index).Value = iCount + 1
                                                             .Cells(Index, .Columns("차트").Index).Value = MysprRecord.Chart
                                                             .Cells(Index, .Columns("수진자").Index).Value = MysprRecord.Suname
                                                             .Cells(Index, .Columns("시작일자").Index).Value = Set_Date(MysprRecord.Startymd)
                                                             .Cells(Index, .Columns("작성일자").Index).Value = Set_Date(MysprRecord.Ymd)
                                                             .Cells(Index, .Columns("환자군").Index).Value = sGubun

                                                         End Sub)

                    ' Counts true flags from index 0 to the upper bound. Every ReDim below resets
                    ' all flags to False, and index 0 is never set, so only indices 1 and up
                    ' contribute.
                    Dim CountMet As New Func(Of Integer)(Function() As Integer
                                                             Dim iCount As Integer = 0
                                                             For Ix As Integer = 0 To UBound(criteriaMet)
                                                                 iCount += IIf(criteriaMet(Ix) = True, 1, 0)
                                                             Next

                                                             Return iCount

                                                         End Function)

                    ' The tagged cell supplies only a column: the value goes into row sRow of that
                    ' column in bold 12-point "돋움". Shading marks a criterion the record met. A
                    ' tag with no matching cell is skipped without error.
                    Dim WriteCell As New Action(Of String, Integer, String, Boolean)(Sub(CellTag As String, sRow As Integer, Value As String, inBackColor As Boolean)

                                                                                 ' Passing Nothing as the start cell searches the
                                                                                 ' sheet from its beginning for the first cell whose
                                                                                 ' Tag equals CellTag.
                                                                                 Dim Cell = .GetCellFromTag(Nothing, CellTag)

                                                                                 If Cell Is Nothing Then Exit Sub

                                                                                 Dim ColIx = Cell.Column.Index
                                                                                 .Cells(sRow, ColIx).Value = Value
                                                                                 .Cells(sRow, ColIx).Font = New System.Drawing.Font("돋움", 12, FontStyle.Bold)

                                                                                 If inBackColor = True Then
                                                                                     .Cells(sRow, ColIx).BackColor = System.Drawing.Color.FromArgb(255, 170, 170)
                                                                                 End If

                                                                                 ' When the tagged layout cell spans several columns,
                                                                                 ' the patient row gets the same span, so the value
                                                                                 ' lines up under it.
                                                                                 If Cell.ColumnSpan > 1 Then
                                                                                     .AddSpanCell(sRow, ColIx, 1, Cell.ColumnSpan)
                                                                                 End If

                                                                             End Sub)

                    '의료고도
                    If sGubun = "의료고도" Then
                        ' Each set uses slot 1 for one condition and slot 2 for "any of these". A
                        ' row is added only when CountMet hits the exact number given. For
                        ' example, ADL 12 with none of 혼수, 중심정맥영양 or 인공호흡기 counts 1 and is listed.
                        ' ADL 12 with 혼수 counts 2, and ADL 5 alone counts 0; neither is listed.
                        ReDim criteriaMet(2)
                        If BunryuRecord.ADL >= 11 Then criteriaMet(1) = True
                        If BunryuRecord.혼수 = True Then criteriaMet(2) = True
                        If BunryuRecord.중심정맥영양 = True Then criteriaMet(2) = True
                        If BunryuRecord.인공호흡기 = True Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("최고도_ADL")
                            ' The numeric ADL is passed to the String parameter and converts
                            ' implicitly. The √ cells for 혼수, 중심정맥영양 and 인공호흡기 share slot 2, so
                            ' all three are shaded together when any one is true.
                            WriteCell("최고도_ADL", Index, BunryuRecord.ADL, criteriaMet(1))
                            WriteCell("최고도_혼수", Index, IIf(BunryuRecord.혼수, "√", ""), criteriaMet(2))
                            WriteCell("최고도_중심정맥영양", Index, IIf(BunryuRecord.중심정맥영양, "√", ""), criteriaMet(2))
                            WriteCell("최고도_인공호흡기", Index, IIf(BunryuRecord.인공호흡기, "√", ""), criteriaMet(2))
                        End If
                    End If

                    '의료중도
                    If sGubun = "의료중도" Then
                        ' Records grouped as "의료중도" are written into sections whose tags start
                        ' with "고도_". Each set below is tested independently, so one record can
                        ' add several rows.
                        ReDim criteriaMet(2)
                        If BunryuRecord.ADL <= 10 Then criteriaMet(1) = True
                        If BunryuRecord.혼수 = True Then criteriaMet(2) = True
                        If BunryuRecord.중심정맥영양 = True Then criteriaMet(2) = True
                        If BunryuRecord.인공호흡기 = True Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("고도_ADL1")
                            WriteCell("고도_ADL1", Index, BunryuRecord.ADL, criteriaMet(1))
                            WriteCell("고도_혼수", Index, IIf(BunryuRecord.혼수, "√", ""), criteriaMet(2))
                            WriteCell("고도_중심정맥영양", Index, IIf(BunryuRecord.중심정맥영양, "√", ""), criteriaMet(2))
                            WriteCell("고도_인공호흡기", Index, IIf(BunryuRecord.인공호흡기, "√", ""), criteriaMet(2))
                        End If

                        ' Three slots here: 열, 발열원인검사, and any of 탈수, 구토 or 체중감소. Exactly two must
                        ' be met. 열 plus 탈수 lists the record; all three met does not.
                        ReDim criteriaMet(3)
                        If BunryuRecord.열 = True Then criteriaMet(1) = True
                        If BunryuRecord.발열원인검사 = True Then criteriaMet(2) = True
                        If BunryuRecord.탈수 = True Then criteriaMet(3) = True
                        If BunryuRecord.구토 = True Then criteriaMet(3) = True
                        If BunryuRecord.체중감소 = True Then criteriaMet(3) = True

                        If CountMet() = 2 Then
                            Call AddPatientRow("고도_발열")
                            WriteCell("고도_발열", Index, IIf(BunryuRecord.열, "√", ""), criteriaMet(1))
                            WriteCell("고도_발열검사", Index, IIf(BunryuRecord.발열원인검사, "√", ""), criteriaMet(2))
                            WriteCell("고도_탈수", Index, IIf(BunryuRecord.탈수, "√", ""), criteriaMet(3))
                            WriteCell("고도_구토", Index, IIf(BunryuRecord.구토, "√", ""), criteriaMet(3))
                            WriteCell("고도_체중감소", Index, IIf(BunryuRecord.체중감소, "√", ""), criteriaMet(3))
                        End If

                        ReDim criteriaMet(2)
                        ' The ADL threshold here is 18, unlike the 11 used in the "최고도_ADL" set.
                        ' Slot 2 is set by any one of the eight listed conditions.
                        If BunryuRecord.ADL >= 18 Then criteriaMet(1) = True
                        If BunryuRecord.뇌성마비 = True Then criteriaMet(2) = True
                        If BunryuRecord.척수손상에의한마비 = True Then criteriaMet(2) = True
                        If BunryuRecord.편마비 = True Then criteriaMet(2) = True
                        If BunryuRecord.파킨슨병 = True Then criteriaMet(2) = True
                        If BunryuRecord.후천성면역결핍증 = True Then criteriaMet(2) = True
                        If BunryuRecord.다발성경화증 = True Then criteriaMet(2) = True
                        If BunryuRecord.사지마비 = True Then criteriaMet(2) = True
                        If BunryuRecord.신경성희귀난치성질환 = True Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("고도_ADL2")
                            WriteCell("고도_ADL2", Index, BunryuRecord.ADL, criteriaMet(1))
                            WriteCell("고도_뇌성마비", Index, IIf(BunryuRecord.뇌성마비, "√", ""), criteriaMet(2))
                            WriteCell("고도_척수손상마비", Index, IIf(BunryuRecord.척수손상에의한마비, "√", ""), criteriaMet(2))
                            WriteCell("고도_편마비", Index, IIf(BunryuRecord.편마비, "√", ""), criteriaMet(2))
                            WriteCell("고도_파킨슨병", Index, IIf(BunryuRecord.파킨슨병, "√", ""), criteriaMet(2))
                            WriteCell("고도_후천성면역결핍증", Index, IIf(BunryuRecord.후천성면역결핍증, "√", ""), criteriaMet(2))
                            WriteCell("고도_다발성경화증", Index, IIf(BunryuRecord.다발성경화증, "√", ""), criteriaMet(2))
                            WriteCell("고도_사지마비", Index, IIf(BunryuRecord.사지마비, "√", ""), criteriaMet(2))
                            WriteCell("고도_신경성희귀난치성질환", Index, IIf(BunryuRecord.신경성희귀난치성질환, "√", ""), criteriaMet(2))
                        End If

                        ' PCnt must be zeroed per set because it is reused in the later 욕창2단계 set.
                        ' It counts the four care items, and slot 2 needs at least two of them.
                        PCnt = 0
                        ReDim criteriaMet(2)
                        If BunryuRecord.욕창3단계이상 = True Then criteriaMet(1) = True
                        If BunryuRecord.압력도구사용 = True Then PCnt += 1
                        If BunryuRecord.체위변경 = True Then PCnt += 1
                        If BunryuRecord.피부영양공급 = True Then PCnt += 1
                        If BunryuRecord.피부궤양드레싱 = True Then PCnt += 1

                        ' Example: 압력도구사용 and 체위변경 give PCnt 2, which sets slot 2. Without 욕창3단계이상
                        ' the count is 1 and the row is added.
                        If PCnt >= 2 Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("고도_욕창")
                            WriteCell("고도_욕창", Index, IIf(BunryuRecord.욕창3단계이상, "√", ""), criteriaMet(1))
                            WriteCell("고도_압력", Index, IIf(BunryuRecord.압력도구사용, "√", ""), criteriaMet(2))
                            WriteCell("고도_체위", Index, IIf(BunryuRecord.체위변경, "√", ""), criteriaMet(2))
                            WriteCell("고도_피부", Index, IIf(BunryuRecord.피부영양공급, "√", ""), criteriaMet(2))
                            WriteCell("고도_드레싱", Index, IIf(BunryuRecord.피부궤양드레싱, "√", ""), criteriaMet(2))
                        End If

                        ReDim criteriaMet(2)
                        If BunryuRecord.매일통증있음 = True Then criteriaMet(1) = True
                        ' Slot 2 is met when any one scale reaches its threshold: VAS or NRS 7 and
                        ' up, or FPS 4 and up.
                        If BunryuRecord.VAS >= 7 Then criteriaMet(2) = True
                        If BunryuRecord.NRS >= 7 Then criteriaMet(2) = True
                        If BunryuRecord.FPS >= 4 Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("고도_통증")
                            WriteCell("고도_통증", Index, IIf(BunryuRecord.매일통증있음, "√", ""), criteriaMet(1))
                            ' A score of 0 shows as a blank cell; any other score shows its
                            ' number.
                            WriteCell("고도_VAS", Index, IIf(BunryuRecord.VAS = 0, "", BunryuRecord.VAS), criteriaMet(2))
                            WriteCell("고도_NRS", Index, IIf(BunryuRecord.NRS = 0, "", BunryuRecord.NRS), criteriaMet(2))
                            WriteCell("고도_FPS", Index, IIf(BunryuRecord.FPS = 0, "", BunryuRecord.FPS), criteriaMet(2))
                        End If

                        ReDim criteriaMet(4)
                        ' Slot 1 is true when ADL lies outside 4 to 8 inclusive, and exactly three
                        ' of the four slots must be met. Example: ADL 10 with 당뇨 and 발의감염 but no
                        ' foot dressing counts 3 and is listed. ADL 6 with the same flags counts 2
                        ' and is not.
                        If (BunryuRecord.ADL >= 4 And BunryuRecord.ADL <= 8) = False Then criteriaMet(1) = True
                        If BunryuRecord.당뇨 = True Then criteriaMet(2) = True
                        If BunryuRecord.발의감염 = True Then criteriaMet(3) = True
                        If BunryuRecord.피부궤양외드레싱_발 = True Then criteriaMet(4) = True

                        If CountMet() = 3 Then
                            Call AddPatientRow("고도_ADL3")
                            WriteCell("고도_ADL3", Index, BunryuRecord.ADL, criteriaMet(1))
                            WriteCell("고도_당뇨", Index, IIf(BunryuRecord.당뇨, "√", ""), criteriaMet(2))
                            WriteCell("고도_발의감염", Index, IIf(BunryuRecord.발의감염, "√", ""), criteriaMet(3))
                            WriteCell("고도_피부궤양외발드레싱", Index, IIf(BunryuRecord.피부궤양외드레싱_발, "√", ""), criteriaMet(4))
                        End If

                        ReDim criteriaMet(2)
                        If BunryuRecord.경관영양사용 = True Then criteriaMet(1) = True

                        ' Slot 2 accepts either 칼로리51이상 alone or 칼로리26_50 together with 섭취수분501이상.
                        ' The second display cell shows √ only for that combined case.
                        If BunryuRecord.칼로리51이상 = True Then
                            criteriaMet(2) = True
                        ElseIf BunryuRecord.칼로리26_50 And BunryuRecord.섭취수분501이상 Then
                            criteriaMet(2) = True
                        End If

                        If CountMet() = 1 Then
                            Call AddPatientRow("고도_경관영양")
                            WriteCell("고도_경관영양", Index, IIf(BunryuRecord.경관영양사용, "√", ""), criteriaMet(1))
                            WriteCell("고도_경관영양1", Index, IIf(BunryuRecord.칼로리51이상, "√", ""), criteriaMet(2))
                            WriteCell("고도_경관영양2", Index, IIf(BunryuRecord.칼로리26_50 And BunryuRecord.섭취수분501이상, "√", ""), criteriaMet(2))
                        End If

                    End If

                    '의료경도
                    If sGubun = "의료경도" Then
                        ' Records grouped as "의료경도" are written into sections tagged "중도_". This
                        ' first set needs exactly two of 당뇨, 인슐린매일투여 and 혈당검사매일실시.
                        ReDim criteriaMet(3)
                        If BunryuRecord.당뇨 = True Then criteriaMet(1) = True
                        If BunryuRecord.인슐린매일투여 = True Then criteriaMet(2) = True
                        If BunryuRecord.혈당검사매일실시 = True Then criteriaMet(3) = True

                        If CountMet() = 2 Then
                            Call AddPatientRow("중도_당뇨")
                            WriteCell("중도_당뇨", Index, IIf(BunryuRecord.당뇨, "√", ""), criteriaMet(1))
                            WriteCell("중도_인슐린", Index, IIf(BunryuRecord.인슐린매일투여, "√", ""), criteriaMet(2))
                            WriteCell("중도_혈당", Index, IIf(BunryuRecord.혈당검사매일실시, "√", ""), criteriaMet(3))
                        End If

                        ReDim criteriaMet(2)
                        ' Each slot merges several flags with Or: slot 1 is either of two
                        ' conditions, slot 2 is any of three.
                        If BunryuRecord.수술3개월이내루 = True Or BunryuRecord.출혈감염등루 = True Then criteriaMet(1) = True
                        If BunryuRecord.배뇨관련루 = True Or BunryuRecord.배변관련루 = True Or BunryuRecord.영양관련루 = True Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("중도_루")
                            WriteCell("중도_3개월루", Index, IIf(BunryuRecord.수술3개월이내루, "√", ""), criteriaMet(1))
                            WriteCell("중도_출혈감염루", Index, IIf(BunryuRecord.출혈감염등루, "√", ""), criteriaMet(1))
                            WriteCell("중도_배뇨루", Index, IIf(BunryuRecord.배뇨관련루, "√", ""), criteriaMet(2))
                            WriteCell("중도_배변루", Index, IIf(BunryuRecord.배변관련루, "√", ""), criteriaMet(2))
                            WriteCell("중도_영양루", Index, IIf(BunryuRecord.영양관련루, "√", ""), criteriaMet(2))
                        End If

                        ' Exactly two of three are required: 치매, 행동심리약물치료, and any one of the six
                        ' behaviour flags in slot 3.
                        ReDim criteriaMet(3)
                        If BunryuRecord.치매 = True Then criteriaMet(1) = True
                        If BunryuRecord.행동심리약물치료 = True Then criteriaMet(2) = True
                        If BunryuRecord.망상자주이상 = True Then criteriaMet(3) = True
                        If BunryuRecord.환각자주이상 = True Then criteriaMet(3) = True
                        If BunryuRecord.초조공격성자주이상 = True Then criteriaMet(3) = True
                        If BunryuRecord.탈억제자주이상 = True Then criteriaMet(3) = True
                        If BunryuRecord.케어에대한저항자주이상 = True Then criteriaMet(3) = True
                        If BunryuRecord.배회자주이상 = True Then criteriaMet(3) = True

                        If CountMet() = 2 Then
                            Call AddPatientRow("중도_치매")
                            WriteCell("중도_치매", Index, IIf(BunryuRecord.치매, "√", ""), criteriaMet(1))
                            WriteCell("중도_행동심리", Index, IIf(BunryuRecord.행동심리약물치료, "√", ""), criteriaMet(2))
                            WriteCell("중도_망상", Index, IIf(BunryuRecord.망상자주이상, "√", ""), criteriaMet(3))
                            WriteCell("중도_환각", Index, IIf(BunryuRecord.환각자주이상, "√", ""), criteriaMet(3))
                            WriteCell("중도_초조", Index, IIf(BunryuRecord.초조공격성자주이상, "√", ""), criteriaMet(3))
                            WriteCell("중도_탈억제", Index, IIf(BunryuRecord.탈억제자주이상, "√", ""), criteriaMet(3))
                            WriteCell("중도_케어저항", Index, IIf(BunryuRecord.케어에대한저항자주이상, "√", ""), criteriaMet(3))
                            WriteCell("중도_배회", Index, IIf(BunryuRecord.배회자주이상, "√", ""), criteriaMet(3))
                        End If


                        ReDim criteriaMet(2)
                        ' The ADL window here is 11 to 17 inclusive, so ADL 18 fails slot 1 even
                        ' though it passes the 18-and-up test of the "의료중도" branch.
                        If BunryuRecord.ADL >= 11 And BunryuRecord.ADL <= 17 Then criteriaMet(1) = True
                        If BunryuRecord.뇌성마비 = True Then criteriaMet(2) = True
                        If BunryuRecord.척수손상에의한마비 = True Then criteriaMet(2) = True
                        If BunryuRecord.편마비 = True Then criteriaMet(2) = True
                        If BunryuRecord.파킨슨병 = True Then criteriaMet(2) = True
                        If BunryuRecord.후천성면역결핍증 = True Then criteriaMet(2) = True
                        If BunryuRecord.다발성경화증 = True Then criteriaMet(2) = True
                        If BunryuRecord.사지마비 = True Then criteriaMet(2) = True
                        If BunryuRecord.신경성희귀난치성질환 = True Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("중도_ADL")
                            WriteCell("중도_ADL", Index, BunryuRecord.ADL, criteriaMet(1))
                            WriteCell("중도_뇌성마비", Index, IIf(BunryuRecord.뇌성마비, "√", ""), criteriaMet(2))
                            WriteCell("중도_척수손상마비", Index, IIf(BunryuRecord.척수손상에의한마비, "√", ""), criteriaMet(2))
                            WriteCell("중도_편마비", Index, IIf(BunryuRecord.편마비, "√", ""), criteriaMet(2))
                            WriteCell("중도_파킨슨병", Index, IIf(BunryuRecord.파킨슨병, "√", ""), criteriaMet(2))
                            WriteCell("중도_후천성면역결핍증", Index, IIf(BunryuRecord.후천성면역결핍증, "√", ""), criteriaMet(2))
                            WriteCell("중도_다발성경화증", Index, IIf(BunryuRecord.다발성경화증, "√", ""), criteriaMet(2))
                            WriteCell("중도_사지마비", Index, IIf(BunryuRecord.사지마비, "√", ""), criteriaMet(2))
                            WriteCell("중도_신경성희귀난치성질환", Index, IIf(BunryuRecord.신경성희귀난치성질환, "√", ""), criteriaMet(2))
                        End If

                        ' Same two-of-four care count as the 고도 set, but slot 1 tests 욕창2단계
                        ' instead of 욕창3단계이상.
                        PCnt = 0
                        ReDim criteriaMet(2)
                        If BunryuRecord.욕창2단계 = True Then criteriaMet(1) = True
                        If BunryuRecord.압력도구사용 = True Then PCnt += 1
                        If BunryuRecord.체위변경 = True Then PCnt += 1
                        If BunryuRecord.피부영양공급 = True Then PCnt += 1
                        If BunryuRecord.피부궤양드레싱 = True Then PCnt += 1

                        If PCnt >= 2 Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("중도_욕창")
                            WriteCell("중도_욕창", Index, IIf(BunryuRecord.욕창2단계, "√", ""), criteriaMet(1))
                            WriteCell("중도_압력", Index, IIf(BunryuRecord.압력도구사용, "√", ""), criteriaMet(2))
                            WriteCell("중도_체위", Index, IIf(BunryuRecord.체위변경, "√", ""), criteriaMet(2))
                            WriteCell("중도_피부", Index, IIf(BunryuRecord.피부영양공급, "√", ""), criteriaMet(2))
                            WriteCell("중도_드레싱", Index, IIf(BunryuRecord.피부궤양드레싱, "√", ""), criteriaMet(2))
                        End If

                        ReDim criteriaMet(2)
                        If BunryuRecord.매일통증있음 = True Then criteriaMet(1) = True
                        ' Slot 2 is met by a moderate score on any scale: VAS or NRS from 4 to 6,
                        ' or FPS exactly 3. A VAS of 7 does not count here.
                        If BunryuRecord.VAS >= 4 And BunryuRecord.VAS <= 6 Then criteriaMet(2) = True
                        If BunryuRecord.NRS >= 4 And BunryuRecord.NRS <= 6 Then criteriaMet(2) = True
                        If BunryuRecord.FPS = 3 Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("중도_통증1")
                            WriteCell("중도_통증1", Index, IIf(BunryuRecord.매일통증있음, "√", ""), criteriaMet(1))
                            WriteCell("중도_VAS", Index, IIf(BunryuRecord.VAS = 0, "", BunryuRecord.VAS), criteriaMet(2))
                            WriteCell("중도_NRS", Index, IIf(BunryuRecord.NRS = 0, "", BunryuRecord.NRS), criteriaMet(2))
                            WriteCell("중도_FPS", Index, IIf(BunryuRecord.FPS = 0, "", BunryuRecord.FPS), criteriaMet(2))
                        End If

                        ' Two-slot pairs: the row appears when exactly one of 종종통증있음 and 암성통증치료 is
                        ' true.
                        ReDim criteriaMet(2)
                        If BunryuRecord.종종통증있음 = True Then criteriaMet(1) = True
                        If BunryuRecord.암성통증치료 = True Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("중도_통증2")
                            WriteCell("중도_통증2", Index, IIf(BunryuRecord.종종통증있음, "√", ""), criteriaMet(1))
                            WriteCell("중도_암성통증", Index, IIf(BunryuRecord.암성통증치료, "√", ""), criteriaMet(2))
                        End If

                        ' As above: the row appears when exactly one of 수술창상 and 수술창상치료 is true.
                        ReDim criteriaMet(2)
                        If BunryuRecord.수술창상 = True Then criteriaMet(1) = True
                        If BunryuRecord.수술창상치료 = True Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("중도_수술창상")
                            WriteCell("중도_수술창상", Index, IIf(BunryuRecord.수술창상, "√", ""), criteriaMet(1))
                            WriteCell("중도_수술창상치료", Index, IIf(BunryuRecord.수술창상치료, "√", ""), criteriaMet(2))
                        End If

                        ' As above: the row appears when exactly one of 개방성피부병변 and 피부궤양외드레싱 is
                        ' true.
                        ReDim criteriaMet(2)
                        If BunryuRecord.개방성피부병변 = True Then criteriaMet(1) = True
                        If BunryuRecord.피부궤양외드레싱 = True Then criteriaMet(2) = True

                        If CountMet() = 1 Then
                            Call AddPatientRow("중도_개방성피부")
                            WriteCell("중도_개방성피부", Index, IIf(BunryuRecord.개방성피부병변, "√", ""), criteriaMet(1))
                            WriteCell("중도_피부이외드레싱", Index, IIf(BunryuRecord.피부궤양외드레싱, "√", ""), criteriaMet(2))
                        End If

                    End If

                    ' Progress is a truncated percentage of records processed. Three of seven
                    ' gives 42.857, shown as 42. The last record gives 100.
                    BarCount += 1
                    Bar.Value = Int(BarCount / BarMaxValue * 100)

                Next

            End With
            BarShow(False)
        End If

        ' Runs whether or not rows were found, releasing the table returned by My_SELECT.
        DT.Dispose()
        DT = Nothing

    End Sub

    ''' <summary>
    ''' Marks a cell with a bold red √ when bool is True. When bool is False the cell is left
    ''' unchanged, not cleared.
    ''' </summary>
    Private Sub Add_CheckString(bool As Boolean, Cell As Cell)

        If bool = True Then
            Cell.Font = New System.Drawing.Font(sprList.Font, System.Drawing.FontStyle.Bold)
            Cell.ForeColor = System.Drawing.Color.Red

            Cell.Value = "√"
        End If

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        Call ListLoad()

    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click

        ' Slashes in cmbHang.Text become underscores so the export name carries no path separator.
        Call modComSpread.SaveExcel("장기요양분석(" + Replace(cmbHang.Text, "/", "_") + ")", sprList, True)
    End Sub


    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim Today = Format(Date.Now, "yyyy-MM-dd")
        Dim FontTitle As String = clsSpreadPrint.TitleFont
        Dim FontContent As String = clsSpreadPrint.HeaderFont

        ' The "환자분류군" sheet repeats two leading rows on each printed page; any other sheet repeats
        ' one.
        Dim FixRows As Integer = If(sprList.ActiveSheet.SheetName = "환자분류군", 2, 1)

        ' The header and footer strings use FarPoint print codes: /c centers, /l left-aligns and
        ' /r right-aligns the following text, /n breaks a line, and /p inserts the page number.
        Call clsSpreadPrint.SpreadPrint(sprList, sprList.ActiveSheetIndex, "/c" & FontTitle & "장기요양분석(" & cmbHang.Text & ")/n /n ",
                                        "/l" & FontContent & "출력일자 : " & Today & "/c" & FontContent & cmbSaup.Text & "/r" & "#Page : " & "/p/n ",
                                        True, FixRows, FixRows)

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills cmbDong each time it gains focus, so the list is built on entry.
    ''' </summary>
    Private Sub cmbDong_Enter(sender As Object, e As EventArgs) Handles cmbDong.Enter
        Call modLtcDRGSeek.DongComboSet(cmbDong)
    End Sub

    Private Sub cmbDong_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDong.SelectedIndexChanged
        ' Reloads only once FormLoadChk is True, so selection changes made while it is False do
        ' not start a load.
        If FormLoadChk = True Then Call ListLoad()
    End Sub

    Private Sub cmbDong_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbDong.KeyDown
        ' Enter in cmbDong reloads with the current selection, the same as the search button.
        If e.KeyCode = Keys.Enter Then Call ListLoad()
    End Sub


End Class
End Namespace
