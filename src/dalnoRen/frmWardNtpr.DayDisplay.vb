' Fills one day's block of the ward chart spreadsheet sprWardNtpr from a single DataRow.
' ntprDisplay first copies every ntpr_ column it needs into local strings, trimming them and
' turning database nulls into empty text, then writes them into fixed rows of the active sheet.
' Each day gets a four-column block picked by the caller's column index, so indexes 0, 1, 2 and so
' on lay the blocks side by side without overlap. Most numbered columns (suffix 1..4 or 1..3)
' spread across the block, while a few groups stack down rows instead. Time and date values are
' reformatted on the way, and the block's background colour is set last.
Option Strict Off
Option Explicit On
Imports cspModCommon
Namespace dalnoRen
Partial Public Class frmWardNtpr
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Writes one record into columns nCol*4 through nCol*4+3 of sprWardNtpr.ActiveSheet and
	''' returns nothing. nCol is passed ByVal, so scaling it below does not change the caller's
	''' value. Cells outside the rows listed here are left as they were.
	''' </summary>
	Private Sub ntprDisplay(ByVal dR As DataRow, ByVal nCol As Long)
		' The arrays below are declared with upper bound 4 or 3 and filled from index 1, so slot k
		' of a column group sits at index k and index 0 stays empty.
		Dim lDate As String
		
		'활력징후
		Dim lbTemp(4) As String
		Dim lbPuls(4) As String
		Dim lbResp(4) As String
		Dim lbBpLow(4) As String
		Dim lbBpHigh(4) As String
		Dim lbGlucose(4) As String
		
		'섭취량(좌측)
		
		Dim lbOral(3) As String
		Dim lbParenral(3) As String
		Dim lbTotalIntake(3) As String
		
		'배설량
		
		Dim lbUrine(3) As String
		Dim lbStool(3) As String
		Dim lbDrainage(3) As String
		Dim lbTotalOutput(3) As String
		
		Dim lbFluid(3) As String
		Dim lbMixed(3) As String
		
		Dim lbBreakfirst(3) As String
		Dim lbLunch(3) As String
		Dim lbDinner(3) As String
		
		Dim lbTube(3) As String
		Dim lbTubeFeeding(3) As String
		
		Dim lsCprStart As String
		Dim lsCprEnd As String
		Dim lsO2Keep As String
		Dim lsO2out As String
		Dim lsO2 As String
		Dim lsArtificialKeep As String
		Dim lsArtificialOut As String
		Dim lsArtificialT As String
		
		Dim lbEr(4) As String
		Dim lbNurseSign(3) As String
		Dim lbGluCoseTime(4) As String
		Dim lsInsulin(4) As String
		Dim lbInsulinTime(4) As String
		Dim lbO2(3) As String
		'인슐린량 2014-02-04
		Dim lbNInsulin(4) As String
		Dim lbVsTime(4) As String
		
		Dim lsEkgStart As String
		Dim lsEkgEnd As String
		Dim lsEkgSpo2 As String
		
		Dim lbStoolTimes(3) As String

        Dim lsLinTubation As String
        Dim lsCinTubation As String
		
		Dim lsFolet As String
		
		With dR

            ' Each field is read as Trim(.Item(name) & ""), so a DBNull value becomes an empty
            ' string and no later step has to test for null.
            lDate = Trim(.Item("ntpr_ymd") & "")
            Dim lTubeYn As Boolean = False
            ' This column skips the & "" guard and is assigned straight to a Long, so the row must
            ' hold a value that converts to a number here. It is written to row 1 of the block
            ' unchanged.
            Dim lIbTerm As Long = .Item("ntpr_ibterm") '입력단위
            lbTemp(1) = Trim(.Item("ntpr_temperature1") & "")
            lbTemp(2) = Trim(.Item("ntpr_temperature2") & "")
            lbTemp(3) = Trim(.Item("ntpr_temperature3") & "")
            lbTemp(4) = Trim(.Item("ntpr_temperature4") & "")

            lbPuls(1) = Trim(.Item("ntpr_pulse1") & "")
            lbPuls(2) = Trim(.Item("ntpr_pulse2") & "")
            lbPuls(3) = Trim(.Item("ntpr_pulse3") & "")
            lbPuls(4) = Trim(.Item("ntpr_pulse4") & "")

            lbResp(1) = Trim(.Item("ntpr_respire1") & "")
            lbResp(2) = Trim(.Item("ntpr_respire2") & "")
            lbResp(3) = Trim(.Item("ntpr_respire3") & "")
            lbResp(4) = Trim(.Item("ntpr_respire4") & "")

            lbBpLow(1) = Trim(.Item("ntpr_bplow1") & "")
            lbBpLow(2) = Trim(.Item("ntpr_bplow2") & "")
            lbBpLow(3) = Trim(.Item("ntpr_bplow3") & "")
            lbBpLow(4) = Trim(.Item("ntpr_bplow4") & "")

            lbBpHigh(1) = Trim(.Item("ntpr_bphigh1") & "")
            lbBpHigh(2) = Trim(.Item("ntpr_bphigh2") & "")
            lbBpHigh(3) = Trim(.Item("ntpr_bphigh3") & "")
            lbBpHigh(4) = Trim(.Item("ntpr_bphigh4") & "")

            lbGlucose(1) = Trim(.Item("ntpr_glucose1") & "")
            lbGlucose(2) = Trim(.Item("ntpr_glucose2") & "")
            lbGlucose(3) = Trim(.Item("ntpr_glucose3") & "")
            lbGlucose(4) = Trim(.Item("ntpr_glucose4") & "")
            '좌측단측정보
            lbOral(1) = Trim(.Item("ntpr_oral1") & "")
            lbOral(2) = Trim(.Item("ntpr_oral2") & "")
            lbOral(3) = Trim(.Item("ntpr_oral3") & "")

            lbParenral(1) = Trim(.Item("ntpr_parenteral1") & "")
            lbParenral(2) = Trim(.Item("ntpr_parenteral2") & "")
            lbParenral(3) = Trim(.Item("ntpr_parenteral3") & "")

            lbTotalIntake(1) = Trim(.Item("ntpr_totalintake1") & "")
            lbTotalIntake(2) = Trim(.Item("ntpr_totalintake2") & "")
            lbTotalIntake(3) = Trim(.Item("ntpr_totalintake3") & "")

            '배설량(입력)
            lbUrine(1) = Trim(.Item("ntpr_urine1") & "")
            lbUrine(2) = Trim(.Item("ntpr_urine2") & "")
            lbUrine(3) = Trim(.Item("ntpr_urine3") & "")

            lbStool(1) = Trim(.Item("ntpr_stool1") & "")
            lbStool(2) = Trim(.Item("ntpr_stool2") & "")
            lbStool(3) = Trim(.Item("ntpr_stool3") & "")

            lbDrainage(1) = Trim(.Item("ntpr_drainage1") & "")
            lbDrainage(2) = Trim(.Item("ntpr_drainage2") & "")
            lbDrainage(3) = Trim(.Item("ntpr_drainage3") & "")

            lbTotalOutput(1) = Trim(.Item("ntpr_totaloutput1") & "")
            lbTotalOutput(2) = Trim(.Item("ntpr_totaloutput2") & "")
            lbTotalOutput(3) = Trim(.Item("ntpr_totaloutput3") & "")
            lbFluid(1) = Trim(.Item("ntpr_fluid1") & "")
            lbFluid(2) = Trim(.Item("ntpr_fluid2") & "")
            lbFluid(3) = Trim(.Item("ntpr_fluid3") & "")

            lbMixed(1) = Trim(.Item("ntpr_mixed1") & "")
            lbMixed(2) = Trim(.Item("ntpr_mixed2") & "")
            lbMixed(3) = Trim(.Item("ntpr_mixed3") & "")
            '2012-11-30
            lbBreakfirst(1) = Trim(.Item("ntpr_breakfirst1") & "")
            lbBreakfirst(2) = Trim(.Item("ntpr_breakfirst2") & "")
            lbBreakfirst(3) = Trim(.Item("ntpr_breakfirst3") & "")

            lbLunch(1) = Trim(.Item("ntpr_lunch1") & "")
            lbLunch(2) = Trim(.Item("ntpr_lunch2") & "")
            lbLunch(3) = Trim(.Item("ntpr_lunch3") & "")

            lbDinner(1) = Trim(.Item("ntpr_dinner1") & "")
            lbDinner(2) = Trim(.Item("ntpr_dinner2") & "")
            lbDinner(3) = Trim(.Item("ntpr_dinner3") & "")


            ' Only slot 1 of each meal is shown on the sheet, so an empty slot 1 is filled from
            ' slot 2, or from slot 3 when slot 2 is also empty. For example, with slot 1 and slot
            ' 2 both blank and slot 3 holding "soft", row 30 shows "soft". When slot 1 already has
            ' text, slots 2 and 3 are ignored.
            If Trim(lbBreakfirst(1)) = "" Then
                If Trim(lbBreakfirst(2)) = "" Then
                    lbBreakfirst(1) = lbBreakfirst(3)
                Else
                    lbBreakfirst(1) = lbBreakfirst(2)
                End If
            End If

            If Trim(lbLunch(1)) = "" Then
                If Trim(lbLunch(2)) = "" Then
                    lbLunch(1) = lbLunch(3)
                Else
                    lbLunch(1) = lbLunch(2)
                End If
            End If

            If Trim(lbDinner(1)) = "" Then
                If Trim(lbDinner(2)) = "" Then
                    lbDinner(1) = lbDinner(3)
                Else
                    lbDinner(1) = lbDinner(2)
                End If
            End If

            ' Tube and tube-feeding slots 1 to 3 pair with breakfast, lunch and dinner in that
            ' order when they are written to rows 30 to 32.
            lbTube(1) = Trim(.Item("ntpr_tube1") & "")
            lbTube(2) = Trim(.Item("ntpr_tube2") & "")
            lbTube(3) = Trim(.Item("ntpr_tube3") & "")

            lbTubeFeeding(1) = Trim(.Item("ntpr_tubefeeding1") & "")
            lbTubeFeeding(2) = Trim(.Item("ntpr_tubefeeding2") & "")
            lbTubeFeeding(3) = Trim(.Item("ntpr_tubefeeding3") & "")

            '심폐소생
            lsCprStart = Trim(.Item("ntpr_cprstart") & "")
            lsCprEnd = Trim(.Item("ntpr_cprend") & "")

            lbO2(1) = Trim(.Item("ntpr_oxygen1") & "")
            lbO2(2) = Trim(.Item("ntpr_oxygen2") & "")
            lbO2(3) = Trim(.Item("ntpr_oxygen3") & "")
            lsO2 = Trim(.Item("ntpr_oxygen") & "")
            lsO2Keep = Trim(.Item("ntpr_oxygenkeep") & "")
            lsO2out = Trim(.Item("ntpr_oxygenout") & "")

            lsArtificialKeep = Trim(.Item("ntpr_artificialkeep") & "")
            lsArtificialOut = Trim(.Item("ntpr_artificialout") & "")
            lsArtificialT = Trim(.Item("ntpr_tintubation") & "")

            ' 2014-07-10 ER주문
            lbEr(1) = Trim(.Item("ntpr_erorder1") & "")
            lbEr(2) = Trim(.Item("ntpr_erorder2") & "")
            lbEr(3) = Trim(.Item("ntpr_erorder3") & "")
            lbEr(4) = Trim(.Item("ntpr_erorder4") & "")
            '간호서명
            lbNurseSign(1) = Trim(.Item("ntpr_nursesign1") & "")
            lbNurseSign(2) = Trim(.Item("ntpr_nursesign2") & "")
            lbNurseSign(3) = Trim(.Item("ntpr_nursesign3") & "")
            '혈당
            lbGluCoseTime(1) = Replace(Trim(.Item("ntpr_glucosetime1") & ""), ":", "")
            lbGluCoseTime(2) = Replace(Trim(.Item("ntpr_glucosetime2") & ""), ":", "")
            lbGluCoseTime(3) = Replace(Trim(.Item("ntpr_glucosetime3") & ""), ":", "")
            lbGluCoseTime(4) = Replace(Trim(.Item("ntpr_glucosetime4") & ""), ":", "")

            '인슐린
            lsInsulin(1) = Trim(.Item("ntpr_insulin1") & "")
            lsInsulin(2) = Trim(.Item("ntpr_insulin2") & "")
            lsInsulin(3) = Trim(.Item("ntpr_insulin3") & "")
            lsInsulin(4) = Trim(.Item("ntpr_insulin4") & "")

            lbInsulinTime(1) = Replace(Trim(.Item("ntpr_insulintime1") & ""), ":", "")
            lbInsulinTime(2) = Replace(Trim(.Item("ntpr_insulintime2") & ""), ":", "")
            lbInsulinTime(3) = Replace(Trim(.Item("ntpr_insulintime3") & ""), ":", "")
            lbInsulinTime(4) = Replace(Trim(.Item("ntpr_insulintime4") & ""), ":", "")
            '인슐린량 2014-02-04
            lbNInsulin(1) = Trim(.Item("ntpr_ninsulin1") & "")
            lbNInsulin(2) = Trim(.Item("ntpr_ninsulin2") & "")
            lbNInsulin(3) = Trim(.Item("ntpr_ninsulin3") & "")
            lbNInsulin(4) = Trim(.Item("ntpr_ninsulin4") & "")

            lbVsTime(1) = Replace(Trim(.Item("ntpr_vstime1") & ""), ":", "")
            lbVsTime(2) = Replace(Trim(.Item("ntpr_vstime2") & ""), ":", "")
            lbVsTime(3) = Replace(Trim(.Item("ntpr_vstime3") & ""), ":", "")
            lbVsTime(4) = Replace(Trim(.Item("ntpr_vstime4") & ""), ":", "")

            lsEkgStart = Trim(.Item("ntpr_ekgstart") & "")
            lsEkgEnd = Trim(.Item("ntpr_ekgend") & "")
            lsEkgSpo2 = Trim(.Item("ntpr_ekgspo2") & "")

            lbStoolTimes(1) = Trim(.Item("ntpr_stooltimes1") & "")
            lbStoolTimes(2) = Trim(.Item("ntpr_stooltimes2") & "")
            lbStoolTimes(3) = Trim(.Item("ntpr_stooltimes3") & "")

            '2012-03-27

            lsLinTubation = Trim(.Item("ntpr_lintubation1") & "")
            lsCinTubation = Trim(.Item("ntpr_cintubation1") & "")
            '2012-04-10
            lsFolet = Trim(.Item("ntpr_foley1") & "")
            ' This turns the day index into the block's first sheet column. For example, nCol 2
            ' gives column 8, and that day fills columns 8 to 11.
            nCol = nCol * 4
            With sprWardNtpr.ActiveSheet
                ' Row 0 holds the date. The digits pass through modCommon.myVal and pattern
                ' 0000-00-00, so an eight-digit value is split 4-2-2 by dashes, and zero padding
                ' keeps leading zeros.
                .Cells(0, nCol).Value = Format(modCommon.myVal(lDate), "0000-00-00")
                .Cells(1, nCol).Value = lIbTerm '입력단위
                ' Rows 2 to 6 hold the four vital-sign readings per day, one slot per column: high
                ' pressure, low pressure, pulse, respiration and temperature, in that order from
                ' the top.
                .Cells(2, nCol).Value = lbBpHigh(1)
                .Cells(2, nCol + 1).Value = lbBpHigh(2)
                .Cells(2, nCol + 2).Value = lbBpHigh(3)
                .Cells(2, nCol + 3).Value = lbBpHigh(4)

                .Cells(3, nCol).Value = lbBpLow(1)
                .Cells(3, nCol + 1).Value = lbBpLow(2)
                .Cells(3, nCol + 2).Value = lbBpLow(3)
                .Cells(3, nCol + 3).Value = lbBpLow(4)

                .Cells(4, nCol).Value = lbPuls(1)
                .Cells(4, nCol + 1).Value = lbPuls(2)
                .Cells(4, nCol + 2).Value = lbPuls(3)
                .Cells(4, nCol + 3).Value = lbPuls(4)
                
                .Cells(5, nCol).Value = lbResp(1)
                .Cells(5, nCol + 1).Value = lbResp(2)
                .Cells(5, nCol + 2).Value = lbResp(3)
                .Cells(5, nCol + 3).Value = lbResp(4)
               
                .Cells(6, nCol).Value = lbTemp(1)
                .Cells(6, nCol + 1).Value = lbTemp(2)
                .Cells(6, nCol + 2).Value = lbTemp(3)
                .Cells(6, nCol + 3).Value = lbTemp(4)

                ' Rows 7, 8 and 10 show times through the ##:## pattern. Leading # placeholders
                ' drop a leading zero, so a numeric 930 shows as 9:30 and 1405 shows as 14:05.
                .Cells(7, nCol).Value = Format(modCommon.myVal(lbVsTime(1)), "##:##")
                .Cells(7, nCol + 1).Value = Format(modCommon.myVal(lbVsTime(2)), "##:##")
                .Cells(7, nCol + 2).Value = Format(modCommon.myVal(lbVsTime(3)), "##:##")
                .Cells(7, nCol + 3).Value = Format(modCommon.myVal(lbVsTime(4)), "##:##")

                .Cells(8, nCol).Value = Format(modCommon.myVal(lbGluCoseTime(1)), "##:##")
                .Cells(8, nCol + 1).Value = Format(modCommon.myVal(lbGluCoseTime(2)), "##:##")
                .Cells(8, nCol + 2).Value = Format(modCommon.myVal(lbGluCoseTime(3)), "##:##")
                .Cells(8, nCol + 3).Value = Format(modCommon.myVal(lbGluCoseTime(4)), "##:##")

                ' Glucose values, insulin, and the insulin amount go into rows 9, 11 and 12 as raw
                ' text, one slot per column.
                .Cells(9, nCol).Value = lbGlucose(1)
                .Cells(9, nCol + 1).Value = lbGlucose(2)
                .Cells(9, nCol + 2).Value = lbGlucose(3)
                .Cells(9, nCol + 3).Value = lbGlucose(4)

                .Cells(10, nCol).Value = Format(modCommon.myVal(lbInsulinTime(1)), "##:##")
                .Cells(10, nCol + 1).Value = Format(modCommon.myVal(lbInsulinTime(2)), "##:##")
                .Cells(10, nCol + 2).Value = Format(modCommon.myVal(lbInsulinTime(3)), "##:##")
                .Cells(10, nCol + 3).Value = Format(modCommon.myVal(lbInsulinTime(4)), "##:##")

                .Cells(11, nCol).Value = lsInsulin(1)
                .Cells(11, nCol + 1).Value = lsInsulin(2)
                .Cells(11, nCol + 2).Value = lsInsulin(3)
                .Cells(11, nCol + 3).Value = lsInsulin(4)

                .Cells(12, nCol).Value = lbNInsulin(1)
                .Cells(12, nCol + 1).Value = lbNInsulin(2)
                .Cells(12, nCol + 2).Value = lbNInsulin(3)
                .Cells(12, nCol + 3).Value = lbNInsulin(4)

                '좌측단측정보
                .Cells(14, nCol).Value = lbOral(1)
                .Cells(14, nCol + 1).Value = lbOral(2)
                .Cells(14, nCol + 2).Value = lbOral(3)

                .Cells(15, nCol).Value = lbParenral(1)
                .Cells(15, nCol + 1).Value = lbParenral(2)
                .Cells(15, nCol + 2).Value = lbParenral(3)

                ' Only slot 1 of the totals is written, in the block's first column. Slots 2 and 3
                ' read above are not placed on the sheet.
                .Cells(16, nCol).Value = lbTotalIntake(1)

                .Cells(18, nCol).Value = lbUrine(1)
                .Cells(18, nCol + 1).Value = lbUrine(2)
                .Cells(18, nCol + 2).Value = lbUrine(3)

                .Cells(19, nCol).Value = lbStool(1)
                .Cells(19, nCol + 1).Value = lbStool(2)
                .Cells(19, nCol + 2).Value = lbStool(3)

                .Cells(20, nCol).Value = lbStoolTimes(1)
                .Cells(20, nCol + 1).Value = lbStoolTimes(2)
                .Cells(20, nCol + 2).Value = lbStoolTimes(3)

                .Cells(21, nCol).Value = lbDrainage(1)
                .Cells(21, nCol + 1).Value = lbDrainage(2)
                .Cells(21, nCol + 2).Value = lbDrainage(3)


                .Cells(22, nCol).Value = lbTotalOutput(1)

                ' Fluid and mixed entries are stacked down rows 23 to 28 in the first column
                ' instead of across the block. Slot 1, 2 and 3 of fluid land in rows 23, 24 and
                ' 25.
                .Cells(23, nCol).Value = lbFluid(1)
                .Cells(24, nCol).Value = lbFluid(2)
                .Cells(25, nCol).Value = lbFluid(3)

                .Cells(26, nCol).Value = lbMixed(1)
                .Cells(27, nCol).Value = lbMixed(2)
                .Cells(28, nCol).Value = lbMixed(3)
                '2012-11-30
                .Cells(30, nCol).Value = lbBreakfirst(1)
                .Cells(30, nCol + 1).Value = lbTube(1)
                .Cells(30, nCol + 2).Value = lbTubeFeeding(1)
                .Cells(31, nCol).Value = lbLunch(1)
                .Cells(31, nCol + 1).Value = lbTube(2)
                .Cells(31, nCol + 2).Value = lbTubeFeeding(2)
                .Cells(32, nCol).Value = lbDinner(1)
                .Cells(32, nCol + 1).Value = lbTube(3)
                .Cells(32, nCol + 2).Value = lbTubeFeeding(3)


                ' Paired start/end and keep/out values share one row, with start in the block's
                ' first column and end in its third, leaving the second and fourth columns
                ' unwritten. Rows 34, 36, 39 and 41 follow this layout.
                .Cells(34, nCol).Value = lsCprStart
                .Cells(34, nCol + 2).Value = lsCprEnd

                .Cells(36, nCol).Value = lsO2Keep
                .Cells(36, nCol + 2).Value = lsO2out

                ' The single oxygen value gets its own row under the keep/out pair.
                .Cells(37, nCol).Value = lsO2

                .Cells(39, nCol).Value = lsArtificialKeep
                .Cells(39, nCol + 2).Value = lsArtificialOut

                .Cells(41, nCol).Value = lsEkgStart
                .Cells(41, nCol + 2).Value = lsEkgEnd


                ' SpO2 and the remaining single-value items from here to row 46 each take one row
                ' in the first column only.
                .Cells(42, nCol).Value = lsEkgSpo2

                .Cells(43, nCol).Value = lsArtificialT

                .Cells(44, nCol).Value = lsLinTubation
                .Cells(45, nCol).Value = lsCinTubation
                .Cells(46, nCol).Value = lsFolet


                '2014-07-10 에장추가

                .Cells(47, nCol).Value = lbEr(1)
                ' ER entries 1 to 4 fill rows 47 to 50, and nurse signatures 1 to 3 fill rows 51
                ' to 53, each stacked in the first column.
                .Cells(48, nCol).Value = lbEr(2)
                .Cells(49, nCol).Value = lbEr(3)
                .Cells(50, nCol).Value = lbEr(4)
                .Cells(51, nCol).Value = lbNurseSign(1)
                .Cells(52, nCol).Value = lbNurseSign(2)
                ' The appended space means this cell always receives at least one character, even
                ' when no signature is stored.
                .Cells(53, nCol).Value = lbNurseSign(3) & " "

                ' When the flag is True, the filled row bands are tinted pink. Rows 13, 17, 29,
                ' 33, 35, 38 and 40 are left out until row 41, where the tint runs to the sheet's
                ' last row.
                If lTubeYn = True Then
                    .Cells(0, nCol, 12, nCol + 3).BackColor = Color.FromArgb(254, 233, 238)
                    .Cells(14, nCol, 16, nCol + 3).BackColor = Color.FromArgb(254, 233, 238)
                    .Cells(18, nCol, 28, nCol + 3).BackColor = Color.FromArgb(254, 233, 238)
                    .Cells(30, nCol, 32, nCol + 3).BackColor = Color.FromArgb(254, 233, 238)

                    .Cells(34, nCol, 34, nCol + 3).BackColor = Color.FromArgb(254, 233, 238)
                    .Cells(36, nCol, 37, nCol + 3).BackColor = Color.FromArgb(254, 233, 238)
                    .Cells(39, nCol, 39, nCol + 3).BackColor = Color.FromArgb(254, 233, 238)
                    .Cells(41, nCol, .RowCount - 1, nCol + 3).BackColor = Color.FromArgb(254, 233, 238)
                Else
                    ' Every row of all four columns of the block is set to white, so any tint
                    ' already in these cells is replaced, including in rows this method does not
                    ' write.
                    .Cells(0, nCol, .RowCount - 1, nCol + 3).BackColor = Color.FromArgb(255, 255, 255)
                End If
            End With
		End With
	End Sub
End Class
End Namespace
