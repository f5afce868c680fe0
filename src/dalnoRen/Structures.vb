Option Explicit On

Imports ComPublic
Imports FarPoint.Win.Spread
Imports GrapeCity.Win.PluginInputMan
Imports System.Runtime.CompilerServices
Imports cspModCommon
Imports cspControls
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Public Class Structures
#Region "0.전산업무지원실 커뮤니티 ART_4544(LTC포괄평가 서비스 개선 3차)_LTC포괄평가_코드변경_20210527(모듈)_dalnoRen.zip"
    ''' <summary>
    ''' One assessment record. Its array fields stay Nothing until init is called, so index access
    ''' or GetAdlSum before init throws.
    ''' </summary>
    Public Structure emrLtcDrgListRecord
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
        Dim Career As String

        Friend ReadOnly Property Is의료최고도() As Boolean
            Get
                ' Left returns "" for a Nothing or short Etc4, so an unset Etc4 gives False here
                ' and in Is선택입원군.
                Is의료최고도 = Left(Etc4, 2) = "A1"
            End Get
        End Property

        Friend ReadOnly Property Is선택입원군() As Boolean
            Get
                Is선택입원군 = Left(Etc4, 2) = "A7"
            End Get
        End Property

        ' BOD_1: 혈압기록
        Dim BPHigh As Integer       ' 혈압(mmHg), 고혈압
        Dim BPLow As Integer        ' 혈압(mmHg), 저혈압
        Dim ConsciousnessScores() As Integer
        Dim OrientationCode As Integer
        Dim RespirationCode As Integer
        Dim RespirationScores() As Integer
        Dim SwallowingCode As Integer
        Dim FeedingScores() As Integer
        Dim DietCode As Integer
        Dim DietNote As String
        Dim ComplaintCode As String
        Dim ComplaintNote As String
        Dim ComplaintDetail As String
        Dim ComplaintSummary As String
        Dim ComplaintItems() As String
        Dim SkinCode As String
        Dim SkinScore As Integer
        Dim SkinNote As String
        Dim ExcretionCode As Integer
        Dim ExcretionRate As Single
        Dim ExcretionNote As String
        Dim ExcretionFrequency As Integer
        Dim ExcretionAid As Integer
        Dim ExcretionAidNote As String
        Dim ActivityScores() As Integer        ' ADL
        Dim ActivityCode As Integer
        Dim TransferCode As Integer
        Dim TransferScore As Integer
        Dim TransferAid As Integer
        Dim CognitionCode As Integer
        Dim CognitionLevel As Integer
        Dim BehaviorScores() As Integer
        Dim BehaviorGroupNote As String
        Dim BehaviorGroupNotes1() As String
        Dim BehaviorGroupNotes2() As String
        Dim BehaviorGroupCode As Integer
        Dim MoodCode As Integer
        Dim MoodScore As Integer
        Dim MoodFrequency As Integer
        Dim MedicationScores() As Integer
        Dim MedicationNameA As String
        Dim MedicationDoseA As Integer
        Dim MedicationUnitA As Integer
        Dim MedicationNameB As String
        Dim MedicationDoseB As Single
        Dim MedicationUnitB As String
        Dim MedicationFrequencies() As Integer
        Dim NutritionScores() As Integer
        Dim NutritionRate As Single
        Dim NutritionCode As Integer
        Dim NutritionCount As Integer
        Dim PainScores() As Integer
        Dim PainFrequencyCode As Integer
        Dim G2_b As Integer
        Dim VasCode As Integer ' Pain Scale: VAS
        Dim NrsCode As Integer ' Pain Scale: NRS
        Dim FpsCode As Integer ' Pain Scale: Wong-Baker FPS
        Dim PainReliefCode As Integer
        Dim PainReliefScore As Integer
        Dim PainReliefNote As Integer
        Dim SkinRiskScore As Integer
        Dim SkinRiskCode As Integer
        Dim WoundCode As Integer
        Dim FallCode As Integer
        Dim FallHistoryCode As Integer
        Dim FallHistoryRate As Single
        Dim FallHistoryNote As String
        Dim FallRiskCode As Integer
        Dim FallEnvironmentCode As Integer
        Dim FallEnvironmentRate As Single
        Dim FallEnvironmentNote As String
        Dim RestraintCode As Integer
        Dim RestraintScore As Integer
        Dim RestraintDetail As Integer
        Dim RestraintNote As Integer
        Dim SafetyNoteA As String
        Dim SafetyNoteB As String
        Dim NeedsScores() As Integer
        Dim NeedsDetails() As Integer
        Dim CarerCode As Integer
        Dim CarerNote As String
        Dim FamilyCode As Integer
        Dim SupportScores() As Integer
        Dim SupportRate As Integer
        Dim SupportNote As Integer
        Dim ServiceScores() As Integer
        Dim ServiceDayCode As Integer
        Dim ServiceDayNote As Integer
        Dim ServiceEndCode As Integer
        Dim ServiceEndNote As Integer
        Dim DischargePlanCode As Integer
        Dim DischargeReadiness As Integer
        Dim DischargeTarget As Integer
        Dim DischargeNotes As Integer
        Dim ScoreRecords() As Integer
        Dim ScoreRecordCode As Integer
        Dim ScoreRecordRate As Single
        Dim ScoreRecordNote As Integer
        Dim ScoreRecordFlag1 As Integer
        Dim ScoreRecordFlag2 As Integer
        Dim ScoreRecordMark1 As Integer
        Dim ScoreRecordMark2 As Integer
        Dim SummaryCode As Integer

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

        Dim prevMonthStart As String

        ''' <summary>
        ''' PainFrequencyCode is returned unchanged. BindoText only gives text for 0, 1 and 2.
        ''' </summary>
        Friend ReadOnly Property Bindo() As Integer
            Get
                Return PainFrequencyCode
            End Get
        End Property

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
            ReDim ConsciousnessScores(4)
            ReDim RespirationScores(8)
            ReDim FeedingScores(7)
            ReDim ComplaintItems(14)
            ' Eleven elements, 0 to 10. GetAdlSum reads only indexes 1 to 10, so index 0 is never
            ' summed.
            ReDim ActivityScores(10)
            ReDim BehaviorScores(8)
            ReDim BehaviorGroupNotes1(10)
            ReDim BehaviorGroupNotes2(10)
            ReDim MedicationScores(28)
            ReDim MedicationFrequencies(8)
            ReDim NutritionScores(7)
            ReDim PainScores(3)
            ReDim NeedsScores(4)
            ReDim NeedsDetails(4)
            ReDim SupportScores(5)
            ReDim ServiceScores(8)
            ReDim ScoreRecords(12)
        End Sub

        Friend Function GetAdlSum() As Integer
            ' Mapping: values below 8 go up by one (0 becomes 1, 7 becomes 8), 8 becomes 5, and
            ' values above 8 pass through unchanged (9 stays 9).
            Dim Func_ADL = Function(value As Integer) As Integer
                               Select Case value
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
        Public Endd As Integer
        Public Etc2 As String
        Public Chojae As String
        Public hanConsult As Boolean
        Public spStartymd As String
        Public prevMonthStart As String
        Public Gubun As String
        Public ADL As Integer
        Public ysCode As String
        Public ysMyung As String

        Public gubunName As String
        Public sGubunName As String

        ''' <summary>
        ''' Trim turns Nothing into "", so a Nothing, blank or unknown Gubun returns "".
        ''' </summary>
        Friend ReadOnly Property 평가구분() As String
            Get
                Select Case Trim(Gubun)
                    Case "1"
                        Return "입원시"
                    Case "2"
                        Return "계속입원중"
                    Case "3"
                        Return "이전평가표적용"
                    Case Else
                        Return ""
                End Select
            End Get
        End Property

    End Structure

#End Region

End Class
End Namespace
