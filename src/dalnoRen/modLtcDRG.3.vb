Imports System.Text
Imports cspModCommon

Namespace dalnoRen
Partial Module modLtcDRG
    ''' <summary>
    ''' Returns the category for the second character of drgCode, looked up in the table that
    ''' applies from startYmd; returns Nothing when that character is blank or has no entry.
    ''' </summary>
    Public Function GetPatientBunryu(startYmd As String, drgCode As String) As String
        ' The table is chosen by start date, so the same code can map to a different category
        ' depending on startYmd.
        Dim dictBunryu As Dictionary(Of String, String) = ClsDRG.GetDict_BunryuCode(startYmd)
        ' Mid yields "" when drgCode is shorter than two characters, and Trim turns a space into
        ' "". A one-character code such as "A" therefore returns Nothing.
        Dim lothSymbol As String = Mid(drgCode, 2, 1)?.Trim()
        ' In VB a Nothing string also equals "", so a missing symbol returns Nothing here.
        If lothSymbol = "" Then Return Nothing

        Dim out As String = Nothing
        ' If the key is missing, TryGetValue leaves out as Nothing, and that becomes the result.
        dictBunryu.TryGetValue(lothSymbol, out)
        Return out
    End Function

    ''' <summary>
    ''' Typed copy of one sep_ row as built by sepReadFromRs; each field holds the value of the
    ''' matching sep_ column.
    ''' </summary>
    Structure emrSepListRecord
        ''' <summary>일련번호</summary>
        Public Auto As Double
        ''' <summary>기록일자</summary>
        Public Ymd As String
        ''' <summary>등록번호</summary>
        Public Chart As String
        ''' <summary>유형구분</summary>
        Public Yuhyung As String
        ''' <summary>입원일자</summary>
        Public Ibymd As String
        ''' <summary>퇴원시작일</summary>
        Public Startymd As String
        Public Suname As String
        ''' <summary>성별</summary>
        Public Sex As String
        ''' <summary>나이</summary>
        Public Nai As String
        ''' <summary>주민번호 암호화타입</summary>
        Public encType As String
        ''' <summary>주민번호</summary>
        Public Jumin As String
        ''' <summary>병실</summary>
        Public Byungsil As String
        ''' <summary>전실 필요 여부</summary>
        Public Q1 As Integer
        ''' <summary>지속적인 경관 혹은 경정맥 영양</summary>
        Public Q21 As Integer
        ''' <summary>지속적인 배액 유치</summary>
        Public Q22 As Integer
        ''' <summary>지속적인 산소요법</summary>
        Public Q23 As Integer
        Public Q24 As Integer
        ''' <summary>진료방문횟수</summary>
        Public Doctor As Integer
        ''' <summary>입력자</summary>
        Public Tester As String
        Public Etc1 As String
        Public Etc2 As String
        Public Etc3 As String
        Public Etc4 As String
        ''' <summary>기타메모</summary>
        Public Etc5 As String
        ''' <summary>삭제</summary>
        Public DC As String
        ''' <summary>입력날짜</summary>
        Public inDate As String
        ''' <summary>수정날짜</summary>
        Public upDate As String
        ''' <summary>삭제날짜</summary>
        Public dcDate As String
        ''' <summary>입력자</summary>
        Public inUser As String
        ''' <summary>수정자</summary>
        Public upUser As String
        ''' <summary>삭제자</summary>
        Public dcUser As String
        ''' <summary>입력서명</summary>
        Public inSign As String
        ''' <summary>수정서명</summary>
        Public upSign As String
        ''' <summary>취소서명</summary>
        Public dcSign As String
        ''' <summary>입력인증번호</summary>
        Public inCert As String
        ''' <summary>수정인증번호</summary>
        Public upCert As String
        ''' <summary>취소인증번호</summary>
        Public dcCert As String
        Public Etc6 As String
        Public Etc7 As String
        Public Etc8 As String
        Public Etc9 As String
        Public Etc10 As String
    End Structure
    ''' <summary>
    ''' Typed copy of one pne_ row as built by pneReadFromRs; each field holds the value of the
    ''' matching pne_ column.
    ''' </summary>
    Structure emrPneListRecord
        ''' <summary>일련번호</summary>
        Public Auto As Double
        ''' <summary>기록일자</summary>
        Public Ymd As String
        ''' <summary>등록번호</summary>
        Public Chart As String
        ''' <summary>유형구분</summary>
        Public Yuhyung As String
        ''' <summary>입원일자</summary>
        Public Ibymd As String
        ''' <summary>퇴원시작일</summary>
        Public Startymd As String
        Public Suname As String
        ''' <summary>성별</summary>
        Public Sex As String
        ''' <summary>나이</summary>
        Public Nai As String
        ''' <summary>주민번호 암호화타입</summary>
        Public encType As String
        ''' <summary>주민번호</summary>
        Public Jumin As String
        ''' <summary>병실</summary>
        Public Byungsil As String
        ''' <summary>6개월 이내 폐렴 발생 병력 여부</summary>
        Public Q1 As Integer
        ''' <summary>경관 혹은 경정맥 영양 사용 여부</summary>
        Public Q2 As Integer
        ''' <summary>기관절개관 혹은 기관튜브 삽입 사용 여부</summary>
        Public Q3 As Integer
        ''' <summary>동일 흡인균 검출된 객담배양 검사 2회 연속 시행 여부</summary>
        Public Q4 As Integer
        ''' <summary>동일 검사 실시한 혈액배양 검사결과 양성 여부</summary>
        Public Q5 As Integer
        ''' <summary>흉부 방사선 검사 결과 폐렴 확인 여부</summary>
        Public Q6 As Integer
        ''' <summary>진료방문횟수</summary>
        Public Doctor As Integer
        ''' <summary>입력자</summary>
        Public Tester As String
        ''' <summary>영양아래 6개월 이후 재확인</summary>
        Public Etc1 As String
        ''' <summary>객담 6개월 이후 재확인</summary>
        Public Etc2 As String
        ''' <summary>혈액 6개월 이후 재확인</summary>
        Public Etc3 As String
        ''' <summary>튜브 6개월 이후 재확인</summary>
        Public Etc4 As String
        ''' <summary>기타메모 6개월 이후 재확인</summary>
        Public Etc5 As String
        ''' <summary>삭제</summary>
        Public DC As String
        ''' <summary>입력날짜</summary>
        Public inDate As String
        ''' <summary>수정날짜</summary>
        Public upDate As String
        ''' <summary>삭제날짜</summary>
        Public dcDate As String
        ''' <summary>입력자</summary>
        Public inUser As String
        ''' <summary>수정자</summary>
        Public upUser As String
        ''' <summary>삭제자</summary>
        Public dcUser As String
        ''' <summary>입력서명</summary>
        Public inSign As String
        ''' <summary>수정서명</summary>
        Public upSign As String
        ''' <summary>취소서명</summary>
        Public dcSign As String
        ''' <summary>입력인증번호</summary>
        Public inCert As String
        ''' <summary>수정인증번호</summary>
        Public upCert As String
        ''' <summary>취소인증번호</summary>
        Public dcCert As String
        Public Etc6 As String
        Public Etc7 As String
        Public Etc8 As String
        Public Etc9 As String
        Public Etc10 As String
    End Structure
    ''' <summary>
    ''' The text columns are appended to "" before Trim, so DBNull becomes "". The auto, q and
    ''' doctor columns go through CDbl and CInt, which throw on DBNull, so those columns must hold
    ''' values.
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
        ' encType must be read first, because it selects how the stored value is decrypted.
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
        ' Signature columns are byte arrays decoded with the machine's default ANSI code page, so
        ' the text depends on that system setting. A null column leaves the field Nothing rather
        ' than "".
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
    ''' Same reading rules as sepReadFromRs for the pne_ columns. Signatures are also limited to 20
    ''' characters here.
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
        ' Depends on encType being set on the line above.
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
        ' A decoded signature longer than 20 characters is dropped to Nothing. The limit counts
        ' decoded characters, not bytes. The sep reader keeps signatures of any length.
        If nRec.inSign IsNot Nothing AndAlso nRec.inSign.Length > 20 Then nRec.inSign = Nothing

        If Not dR.IsNull("pne_upsign") Then nRec.upSign = System.Text.Encoding.Default.GetString(CType(dR("pne_upsign"), Byte()))
        If nRec.upSign IsNot Nothing AndAlso nRec.upSign.Length > 20 Then nRec.upSign = Nothing

        If Not dR.IsNull("pne_dcsign") Then nRec.dcSign = System.Text.Encoding.Default.GetString(CType(dR("pne_dcsign"), Byte()))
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
