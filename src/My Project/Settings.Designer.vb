' The program's own settings: where the database is (read by the start) and the keyword lists of the
' nursing-note search (FrmKeywordSetting, frmLtcDRGNsSelectKeword).
Option Strict On
Option Explicit On

Namespace My

    <Global.System.Configuration.SettingsProvider(GetType(Global.System.Configuration.LocalFileSettingsProvider))>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.DefaultSettingValue("127.0.0.1")>
        Public ReadOnly Property DbServer() As String
            Get
                Return CType(Me("DbServer"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.DefaultSettingValue("3399")>
        Public ReadOnly Property DbPort() As String
            Get
                Return CType(Me("DbPort"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.DefaultSettingValue("ltc")>
        Public ReadOnly Property DbName() As String
            Get
                Return CType(Me("DbName"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.DefaultSettingValue("ltc")>
        Public ReadOnly Property DbUser() As String
            Get
                Return CType(Me("DbUser"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.DefaultSettingValue("ltc")>
        Public ReadOnly Property DbPassword() As String
            Get
                Return CType(Me("DbPassword"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.DefaultSettingValue("doc1")>
        Public ReadOnly Property LoginUser() As String
            Get
                Return CType(Me("LoginUser"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>a&#x9;망상&#x9;망상</string><string>b&#x9;환각&#x9;환각</string><string>c&#x9;초조/공격성&#x9;초조,공격</string><string>d&#x9;우울/낙담&#x9;우울,낙담</string><string>e&#x9;불안&#x9;불안</string><string>f&#x9;들뜬 기분/다행감&#x9;들뜬,다행감</string><string>g&#x9;무감동/무관심&#x9;무감동,무관심</string><string>h&#x9;탈억제&#x9;탈억제</string><string>i&#x9;과민/불안정&#x9;과민,불안정</string><string>j&#x9;이상 운동증상&#x9;이상운동,반복</string><string>k&#x9;수면/야간행동&#x9;수면,야간</string><string>l&#x9;식욕/식습관의 변화&#x9;식욕,식습관</string><string>m&#x9;케어에 대한 저항&#x9;거부,저항</string><string>n&#x9;배회&#x9;배회</string></ArrayOfString>")>
        Public Property keywords_c5() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("keywords_c5"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("keywords_c5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>1&#x9;옷벗고 입기&#x9;옷</string><string>2&#x9;세수하기&#x9;세수</string><string>3&#x9;양치질하기&#x9;양치</string><string>4&#x9;목욕하기&#x9;목욕</string><string>5&#x9;식사하기&#x9;식사</string><string>6&#x9;체위변경하기&#x9;체위</string><string>7&#x9;일어나 앉기&#x9;앉기</string><string>8&#x9;옮겨앉기&#x9;옮겨</string><string>9&#x9;방밖으로 나오기&#x9;방밖</string><string>10&#x9;화장실 사용하기&#x9;화장실</string></ArrayOfString>")>
        Public Property keywords_d() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("keywords_d"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("keywords_d") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
