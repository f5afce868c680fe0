' Loads one saved assessment record from MySQL, lays it out on the sprList spreadsheet and prints
' it. Callers set AdmissionRecord, Ymd, Yuhyung and StartYmd, then call LDRG_Print, Pne_Print or
' Sep_Print. Each of these builds a WHERE clause from those fields, escaped through SqlValue, and
' reads only the first matching row. It copies that row's byungsil column into
' AdmissionRecord.bsCode, fills the sheet through a display routine, and finally calls
' SpreadPrint. SpreadPrint prints the sheet and then disposes the form, so an instance prints
' once.
Imports cspModCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Partial Public Class FrmLtcDrgPrint
    ''' <summary>
    ''' Chart and Ibymd are filter keys in every query, while bsCode is overwritten by whichever
    ''' print method finds a row.
    ''' </summary>
    Friend AdmissionRecord As modLtcDRG.injukRecord
    Friend Ymd As String
    Friend Yuhyung As String
    Friend StartYmd As String
    Friend ldlR As Structures.emrLtcDrgListRecord

    ''' <summary>
    ''' MarginTop is applied last, so it overrides any top margin set earlier by a display routine.
    ''' pDialog decides whether the user sees the print dialog first.
    ''' </summary>
    Private Sub SpreadPrint(Optional ByVal pDialog As Boolean = False, Optional MarginTop As Integer = 0)
        With sprList.ActiveSheet.PrintInfo
            .PrintType = FarPoint.Win.Spread.PrintType.All
            .Centering = FarPoint.Win.Spread.Centering.Horizontal
            .ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Hide
            .ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Hide
            .ShowBorder = False
            .ShowColor = True
            .Margin.Top = MarginTop

            Dim smartPrintRules As New FarPoint.Win.Spread.SmartPrintRulesCollection()
            ' Smart print tries scales from 1.0 down to 0.3 in steps of 0.01 until the sheet fits
            ' the page limits below.
            smartPrintRules.Add(New FarPoint.Win.Spread.ScaleRule(FarPoint.Win.Spread.ResetOption.All, 1.0F, 0.3F, 0.01F))
            .SmartPrintRules = smartPrintRules

            ' Width must fit on one page, while length may run to as many as 1000 pages.
            .SmartPrintPagesWide = 1
            .SmartPrintPagesTall = 1000
            .UseSmartPrint = True
            .ShowPrintDialog = pDialog

        End With
        sprList.PrintSheet(sprList.ActiveSheetIndex)
        Application.DoEvents()
        ' The form is released once printing has been sent, so it must not be used again after any
        ' print method reaches this point.
        MyBase.Dispose()
    End Sub

    Friend Sub LDRG_Print(Optional UsePrintDialog As Boolean = False)
        Dim myDt As DataTable = Nothing
        Dim strSql As String = ""
        Dim ldlR As Structures.emrLtcDrgListRecord

        ' Adds a column aliased ldljumin, produced by Decryptsql from ldl_jumin, alongside all raw
        ' columns.
        strSql = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist "
        strSql &= " WHERE ldl_ymd = '" & SqlValue(Ymd) & "' "
        strSql &= " AND ldl_chart = '" & SqlValue(AdmissionRecord.Chart) & "' "
        strSql &= " AND ldl_yuhyung = '" & SqlValue(Yuhyung) & "' "
        strSql &= " AND ldl_ibymd = '" & SqlValue(AdmissionRecord.Ibymd) & "' "
        strSql &= " AND ldl_startymd = '" & SqlValue(StartYmd) & "' "
        ' Rows with ldl_dc = '1' are skipped here; the pne and sep queries have no such filter.
        strSql &= " AND ldl_dc <> '1' "
        myDt = My_SELECT(myCon, strSql, WSREC.DBDir)
        ' When no row matches, the method returns without printing, and the form is not disposed.
        If myDt.Rows.Count = 0 Then
            myDt = Nothing
            Return
        End If
        ' If several rows match, only the first one is used.
        ldlR = modLtcDRG.ldlReadFromRs(myDt.Rows(0))
        AdmissionRecord.bsCode = ldlR.Byungsil
        myDt = Nothing

        ' 폼에 데이터 출력
        ldlListFormDisplay(ldlR)

        With sprList.Sheets(0)
            ' Broad ranges are set first and the narrower pairs after them, so the pairs win. For
            ' example, rows 55–56 get 27 and then 20.
            .Rows(0, 54).Height = 26
            .Rows(55, 104).Height = 27
            .Rows(4, 5).Height = 20
            .Rows(18, 19).Height = 20
            .Rows(26, 27).Height = 20
            .Rows(55, 56).Height = 20
            .Rows(77, 78).Height = 20
            .Rows(86, 87).Height = 20

        End With


        ' A top margin of 30 is used here; the pne and sep prints use 0.
        SpreadPrint(UsePrintDialog, 30)


    End Sub

    Friend Sub Pne_Print(Optional UsePrintDialog As Boolean = False)
        Dim myDt As DataTable = Nothing
        Dim strSql As String = ""
        Dim PneR As modLtcDRG.emrPneListRecord = Nothing

        strSql = " SELECT pne_ymd, pne_startymd, pne_chart, pne_suname, pne_yuhyung, pne_byungsil, pne_q1, pne_q2, pne_q3, pne_q4, pne_q5, pne_q6, pne_doctor, pne_tester, pne_insign FROM pnelist "
        strSql &= " WHERE pne_ymd = '" & SqlValue(Ymd) & "' "

        strSql &= " AND pne_chart = '" & SqlValue(AdmissionRecord.Chart) & "' "
        strSql &= " AND pne_yuhyung = '" & SqlValue(Yuhyung) & "' "
        strSql &= " AND pne_ibymd = '" & SqlValue(AdmissionRecord.Ibymd) & "' "
        strSql &= " AND pne_startymd = '" & SqlValue(StartYmd) & "' "
        myDt = My_SELECT(myCon, strSql, WSREC.DBDir)
        If myDt.Rows.Count = 0 Then
            myDt = Nothing
            Return
        End If

        With myDt.Rows(0)
            PneR.Ymd = Trim(.Item("pne_ymd") & "")
            PneR.Chart = Trim(.Item("pne_chart") & "")
            PneR.Yuhyung = Trim(.Item("pne_yuhyung") & "")
            PneR.Suname = Trim(.Item("pne_suname") & "")
            PneR.Startymd = Trim(.Item("pne_startymd") & "")
            ' Each question column is converted with CInt, so a DBNull value raises an exception
            ' rather than being read as 0.
            PneR.Q1 = CInt(.Item("pne_q1"))
            PneR.Q2 = CInt(.Item("pne_q2"))
            PneR.Q3 = CInt(.Item("pne_q3"))
            PneR.Q4 = CInt(.Item("pne_q4"))
            PneR.Q5 = CInt(.Item("pne_q5"))
            PneR.Q6 = CInt(.Item("pne_q6"))
            ' A null doctor becomes "" before CInt, so this column must hold an integer string for
            ' the conversion to succeed.
            PneR.Doctor = CInt(Trim(.Item("pne_doctor") & ""))
            PneR.Tester = Trim(.Item("pne_tester") & "")
            ' A null signature maps to Nothing; otherwise the stored bytes are cast to Byte().
            PneR.signFile = CType(IIf(IsDBNull(.Item("pne_insign")), Nothing, .Item("pne_insign")), Byte())
            AdmissionRecord.bsCode = Trim(.Item("pne_byungsil") & "")
        End With
        myDt = Nothing

        ' 폼에 데이터 출력
        pneListFormDisplay(PneR)

        SpreadPrint(UsePrintDialog, 0)

    End Sub

    ''' <summary>
    ''' Follows the same pattern as Pne_Print, but reads questions Q1 and Q21–Q24 from seplist.
    ''' </summary>
    Friend Sub Sep_Print(Optional UsePrintDialog As Boolean = False)
        Dim myDt As DataTable = Nothing
        Dim strSql As String = ""
        Dim SepR As modLtcDRG.emrSepListRecord = Nothing

        strSql = " SELECT sep_ymd, sep_startymd, sep_chart, sep_yuhyung, sep_suname, sep_byungsil, sep_q1, sep_q21, sep_q22, sep_q23, sep_q24, sep_doctor, sep_tester, sep_insign FROM seplist "
        strSql &= " WHERE sep_ymd = '" & SqlValue(Ymd) & "' "

        strSql &= " AND sep_chart = '" & SqlValue(AdmissionRecord.Chart) & "' "
        strSql &= " AND sep_yuhyung = '" & SqlValue(Yuhyung) & "' "
        strSql &= " AND sep_ibymd = '" & SqlValue(AdmissionRecord.Ibymd) & "' "
        strSql &= " AND sep_startymd = '" & SqlValue(StartYmd) & "' "
        myDt = My_SELECT(myCon, strSql, WSREC.DBDir)
        If myDt.Rows.Count = 0 Then
            myDt = Nothing
            Return
        End If

        With myDt.Rows(0)
            SepR.Ymd = Trim(.Item("sep_ymd") & "")
            SepR.Chart = Trim(.Item("sep_chart") & "")
            SepR.Suname = Trim(.Item("sep_suname") & "")
            SepR.Yuhyung = Trim(.Item("sep_yuhyung") & "")
            SepR.Startymd = Trim(.Item("sep_startymd") & "")
            SepR.Q1 = CInt(.Item("sep_q1"))
            SepR.Q21 = CInt(.Item("sep_q21"))
            SepR.Q22 = CInt(.Item("sep_q22"))
            SepR.Q23 = CInt(.Item("sep_q23"))
            SepR.Q24 = CInt(.Item("sep_q24"))
            SepR.Doctor = CInt(Trim(.Item("sep_doctor") & ""))
            SepR.Tester = Trim(.Item("sep_tester") & "")
            SepR.signFile = CType(IIf(IsDBNull(.Item("sep_insign")), Nothing, .Item("sep_insign")), Byte())
            AdmissionRecord.bsCode = Trim(.Item("sep_byungsil") & "")
        End With
        myDt = Nothing

        ' 폼에 데이터 출력
        sepListFormDisplay(SepR)

        SpreadPrint(UsePrintDialog, 0)

    End Sub

    ''' <summary>
    ''' Nothing is treated as "", and the result is escaped for use inside single quotes. For
    ''' example, a'b becomes a\'b.
    ''' </summary>
    Private Shared Function SqlValue(ByVal value As String) As String
        Return MySqlHelper.EscapeString(If(value, ""))
    End Function

    Private Sub ldlListFormDisplay(ByVal ldlR As Structures.emrLtcDrgListRecord)


        With sprList.ActiveSheet

            ' Fixes the sheet at rows 0–172 before the three page routines write into it.
            .RowCount = 173
            .HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
            .VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)

            .PrintInfo.Margin.Left = 0
            .PrintInfo.Margin.Right = 0
            .PrintInfo.Margin.Top = 0
            .PrintInfo.Margin.Bottom = 0
            .PrintInfo.Orientation = FarPoint.Win.Spread.PrintOrientation.Portrait

            ' Puts a non-empty value in the bottom-right cell, row 172 and column 49.
            .Cells(172, 49).Value = " "

            ' The pages are filled in order, 1, 2 and then 3, all from the same record.
            ldlListFormDisplayPage1(ldlR)

            ldlListFormDisplayPage2(ldlR)

            ldlListFormDisplayPage3(ldlR)

        End With
    End Sub

End Class
End Namespace
