' Loads one patient's nursing intake/output records for a date range from the nsiosheet table and
' lays them out on the first sheet of sprNs. IOSheetLoad empties the sheet and runs one query
' sorted by date descending, then shift. It copies each row into an nsIORecord and writes it into
' a seven-row block for its date. Each block has two rows for each of the D, E and N shifts and a
' Total row whose formulas add up the numeric columns of the six rows above. New blocks are placed
' after the last non-empty row, so the blocks stack in query order on a sheet that starts empty.
Imports System.Windows.Forms
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread.CellType
Imports MySql.Data.MySqlClient
Imports cspModCommon.modCommon
Imports cspModComSpread.modComSpread

Namespace dalnoRen
Public Class frmWardIOSheet

    ''' <summary>
    ''' Holds one nsiosheet row while it is written to the sheet. Every field except Jumin is read
    ''' from the io_ column of the same name; Jumin comes from wjJuminSeek using the chart number.
    ''' Only some of the fields are written to cells.
    ''' </summary>
    Private Structure nsIORecord  '간호 I/O 테이블 구조 layout
        Dim Auto As Double
        Dim itAuto As Double
        Dim Ibymd As String
        Dim Ymd As String
        Dim Check As String
        Dim Saup As String
        Dim Chart As String
        Dim Yuhyung As String
        Dim Jinchal As String
        Dim bsCode As String
        Dim Suname As String
        Dim Nai As String
        Dim Sex As String
        Dim Jumin As String
        Dim ibTerm As Long
        Dim Shift As String
        Dim ioTime As String
        Dim Nurse As String
        Dim Batch As String
        Dim batchTime As String
        Dim in_Index As String
        Dim in_DietG As Double
        Dim in_DietCal As Double
        Dim in_Water As Double
        Dim in_Etc As String
        Dim in_EtcCc As Double
        Dim in_EtcCal As Double
        Dim in_FluidName As String
        Dim in_FluidTime As String
        Dim in_FluidCc As Double
        Dim in_Fluid As Double
        Dim in_TotalCc As Double
        Dim in_TotalCal As Double
        Dim in_Spare1 As Double
        Dim in_Spare2 As Double
        Dim in_Spare3 As Double
        Dim in_Spare4 As Double
        Dim in_Spare5 As Double
        Dim out_UrineFreq As Long
        Dim out_Urine As Double
        Dim out_Stool As Double
        Dim out_Vomit As Double
        Dim out_Etc As Double
        Dim out_Total As Double
        Dim out_Spare1 As Double
        Dim out_Spare2 As Double
        Dim out_Spare3 As Double
        Dim out_Spare4 As Double
        Dim out_Spare5 As Double
        Dim DC As String
        Dim inDate As String
        Dim upDate As String
        Dim dcDate As String
        Dim inUser As String
        Dim upUser As String
        Dim dcUser As String
        Dim inSign As String
        Dim upSign As String
        Dim dcSign As String
        Dim inCert As String
        Dim upCert As String
        Dim dcCert As String
        Dim Etc1 As String
        Dim Etc2 As String
        Dim Etc3 As String
        Dim Etc4 As String
        Dim Etc5 As String
    End Structure


    ''' <summary>
    ''' SpreadSetCursor runs after InitializeComponent, so the form's spread controls already exist
    ''' when it is applied to them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        '이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        '초기 설정 코드는 InitializeComponent() 호출 뒤에 추가됩니다.
        Call SpreadSetCursor(Me)
    End Sub
    ''' <summary>
    ''' Symd and Eymd are compared with io_ymd as strings, and both ends of the range are included.
    ''' A Nothing argument is treated as an empty string before it is escaped. If no rows match, the
    ''' sheet is left with zero rows.
    ''' </summary>
    Public Sub IOSheetLoad(ByVal Chart As String, ByVal Symd As String, ByVal Eymd As String)
        '해당환자의 I/O Sheet 해당일자 읽어오기
        Dim nsio As nsIORecord
        Dim dt As DataTable

        Dim queryString As String
        ' Holds the date of the block being filled. It starts empty, so a record with a non-empty
        ' date always opens the first block.
        Dim blockYmd As String = ""

        Dim spread As FarPoint.Win.Spread.SheetView

        ' Index of the first row of the current date's block. Shift rows sit at offsets 0 to 5 and
        ' the Total row at offset 6.
        Dim RowPosition As Integer

        ' Resetting to zero is required because each block is placed after the sheet's last
        ' non-empty row, and rows left from an earlier load would push every block down.
        sprNs.Sheets(0).RowCount = 0

        queryString = " SELECT * FROM nsiosheet "
        queryString = queryString + " WHERE io_chart = '" & MySqlHelper.EscapeString(If(Chart, "")) & "' "
        queryString = queryString + " AND io_ymd >= '" & MySqlHelper.EscapeString(If(Symd, "")) & "' "      '기간내 데이타 읽기
        queryString = queryString + " AND io_ymd <= '" & MySqlHelper.EscapeString(If(Eymd, "")) & "' "
        queryString = queryString + " AND io_dc <> '1' "                  '삭제된 데이타 제외
        ' Sorting by date keeps all records of one day next to each other, so a new block is
        ' opened only when the date changes. The newest day comes first.
        queryString = queryString + " ORDER BY io_ymd DESC, io_shift ASC "

        dt = My_SELECT(myCon, queryString, WSREC.DBDir)
        If dt.Rows.Count = 0 Then
            dt = Nothing
            Exit Sub
        End If

        spread = sprNs.Sheets(0)

        For Each rec As DataRow In dt.Rows

            Call DoEvents(30)

            ' Numeric columns are converted directly without the & "" guard used for the text
            ' columns, so they are expected to hold values rather than NULL.
            nsio.Auto = CDbl(rec("io_auto"))
            nsio.itAuto = CDbl(rec("io_itauto"))
            nsio.Ibymd = Trim(rec("io_ibymd") & "")
            nsio.Ymd = Trim(rec("io_ymd") & "")
            nsio.Check = Trim(rec("io_check") & "")
            nsio.Saup = Trim(rec("io_saup") & "")
            nsio.Chart = Trim(rec("io_chart") & "")
            nsio.Yuhyung = Trim(rec("io_yuhyung") & "")
            nsio.Jinchal = Trim(rec("io_jinchal") & "")
            nsio.bsCode = Trim(rec("io_bscode") & "")
            nsio.Suname = Trim(rec("io_suname") & "")
            nsio.Nai = Trim(rec("io_nai") & "")
            nsio.Sex = Trim(rec("io_sex") & "")
            nsio.Jumin = wjJuminSeek(nsio.Chart, "")
            nsio.ibTerm = CLng(rec("io_ibterm"))
            nsio.Shift = Trim(rec("io_shift") & "")
            nsio.ioTime = Trim(rec("io_time") & "")
            nsio.Nurse = Trim(rec("io_nurse") & "")
            nsio.Batch = Trim(rec("io_batch") & "")
            nsio.batchTime = Trim(rec("io_batchtime") & "")
            nsio.in_Index = Trim(rec("io_in_index") & "")
            nsio.in_DietG = CDbl(rec("io_in_dietg"))
            nsio.in_DietCal = CDbl(rec("io_in_dietcal"))
            nsio.in_Water = CDbl(rec("io_in_water"))
            nsio.in_Etc = Trim(rec("io_in_etc") & "")
            nsio.in_EtcCc = CDbl(rec("io_in_etccc"))
            nsio.in_EtcCal = CDbl(rec("io_in_etccal"))
            nsio.in_FluidName = Trim(rec("io_in_fluidname") & "")
            nsio.in_FluidTime = Trim(rec("io_in_fluidtime") & "")
            nsio.in_FluidCc = CDbl(rec("io_in_fluidcc"))
            nsio.in_Fluid = CDbl(rec("io_in_fluid"))
            nsio.in_TotalCc = CDbl(rec("io_in_totalcc"))
            nsio.in_TotalCal = CDbl(rec("io_in_totalcal"))
            nsio.in_Spare1 = CDbl(rec("io_in_spare1"))
            nsio.in_Spare2 = CDbl(rec("io_in_spare2"))
            nsio.in_Spare3 = CDbl(rec("io_in_spare3"))
            nsio.in_Spare4 = CDbl(rec("io_in_spare4"))
            nsio.in_Spare5 = CDbl(rec("io_in_spare5"))
            nsio.out_UrineFreq = CLng(rec("io_out_UrineFreq"))
            nsio.out_Urine = CDbl(rec("io_out_urine"))
            nsio.out_Stool = CDbl(rec("io_out_stool"))
            nsio.out_Vomit = CDbl(rec("io_out_vomit"))
            nsio.out_Etc = CDbl(rec("io_out_etc"))
            nsio.out_Total = CDbl(rec("io_out_total"))
            nsio.out_Spare1 = CDbl(rec("io_out_spare1"))
            nsio.out_Spare2 = CDbl(rec("io_out_spare2"))
            nsio.out_Spare3 = CDbl(rec("io_out_spare3"))
            nsio.out_Spare4 = CDbl(rec("io_out_spare4"))
            nsio.out_Spare5 = CDbl(rec("io_out_spare5"))
            nsio.DC = Trim(rec("io_dc") & "")
            nsio.inDate = Trim(rec("io_indate") & "")
            nsio.upDate = Trim(rec("io_update") & "")
            nsio.dcDate = Trim(rec("io_dcdate") & "")
            nsio.inUser = Trim(rec("io_inuser") & "")
            nsio.upUser = Trim(rec("io_upuser") & "")
            nsio.dcUser = Trim(rec("io_dcuser") & "")
            nsio.inSign = Trim(rec("io_insign") & "")
            nsio.upSign = Trim(rec("io_upsign") & "")
            nsio.dcSign = Trim(rec("io_dcsign") & "")
            nsio.inCert = Trim(rec("io_incert") & "")
            nsio.upCert = Trim(rec("io_upcert") & "")
            nsio.dcCert = Trim(rec("io_dccert") & "")
            nsio.Etc1 = Trim(rec("io_etc1") & "")
            nsio.Etc2 = Trim(rec("io_etc2") & "")
            nsio.Etc3 = Trim(rec("io_etc3") & "")
            nsio.Etc4 = Trim(rec("io_etc4") & "")
            nsio.Etc5 = Trim(rec("io_etc5") & "")

            ' A change of date opens a new block. Records of the same date reuse the RowPosition
            ' found when that date first appeared.
            If blockYmd <> nsio.Ymd Then      'First Day
                spread.RowCount += 7
                ' The previous block's Total row always has a label and formulas, so it counts as
                ' data. For an empty sheet the last non-empty row is -1, which gives RowPosition
                ' 0.
                RowPosition = spread.GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
                spread.Cells(RowPosition, 0).Value = vbFormat(nsio.Ymd, "0000-00-00")
                ' The date cell in column 0 spans all seven rows of the block. Each shift label in
                ' column 1 spans its two rows.
                spread.AddSpanCell(RowPosition, 0, 7, 1)
                spread.Cells(RowPosition + 6, 0, RowPosition + 6, spread.ColumnCount - 1).ForeColor = Color.Blue
                spread.Cells(RowPosition, 1).Value = "D"
                spread.AddSpanCell(RowPosition, 1, 2, 1)
                spread.Cells(RowPosition + 2, 1).Value = "E"
                spread.AddSpanCell(RowPosition + 2, 1, 2, 1)
                spread.Cells(RowPosition + 4, 1).Value = "N"
                spread.AddSpanCell(RowPosition + 4, 1, 2, 1)
                spread.Cells(RowPosition + 6, 1).Value = "Total"
                ' The Total label spans columns 1 to 3, which cover the shift label, time and
                ' nurse columns.
                spread.AddSpanCell(RowPosition + 6, 1, 1, 3)
                ' Columns 5 to 21 correspond to writeNsIo offsets 3 to 19, from in_DietG through
                ' out_Total. Columns 8 and 11 receive in_Etc and in_FluidName, which are text, so
                ' they get no sum.
                For i As Integer = 5 To 21
                    Dim tStr As String = Chr(65 + i)
                    Select Case i
                        Case 8
                        Case 11
                        Case Else
                            If i <> 11 Then
                                ' Chr(65 + i) turns the column index into a letter, so i = 5 gives
                                ' F. The formula uses 1-based row numbers, so with RowPosition 7
                                ' it reads SUM(F8:F13). That covers zero-based rows 7 to 12, the
                                ' six shift rows above the Total row at 13.
                                spread.Cells(RowPosition + 6, i).Formula = "SUM(" & tStr & CStr(RowPosition + 1) & ":" & tStr & CStr(RowPosition + 6) & ")"
                            End If
                    End Select
                Next
                blockYmd = nsio.Ymd

                ' Draws dashed blue lines at columns 3, 15 and 21 across the whole block. These
                ' fall after the nurse column, after in_TotalCal and after out_Total.
                For Each tc As Integer In New Integer() {3, 15, 21}
                    BorderSet(sprNs.Sheets(0), RowPosition, tc, RowPosition + 6, tc, New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DashedLine, Color.Blue), False, False, True, False)
                Next

                ' From the second block onward, the last row of the previous block gets a dashed
                ' blue line across all columns, marking where the two dates meet. The first block
                ' at row 0 has no row above it.
                If RowPosition <> 0 Then
                    BorderSet(sprNs.Sheets(0), RowPosition - 1, 0, RowPosition - 1, spread.ColumnCount - 1, New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DashedLine, Color.Blue), False, False, False, True)
                End If

            End If

            ' Writes one record starting at column sCol: time, nurse, intake index, then intake
            ' values, output values, the entering user, the record key, the entry time and the
            ' batch fields. These run through column sCol + 24.
            Dim writeNsIo = Sub(rRow As Integer, sCol As Integer)
                                ' A record whose in_Index is "O" (in any case) goes on the first
                                ' row of its shift. Any other value goes on the second row. A
                                ' later record landing on the same shift and row replaces the
                                ' earlier record's cells.
                                If UCase(nsio.in_Index) <> "O" Then
                                    rRow = rRow + 1
                                End If
                                spread.Cells(rRow, sCol).Value = vbFormat(nsio.ioTime, "00:00")
                                spread.Cells(rRow, sCol + 1).Value = nsio.Nurse
                                spread.Cells(rRow, sCol + 2).Value = Trim(nsio.in_Index)
                                spread.Cells(rRow, sCol + 3).Value = nsio.in_DietG
                                spread.Cells(rRow, sCol + 4).Value = nsio.in_DietCal
                                spread.Cells(rRow, sCol + 5).Value = nsio.in_Water
                                spread.Cells(rRow, sCol + 6).Value = nsio.in_Etc
                                spread.Cells(rRow, sCol + 7).Value = nsio.in_EtcCc
                                spread.Cells(rRow, sCol + 8).Value = nsio.in_EtcCal
                                spread.Cells(rRow, sCol + 9).Value = nsio.in_FluidName
                                spread.Cells(rRow, sCol + 10).Value = nsio.in_FluidCc
                                spread.Cells(rRow, sCol + 11).Value = nsio.in_Fluid
                                spread.Cells(rRow, sCol + 12).Value = nsio.in_TotalCc
                                spread.Cells(rRow, sCol + 13).Value = nsio.in_TotalCal
                                spread.Cells(rRow, sCol + 14).Value = nsio.out_UrineFreq
                                spread.Cells(rRow, sCol + 15).Value = nsio.out_Urine
                                spread.Cells(rRow, sCol + 16).Value = nsio.out_Stool
                                spread.Cells(rRow, sCol + 17).Value = nsio.out_Vomit
                                spread.Cells(rRow, sCol + 18).Value = nsio.out_Etc
                                spread.Cells(rRow, sCol + 19).Value = nsio.out_Total
                                spread.Cells(rRow, sCol + 20).Value = nsio.inUser
                                spread.Cells(rRow, sCol + 21).Value = nsio.Auto
                                spread.Cells(rRow, sCol + 22).Value = vbFormat(nsio.inDate, "0000-00-00 00:00:00")
                                spread.Cells(rRow, sCol + 23).Value = nsio.Batch
                                spread.Cells(rRow, sCol + 24).Value = vbFormat(nsio.batchTime, "00:00")
                            End Sub

            ' The shift decides the row offset inside the block: D at 0, E at 2, N at 4. A record
            ' with any other shift is not written, although its date block is still created.
            Select Case UCase(nsio.Shift)
                Case "D"
                    writeNsIo(RowPosition, 2)
                Case "E"
                    writeNsIo(RowPosition + 2, 2)
                Case "N"
                    writeNsIo(RowPosition + 4, 2)
            End Select

        Next

        dt = Nothing

    End Sub
End Class
End Namespace
