' Turns a DRG code and checklist database rows into plain values. GetPatientBunryu takes one
' character from a DRG code and looks it up in a code dictionary that ClsDRG builds for a start
' date. sepReadFromRs and pneReadFromRs each copy one DataRow into a record. They trim text
' columns, convert numeric columns, decrypt the Jumin column using the row's own encType, and
' decode signature byte columns to strings. The three functions share no state, and the readers
' need rows that contain every column they name.
Imports System.Text
Imports cspModCommon

Namespace dalnoRen
Partial Module modLtcDRG
    ''' <summary>
    ''' Returns the entry for the second character of drgCode, or Nothing when there is no such
    ''' character or no matching key. For example, "B1234" looks up "B".
    ''' </summary>
    Public Function GetPatientBunryu(startYmd As String, drgCode As String) As String
        Dim dictBunryu As Dictionary(Of String, String) = ClsDRG.GetDict_BunryuCode(startYmd)
        ' Mid is 1-based, so it takes the second character. Codes shorter than two characters give
        ' an empty string. In a VB string comparison Nothing equals "", so both of these cases
        ' reach the early return.
        Dim lothSymbol As String = Mid(drgCode, 2, 1)?.Trim()
        If lothSymbol = "" Then Return Nothing

        Dim out As String = Nothing
        ' The return value of TryGetValue is ignored because a missing key already leaves out as
        ' Nothing, and no exception is raised.
        dictBunryu.TryGetValue(lothSymbol, out)
        Return out
    End Function

    ''' <summary>
    ''' Appending "" to each text column turns DBNull into an empty string before Trim. The CDbl and
    ''' CInt columns have no such guard, so a null in any of them throws an InvalidCastException. A
    ''' column name absent from the row makes the indexer throw.
    ''' </summary>
    Public Function sepReadFromRs(ByVal dR As DataRow) As emrSepListRecord
        Dim nRec As New emrSepListRecord
        nRec.Auto = CDbl(dR("sep_auto"))
        nRec.Ymd = Trim(dR("sep_ymd") & "")
        nRec.Chart = Trim(dR("sep_chart") & "")
        nRec.Yuhyung = Trim(dR("sep_yuhyung") & "")
        nRec.Ibymd = Trim(dR("sep_ibymd") & "")
        nRec.Startymd = Trim(dR("sep_startymd") & "")
        nRec.Suname = Trim(dR("sep_suname") & "")
        nRec.Sex = Trim(dR("sep_sex") & "")
        nRec.Nai = Trim(dR("sep_nai") & "")
        nRec.encType = Trim(dR("sep_enctype") & "")
        ' encType is assigned on the line above because DecryptValue needs it to decrypt this
        ' value.
        nRec.Jumin = DecryptValue(Trim(dR("sepjumin") & ""), nRec.encType)
        nRec.Byungsil = Trim(dR("sep_byungsil") & "")
        nRec.Q1 = CInt(dR("sep_q1"))
        nRec.Q21 = CInt(dR("sep_q21"))
        nRec.Q22 = CInt(dR("sep_q22"))
        nRec.Q23 = CInt(dR("sep_q23"))
        nRec.Q24 = CInt(dR("sep_q24"))
        nRec.Doctor = CInt(dR("sep_doctor"))
        nRec.Tester = Trim(dR("sep_tester") & "")
        nRec.Etc1 = Trim(dR("sep_etc1") & "")
        nRec.Etc2 = Trim(dR("sep_etc2") & "")
        nRec.Etc3 = Trim(dR("sep_etc3") & "")
        nRec.Etc4 = Trim(dR("sep_etc4") & "")
        nRec.Etc5 = Trim(dR("sep_etc5") & "")
        nRec.DC = Trim(dR("sep_dc") & "")
        nRec.inDate = Trim(dR("sep_indate") & "")
        nRec.upDate = Trim(dR("sep_update") & "")
        nRec.dcDate = Trim(dR("sep_dcdate") & "")
        nRec.inUser = Trim(dR("sep_inuser") & "")
        nRec.upUser = Trim(dR("sep_upuser") & "")
        nRec.dcUser = Trim(dR("sep_dcuser") & "")
        ' A null signature column leaves the field at its default. Otherwise the bytes are decoded
        ' with Encoding.Default, so the text depends on the platform's default encoding.
        If Not dR.IsNull("sep_insign") Then nRec.inSign = System.Text.Encoding.Default.GetString(CType(dR("sep_insign"), Byte()))
        If Not dR.IsNull("sep_upsign") Then nRec.upSign = System.Text.Encoding.Default.GetString(CType(dR("sep_upsign"), Byte()))
        If Not dR.IsNull("sep_dcsign") Then nRec.dcSign = System.Text.Encoding.Default.GetString(CType(dR("sep_dcsign"), Byte()))
        nRec.inCert = Trim(dR("sep_incert") & "")
        nRec.upCert = Trim(dR("sep_upcert") & "")
        nRec.dcCert = Trim(dR("sep_dccert") & "")
        nRec.Etc6 = Trim(dR("sep_etc6") & "")
        nRec.Etc7 = Trim(dR("sep_etc7") & "")
        nRec.Etc8 = Trim(dR("sep_etc8") & "")
        nRec.Etc9 = Trim(dR("sep_etc9") & "")
        nRec.Etc10 = Trim(dR("sep_etc10") & "")
        Return nRec
    End Function
    ''' <summary>
    ''' Follows the same pattern as sepReadFromRs, with questions Q1 to Q6 in place of Q1 and Q21 to
    ''' Q24. After decoding, it also drops any signature string longer than 20 characters.
    ''' </summary>
    Public Function pneReadFromRs(ByVal dR As DataRow) As emrPneListRecord
        Dim nRec As New emrPneListRecord
        nRec.Auto = CDbl(dR("pne_auto"))
        nRec.Ymd = Trim(dR("pne_ymd") & "")
        nRec.Chart = Trim(dR("pne_chart") & "")
        nRec.Yuhyung = Trim(dR("pne_yuhyung") & "")
        nRec.Ibymd = Trim(dR("pne_ibymd") & "")
        nRec.Startymd = Trim(dR("pne_startymd") & "")
        nRec.Suname = Trim(dR("pne_suname") & "")
        nRec.Sex = Trim(dR("pne_sex") & "")
        nRec.Nai = Trim(dR("pne_nai") & "")
        nRec.encType = Trim(dR("pne_enctype") & "")
        nRec.Jumin = DecryptValue(Trim(dR("pnejumin") & ""), nRec.encType)
        nRec.Byungsil = Trim(dR("pne_byungsil") & "")
        nRec.Q1 = CInt(dR("pne_q1"))
        nRec.Q2 = CInt(dR("pne_q2"))
        nRec.Q3 = CInt(dR("pne_q3"))
        nRec.Q4 = CInt(dR("pne_q4"))
        nRec.Q5 = CInt(dR("pne_q5"))
        nRec.Q6 = CInt(dR("pne_q6"))
        nRec.Doctor = CInt(dR("pne_doctor"))
        nRec.Tester = Trim(dR("pne_tester") & "")
        nRec.Etc1 = Trim(dR("pne_etc1") & "")
        nRec.Etc2 = Trim(dR("pne_etc2") & "")
        nRec.Etc3 = Trim(dR("pne_etc3") & "")
        nRec.Etc4 = Trim(dR("pne_etc4") & "")
        nRec.Etc5 = Trim(dR("pne_etc5") & "")
        nRec.DC = Trim(dR("pne_dc") & "")
        nRec.inDate = Trim(dR("pne_indate") & "")
        nRec.upDate = Trim(dR("pne_update") & "")
        nRec.dcDate = Trim(dR("pne_dcdate") & "")
        nRec.inUser = Trim(dR("pne_inuser") & "")
        nRec.upUser = Trim(dR("pne_upuser") & "")
        nRec.dcUser = Trim(dR("pne_dcuser") & "")
        If Not dR.IsNull("pne_insign") Then nRec.inSign = System.Text.Encoding.Default.GetString(CType(dR("pne_insign"), Byte()))
        ' The length is counted in decoded characters, not bytes. A 25-character result becomes
        ' Nothing, while one of exactly 20 characters is kept.
        If nRec.inSign IsNot Nothing AndAlso nRec.inSign.Length > 20 Then nRec.inSign = Nothing

        If Not dR.IsNull("pne_upsign") Then nRec.upSign = System.Text.Encoding.Default.GetString(CType(dR("pne_upsign"), Byte()))
        If nRec.upSign IsNot Nothing AndAlso nRec.upSign.Length > 20 Then nRec.upSign = Nothing

        If Not dR.IsNull("pne_dcsign") Then nRec.dcSign = System.Text.Encoding.Default.GetString(CType(dR("pne_dcsign"), Byte()))
        ' The same 20-character limit applies to each of the three signatures on its own, so
        ' dropping one leaves the others unchanged.
        If nRec.dcSign IsNot Nothing AndAlso nRec.dcSign.Length > 20 Then nRec.dcSign = Nothing

        nRec.inCert = Trim(dR("pne_incert") & "")
        nRec.upCert = Trim(dR("pne_upcert") & "")
        nRec.dcCert = Trim(dR("pne_dccert") & "")
        nRec.Etc6 = Trim(dR("pne_etc6") & "")
        nRec.Etc7 = Trim(dR("pne_etc7") & "")
        nRec.Etc8 = Trim(dR("pne_etc8") & "")
        nRec.Etc9 = Trim(dR("pne_etc9") & "")
        nRec.Etc10 = Trim(dR("pne_etc10") & "")
        Return nRec
    End Function

End Module
End Namespace
