' Holds one report row as a flat value type of public fields, with no methods or validation. Dates
' and codes are kept as strings, most dr-numbered items as integers, and a signature image sits
' beside its file-name strings. Because it is a Structure, assigning or passing it copies every
' field. A new instance starts with every String and the Image as Nothing and every number as
' zero.
Namespace dalnoRen
    Public Structure DRGReportRecord
        ''' <summary>
        ''' Auto is the only Double field, so an instance that was never filled reads it as 0.
        ''' </summary>
        Public Auto As Double
        Public Ymd As String
        Public Saup As String
        Public Chart As String
        Public Yuhyung As String
        Public Fibymd As String
        Public Ibymd As String
        Public Teymd As String
        Public Startymd As String
        Public Yoyangkiho As String
        Public Suname As String
        Public Sex As String
        Public Nai As String
        Public Jumin As String
        Public Byungsil As String
        Public Opymd As String
        Public opTime As String
        Public skCode As String
        Public skCode1 As String
        Public skCode2 As String
        Public skCode3 As String
        ''' <summary>
        ''' The Integer dr fields default to 0, so an item that was never set looks the same as one
        ''' stored as zero.
        ''' </summary>
        Public dr1_1 As Integer
        Public dr1_1_1 As Integer
        Public dr2_1_1 As Integer
        Public dr2_1_2 As Integer
        Public dr2_1_3 As Integer
        Public dr2_1_4 As Integer
        ''' <summary>
        ''' This field is a String among the Integer dr fields, so it defaults to Nothing rather
        ''' than 0.
        ''' </summary>
        Public dr2_1_4_1 As String
        Public dr2_1_4_2 As Integer
        Public dr2_2 As Integer
        Public dr2_3 As Integer
        Public dr2_3_1 As Integer
        Public dr2_3_2 As Integer
        Public dr2_4 As Integer
        Public dr3_1 As Integer
        Public dr3_1_1 As Integer
        Public dr3_2_1 As Integer
        Public dr3_2_2 As Integer
        Public dr3_2_3 As Integer
        Public dr3_2_4 As Integer
        Public dr3_2_5 As Integer
        Public dr3_2_6 As Integer
        Public Nurse As String
        Public drgCode As String
        Public drgName As String
        Public addCode1 As String
        Public addCode2 As String
        Public addCode3 As String
        Public addCode4 As String
        Public addCode5 As String
        Public Weight As String
        Public Respiration As String
        Public DC As String
        Public inDate As String
        Public upDate As String
        Public dcDate As String
        Public inUser As String
        Public upUser As String
        Public dcUser As String
        Public inSign As String
        Public upSign As String
        Public dcSign As String
        Public inCert As String
        Public upCert As String
        Public dcCert As String
        Public MT036 As String
        Public drgGasan1 As String
        Public drgGasan2 As String
        Public drgGasan3 As String
        Public notGonghyu As String
        Public notSimya As String
        Public Etc1 As String
        Public Etc2 As String
        Public Etc3 As String
        Public Etc4 As String
        Public Etc5 As String
        Public exceptIndex As String
        Public Etc6 As String
        Public Etc7 As String
        Public Etc8 As String
        Public Etc9 As String
        Public Etc10 As String
        Public signFile As String
        Public osignFile As String
        ''' <summary>
        ''' The Image is a reference held inside a value type, so copies of the structure share one
        ''' Image object, and disposing it through one copy affects every copy.
        ''' </summary>
        Public oSignImg As Image
        Public Jinchal As String
        Public R_Turbid As String
        Public R_Reason As String
        Public L_Turbid As String
        Public L_Reason As String
        Public Life_Effect As String
        Public Effect_Reason As String
    End Structure
End Namespace
