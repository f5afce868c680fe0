Option Explicit On

Imports ComPublic
Imports FarPoint.Win.Spread
Imports GrapeCity.Win.PluginInputMan
Imports System.Runtime.CompilerServices
Imports cspModCommon
Imports cspControls
Imports MySql.Data.MySqlClient

Namespace dalnoRen
''' <summary>
''' Holds no members of its own; it only groups the two structures below, which callers reach by
''' qualified name such as Structures.ADRGKey inside the dalnoRen namespace.
''' </summary>
Public Class Structures
#Region "0.전산업무지원실 커뮤니티 ART_4544(LTC포괄평가 서비스 개선 3차)_LTC포괄평가_코드변경_20210527(모듈)_dalnoRen.zip"
    ''' <summary>
    ''' One assessment record. Its array fields stay Nothing until init is called, so index access
    ''' or GetAdlSum before init throws.
    ''' </summary>
    Public Structure emrLtcDrgListRecord
        ''' <summary>
        ''' As structure fields, the numeric members start at 0 and the String members start as
        ''' Nothing rather than "", so a new record has no blank text until each field is assigned.
        ''' </summary>
        Dim Auto As Double
        Dim Version As String
        Dim Saup As String
        Dim YoyangKiho As String
        Dim Chart As String
        Dim Yuhyung As String
        Dim Fibymd As String
        Dim Ibymd As String
        Dim Startymd As String
        Dim Jinchal As String
        Dim Index As String
        Dim Change As String
        Dim Beginymd As String
        Dim Ymd As String
        Dim Suname As String
        Dim Sex As String
        Dim Nai As String
        Dim Jumin As String
        Dim Byungsil As String
        Dim SagoYmd As String
        Dim Gubun As String
        Dim Stay As String
        Dim EducationLevelCode As String

        Friend ReadOnly Property Is의료최고도() As Boolean
            Get
                ' Left returns "" for a Nothing or short Etc4, so an unset Etc4 gives False here
                ' and in Is선택입원군.
                Is의료최고도 = Left(Etc4, 2) = "A1"
            End Get
        End Property

        Friend ReadOnly Property Is선택입원군() As Boolean
            Get
                ' Only the first two characters are compared, so "A7" followed by anything still
                ' counts, and one Etc4 value can never make both this and Is의료최고도 True.
                Is선택입원군 = Left(Etc4, 2) = "A7"
            End Get
        End Property

        ' BOD_1: 혈압기록
        Dim BPHigh As Integer       ' 혈압(mmHg), 고혈압
        Dim BPLow As Integer        ' 혈압(mmHg), 저혈압
        ''' <summary>
        ''' Copying the record to another variable copies only the references of its array fields,
        ''' so both copies share the same elements until one of them calls init. After init this
        ''' array holds five elements, indexed 0 to 4.
        ''' </summary>
        Dim HealthHabitFlags() As Integer
        Dim LtcGradeApplicationCode As Integer
        Dim LtcGradeCode As Integer
        ''' <summary>
        ''' After init this holds nine elements, indexed 0 to 8.
        ''' </summary>
        Dim LtcServiceFlags() As Integer
        Dim LtcServiceIntentCode As Integer
        ''' <summary>
        ''' After init this holds eight elements, indexed 0 to 7.
        ''' </summary>
        Dim SocialScreeningFlags() As Integer
        Dim ComaCode As Integer
        Dim DeliriumCode As String
        Dim ShortTermMemoryCode As String
        Dim DecisionMakingCode As String
        Dim MakeUnderstoodCode As String
        Dim VerbalExpressionCode As String
        ''' <summary>
        ''' Unlike most arrays here this one holds Strings, so after init its fifteen elements are
        ''' Nothing rather than 0.
        ''' </summary>
        Dim BehaviorSymptomFrequencies() As String
        Dim KmmseTestedCode As String
        ''' <summary>
        ''' KmmseTestedCode is a String, while CdrTestedCode and GdsTestedCode are Integers, so an
        ''' unset tested code reads as Nothing for KMMSE but as 0 for the other two.
        ''' </summary>
        Dim KmmseScore As Integer
        Dim KmmseTestDate As String
        Dim CdrTestedCode As Integer
        Dim CdrScore As Single
        Dim CdrTestDate As String
        Dim GdsTestedCode As Integer
        Dim GdsScore As Integer
        Dim GdsTestDate As String
        Dim ActivityScores() As Integer        ' ADL
        Dim ActivityCode As Integer
        Dim AdlImprovableCode As Integer
        Dim AdlSlowButAbleCode As Integer
        Dim AdlAmPmVariesCode As Integer
        Dim BowelContinenceCode As Integer
        Dim BladderContinenceCode As Integer
        Dim ContinenceAidFlags() As Integer
        Dim CatheterInsertDate As String
        ''' <summary>
        ''' init gives this and CatheterRemoveDates eleven String elements each, all starting as
        ''' Nothing; CatheterInsertDate above is a separate single value that init does not touch.
        ''' </summary>
        Dim CatheterInsertDates() As String
        Dim CatheterRemoveDates() As String
        Dim CatheterOtherDays As Integer
        Dim VoidingDiaryCode090 As Integer
        Dim VoidingDiaryCode As Integer
        Dim VoidingDiaryDays As Integer
        ''' <summary>
        ''' After init this holds 29 elements, indexed 0 to 28.
        ''' </summary>
        Dim DiseaseFlags() As Integer
        Dim GlucoseTestCode As String
        Dim FastingGlucose As Integer
        Dim PostprandialGlucose As Integer
        Dim HbA1cTestCode As String
        ''' <summary>
        ''' Single, so fractional readings are kept, while FastingGlucose and PostprandialGlucose
        ''' are Integers.
        ''' </summary>
        Dim HbA1cValue As Single
        Dim HbA1cTestDate As String
        Dim NutritionDisorderFlags() As Integer
        Dim HealthProblemFlags() As Integer
        Dim BodyTemperature As Single
        Dim FeverWorkupCode As Integer
        Dim FeverDays As Integer
        ''' <summary>
        ''' After init this holds four elements. None of the pain properties below read it; Gangdo
        ''' works only from VasCode, NrsCode and FpsCode.
        ''' </summary>
        Dim PainScores() As Integer
        Dim PainFrequencyCode As Integer
        Dim G2_b As Integer
        ''' <summary>
        ''' Exposed as VasScore, with NrsCode and FpsCode exposed as NrsScore and Fps; these three
        ''' properties are the only inputs Gangdo reads.
        ''' </summary>
        Dim VasCode As Integer ' Pain Scale: VAS
        Dim NrsCode As Integer ' Pain Scale: NRS
        Dim FpsCode As Integer ' Pain Scale: Wong-Baker FPS
        Dim PainReliefCode As Integer
        Dim PainTreatmentCode As Integer
        Dim CancerPainTreatmentCode As Integer
        Dim FallPast30DaysCode As Integer
        Dim Fall31To180DaysCode As Integer
        Dim TerminalIllnessCode As Integer
        Dim SwallowingDifficultyCode As Integer
        Dim WeightMeasuredCode As Integer
        Dim BodyWeight As Single
        Dim WeightMeasureDate As String
        Dim WeightLossCode As Integer
        Dim HeightMeasuredCode As Integer
        Dim BodyHeight As Single
        Dim HeightMeasureDate As String
        Dim ParenteralNutritionCode As Integer
        Dim TubeFeedingCode As Integer
        Dim TubeFeedingDoneCode As Integer
        Dim TubeFeedingDays As Integer
        Dim CalorieIntakeCode As String
        Dim FluidIntakeCode As String
        ''' <summary>
        ''' init gives this and VascularUlcerCounts five elements each, indexed 0 to 4.
        ''' </summary>
        Dim PressureUlcerCounts() As Integer
        Dim VascularUlcerCounts() As Integer
        Dim NewPressureUlcerCode As Integer
        Dim NewPressureUlcerDate As String
        Dim PressureUlcerHistoryCode As Integer
        Dim OtherSkinProblemFlags() As Integer
        Dim OpenLesionFootCode As Integer
        Dim OpenLesionNonFootCode As Integer
        Dim SkinTreatmentFlags() As Integer
        Dim UlcerDressingFootCode As Integer
        Dim UlcerDressingNonFootCode As Integer
        Dim OtherDressingFootCode As Integer
        Dim OtherDressingNonFootCode As Integer
        Dim InjectionFrequencyCode As Integer
        Dim BpsdMedicationCode As Integer
        Dim DementiaMedicationCode As Integer
        Dim MedicationCountCode As Integer
        ''' <summary>
        ''' After init this holds thirteen elements, indexed 0 to 12.
        ''' </summary>
        Dim SpecialTreatmentFlags() As Integer
        Dim IvMedicationDays As Integer
        Dim OxygenSaturation As Single
        Dim OxygenDays As Integer
        Dim VentilatorPersonalCode As Integer
        Dim VentilatorHospitalCode As Integer
        Dim VentilatorPersonalCode090 As Integer
        Dim VentilatorHospitalCode090 As Integer
        Dim RehabTherapyDays As Integer

        ''' <summary>
        ''' GetAdlSum computes a sum from ActivityScores but never writes it here, so this field
        ''' holds only what is assigned to it directly.
        ''' </summary>
        Dim ADL As Integer
        Dim Doctor As String
        Dim doctorName As String
        Dim Tester As String
        Dim ysCode As String
        Dim inUser As String
        Dim inDate As String
        Dim upUser As String
        Dim upDate As String
        Dim docDate As String
        Dim nurDate As String
        Dim Etc1 As String
        Dim Etc2 As String
        Dim Etc3 As String
        ''' <summary>
        ''' Only its first two characters matter to Is의료최고도 and Is선택입원군.
        ''' </summary>
        Dim Etc4 As String
        Dim Etc5 As String
        Dim Etc6 As String
        Dim Etc7 As String
        Dim Etc8 As String
        Dim Etc9 As String
        Dim Etc10 As String
        Dim DC As String
        Dim dcDate As String
        Dim dcUser As String
        Dim docUser As String
        Dim nurUser As String

        Dim inSign As String
        Dim upSign As String
        Dim dcSign As String
        Dim docSign As String
        Dim nurSign As String
        Dim inCert As String
        Dim upCert As String
        Dim dcCert As String
        Dim docCert As String
        Dim nurCert As String
        Dim Etc11 As String
        Dim Etc12 As String
        Dim Etc13 As String
        Dim Etc14 As String
        Dim Etc15 As String
        Dim osignFile As String

        ''' <summary>
        ''' Reference-type fields: a default record holds Nothing in all three, and copies of the
        ''' record point to the same Image objects.
        ''' </summary>
        Dim img_inSign As Image
        Dim img_docSign As Image
        Dim img_nurSign As Image

        Dim End_ As String
        Dim lineText As String
        Dim Etc16 As String
        Dim Etc17 As String
        Dim Etc18 As String
        Dim Etc19 As String
        Dim Etc20 As String
        Dim PneumoniaQ1 As Integer
        Dim PneQ2 As Integer
        Dim PneQ3 As Integer
        Dim PneQ4 As Integer
        Dim PneQ5 As Integer
        Dim PneQ6 As Integer
        Dim SepQ1 As Integer
        Dim SepQ21 As Integer
        Dim SepQ22 As Integer
        Dim SepQ23 As Integer
        Dim SepQ24 As Integer
        Dim HemQ1 As Integer
        Dim HemQ2 As Integer
        Dim HemQ3 As Integer
        Dim Pymd12 As String
        Dim Pymd6 As String
        Dim Pymd3 As String
        Dim pBunryu As String

        ''' <summary>
        ''' Independent of the prevMonthStart field in ADRGKey; nothing in these structures copies
        ''' one into the other.
        ''' </summary>
        Dim prevMonthStart As String

        ''' <summary>
        ''' PainFrequencyCode is returned unchanged. BindoText only gives text for 0, 1 and 2.
        ''' </summary>
        Friend ReadOnly Property Bindo() As Integer
            Get
                Return PainFrequencyCode
            End Get
        End Property

        ''' <summary>
        ''' A plain pass-through; Gangdo reads VasCode only through this property.
        ''' </summary>
        Friend ReadOnly Property VasScore() As Integer
            Get
                Return VasCode
            End Get
        End Property

        Friend ReadOnly Property NrsScore() As Integer
            Get
                Return NrsCode
            End Get
        End Property

        Friend ReadOnly Property Fps() As Integer
            Get
                Return FpsCode
            End Get
        End Property

        ''' <summary>
        ''' Scales are tried in order VAS, NRS, FPS. The first positive score decides, so a positive
        ''' VAS hides any NRS or FPS value. When all three are zero or negative, or the chosen score
        ''' is outside its range (for example VAS 11), the grade stays 1.
        ''' </summary>
        Friend ReadOnly Property Gangdo() As Integer
            Get
                Gangdo = 1
                ' Inside this branch VasScore is at least 1, so Case 0 To 3 in effect matches 1 to
                ' 3. For example, VAS 2 gives grade 1, VAS 5 gives 2 and VAS 9 gives 3.
                If VasScore > 0 Then
                    Select Case VasScore
                        Case 0 To 3
                            Gangdo = 1
                        Case 4 To 6
                            Gangdo = 2
                        Case 7 To 10
                            Gangdo = 3
                    End Select
                ElseIf NrsScore > 0 Then
                    ' Example: VAS 0 and NRS 5 gives grade 2. VAS 0 and NRS 8 gives grade 3.
                    Select Case NrsScore
                        Case 0 To 3
                            Gangdo = 1
                        Case 4 To 6
                            Gangdo = 2
                        Case 7 To 10
                            Gangdo = 3
                    End Select
                ElseIf Fps > 0 Then
                    ' FPS uses a 0 to 5 range. FPS 3 gives grade 2, and FPS 4 or 5 gives grade 3.
                    Select Case Fps
                        ' Fps is at least 1 here, so this case matches only 1 and 2.
                        Case 0 To 2
                            Gangdo = 1
                        Case 3
                            Gangdo = 2
                        Case 4 To 5
                            Gangdo = 3
                    End Select
                End If
            End Get
        End Property

        ''' <summary>
        ''' Gangdo only yields 1, 2 or 3, so one of these three texts is always returned.
        ''' </summary>
        Friend ReadOnly Property GangdoText() As String
            Get
                ' Gangdo is recomputed on every read, so this text always matches the current
                ' VasCode, NrsCode and FpsCode.
                Select Case Gangdo
                    Case 1
                        Return "경미한 통증 또는 통증 없음"
                    Case 2
                        Return "중등도의 통증"
                    Case 3
                        Return "격렬하거나 참을 수 없는 통증"
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Values outside 0 to 2 return Nothing, so callers must allow for a missing text.
        ''' </summary>
        Friend ReadOnly Property BindoText() As String
            Get
                ' Bindo just returns PainFrequencyCode, so this text changes as soon as that field
                ' does.
                Select Case Bindo
                    Case 0
                        Return "통증 없음"
                    Case 1
                        Return "통증은 있으나 매일은 아님"
                    Case 2
                        Return "매일 통증이 있음"
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property


        ''' <summary>
        ''' ReDim(n) makes n + 1 elements, indexed 0 to n, and discards any values already held.
        ''' Calling init again clears every score array.
        ''' </summary>
        Friend Sub init()
            ' These sizes fix the valid indexes. Writing past an upper bound, for example
            ' HealthHabitFlags(5), throws IndexOutOfRangeException.
            ReDim HealthHabitFlags(4)
            ReDim LtcServiceFlags(8)
            ReDim SocialScreeningFlags(7)
            ReDim BehaviorSymptomFrequencies(14)
            ' Eleven elements, 0 to 10. GetAdlSum reads only indexes 1 to 10, so index 0 is never
            ' summed.
            ReDim ActivityScores(10)
            ReDim ContinenceAidFlags(8)
            ReDim CatheterInsertDates(10)
            ReDim CatheterRemoveDates(10)
            ReDim DiseaseFlags(28)
            ReDim NutritionDisorderFlags(8)
            ReDim HealthProblemFlags(7)
            ReDim PainScores(3)
            ReDim PressureUlcerCounts(4)
            ReDim VascularUlcerCounts(4)
            ReDim OtherSkinProblemFlags(5)
            ReDim SkinTreatmentFlags(8)
            ReDim SpecialTreatmentFlags(12)
        End Sub

        ''' <summary>
        ''' Example with items 1 to 10 being 2, 2, 2, 2, 2, 8, 8, 0, 0, 9: the five 2s give 15, the
        ''' two 8s give 10, the two 0s give 2 and the 9 gives 9, for a total of 36.
        ''' </summary>
        Friend Function GetAdlSum() As Integer
            ' Mapping: values below 8 go up by one (0 becomes 1, 7 becomes 8), 8 becomes 5, and
            ' values above 8 pass through unchanged (9 stays 9).
            Dim Func_ADL = Function(value As Integer) As Integer
                               Select Case value
                                   ' Negative values also fall into this case, so a score of -1
                                   ' adds 0 to the sum.
                                   Case Is < 8
                                       Return value + 1
                                   Case 8
                                       Return 5
                                   Case Else
                                       Return value
                               End Select
                           End Function

            Dim adl_sum As Integer = 0
            ' Starts at 1, so element 0 is left out. Example: ten items all 0 sum to 10, and ten
            ' items all 8 sum to 50.
            For i As Integer = 1 To ActivityScores.GetUpperBound(0)
                adl_sum += Func_ADL(ActivityScores(i))
            Next

            Return adl_sum
        End Function
    End Structure

    ''' <summary>
    ''' Key fields that pick out one assessment and the patient and admission data shown with it.
    ''' </summary>
    Public Structure ADRGKey
        ''' <summary>
        ''' Many of these fields share names with fields in emrLtcDrgListRecord, but the two
        ''' structures are separate and nothing here copies values between them.
        ''' </summary>
        Public Index As String
        Public Version As String
        Public Saup As String
        Public YoyangKiho As String
        Public Ymd As String
        Public Chart As String
        Public Yuhyung As String
        Public Fibymd As String
        Public Ibymd As String
        Public Startymd As String
        Public Endymd As String
        Public Suname As String
        Public Sex As String
        Public Nai As String
        Public Jumin As String
        Public Byungsil As String
        Public Jinchal As String
        ''' <summary>
        ''' An Integer, unlike the String date fields, so it starts at 0 rather than Nothing.
        ''' </summary>
        Public Endd As Integer
        Public Etc2 As String
        Public Chojae As String
        ''' <summary>
        ''' False until it is set.
        ''' </summary>
        Public hanConsult As Boolean
        Public spStartymd As String
        Public prevMonthStart As String
        Public Gubun As String
        Public ADL As Integer
        Public ysCode As String
        Public ysMyung As String

        ''' <summary>
        ''' 평가구분 does not read or set this field or sGubunName; its label comes from Gubun alone.
        ''' </summary>
        Public gubunName As String
        Public sGubunName As String

        ''' <summary>
        ''' Trim turns Nothing into "", so a Nothing, blank or unknown Gubun returns "".
        ''' </summary>
        Friend ReadOnly Property 평가구분() As String
            Get
                ' Trim also strips surrounding spaces, so " 2 " still returns 계속입원중, while "02"
                ' falls to Case Else.
                Select Case Trim(Gubun)
                    Case "1"
                        Return "입원시"
                    Case "2"
                        Return "계속입원중"
                    Case "3"
                        Return "이전평가표적용"
                    Case Else
                        ' Returns "" instead of Nothing, unlike BindoText, so callers can use the
                        ' result as text without a null check.
                        Return ""
                End Select
            End Get
        End Property

    End Structure

#End Region

End Class
End Namespace
