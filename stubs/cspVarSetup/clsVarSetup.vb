' Stand-in for cspVarSetup.dll (alias pelnodexVarSetup): the records the launcher hands over —
' workstation setup (SuRec), per-business-unit setup (KwaSuRec), the login user and the certificate.
Namespace cspVarSetup
    Public Class clsVarSetup
        Public Structure SuRec
            Public DBDir, JinryoDir As String
            Public Setup4, Setup30, Setup32, Setup42, Setup75, Setup84, Setup113, Setup123, Setup124, Setup127,
                   Setup153, Setup237, Setup240, Setup244, Setup247 As String
            Public LtcEMRLoginSign, listAscending As Boolean
        End Structure

        Public Structure KwaSuRec
            Public Yoyangno, SYoyangNo, kSetup11 As String
        End Structure

        Public Structure userRecord
            Public ID, Name, Bu, Jinchal, Part, certPass As String
            Public plogAuto As Long
            Public certIndex As Integer
            Public certSave, certYes As Boolean
        End Structure

        Public Structure certRecord
            Public certID, certDN, certNumber As String
        End Structure
    End Class
End Namespace
