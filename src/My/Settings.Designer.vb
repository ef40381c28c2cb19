Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' Gives every setting the value it reads before anything saves them: Mono writes a setting
        ''' that still stands at its shipped default as empty, which would lose that default on the
        ''' first start.
        ''' </summary>
        Public Sub New()
            For Each setting As Global.System.Configuration.SettingsProperty In Properties
                Me(setting.Name) = Me(setting.Name)
            Next
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ShowMonthCAl() As Boolean
            Get
                Return CType(Me("ShowMonthCAl"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowMonthCAl") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Radio_ReduceDay() As Boolean
            Get
                Return CType(Me("Radio_ReduceDay"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Radio_ReduceDay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Radio_AddDay() As Boolean
            Get
                Return CType(Me("Radio_AddDay"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Radio_AddDay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Value_Day() As String
            Get
                Return CType(Me("Value_Day"), String)
            End Get
            Set(ByVal value As String)
                Me("Value_Day") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Hour() As String
            Get
                Return CType(Me("Hour"), String)
            End Get
            Set(ByVal value As String)
                Me("Hour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property Minute() As String
            Get
                Return CType(Me("Minute"), String)
            End Get
            Set(ByVal value As String)
                Me("Minute") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Second() As String
            Get
                Return CType(Me("Second"), String)
            End Get
            Set(ByVal value As String)
                Me("Second") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property OW_AlarmAzan() As Boolean
            Get
                Return CType(Me("OW_AlarmAzan"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OW_AlarmAzan") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Ow_AddClock() As Boolean
            Get
                Return CType(Me("Ow_AddClock"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Ow_AddClock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Ow_Alarm() As Boolean
            Get
                Return CType(Me("Ow_Alarm"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Ow_Alarm") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ShowStartup() As Boolean
            Get
                Return CType(Me("ShowStartup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowStartup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property MonthOnTop() As Boolean
            Get
                Return CType(Me("MonthOnTop"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MonthOnTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property MonthBallon() As Boolean
            Get
                Return CType(Me("MonthBallon"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MonthBallon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("50")> _
        Public Property TimeBallon() As String
            Get
                Return CType(Me("TimeBallon"), String)
            End Get
            Set(ByVal value As String)
                Me("TimeBallon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property NotifyIcon() As Integer
            Get
                Return CType(Me("NotifyIcon"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NotifyIcon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property IconDay() As Integer
            Get
                Return CType(Me("IconDay"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("IconDay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property IconWDay() As Integer
            Get
                Return CType(Me("IconWDay"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("IconWDay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PasswordType() As Integer
            Get
                Return CType(Me("PasswordType"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PasswordType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AlertPass() As Boolean
            Get
                Return CType(Me("AlertPass"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AlertPass") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property ShowBallon() As Integer
            Get
                Return CType(Me("ShowBallon"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ShowBallon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("7")> _
        Public Property Ow_province() As Integer
            Get
                Return CType(Me("Ow_province"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Ow_province") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Ow_City() As Integer
            Get
                Return CType(Me("Ow_City"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Ow_City") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100")> _
        Public Property MonthCAl_Locations() As Global.System.Drawing.Point
            Get
                Return CType(Me("MonthCAl_Locations"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("MonthCAl_Locations") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property EnabledPicM() As Boolean
            Get
                Return CType(Me("EnabledPicM"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("EnabledPicM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property EnabledRandom() As Boolean
            Get
                Return CType(Me("EnabledRandom"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("EnabledRandom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Password() As String
            Get
                Return CType(Me("Password"), String)
            End Get
            Set(ByVal value As String)
                Me("Password") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.PrineRa.Calendar_5.My.MySettings
            Get
                Return Global.PrineRa.Calendar_5.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
