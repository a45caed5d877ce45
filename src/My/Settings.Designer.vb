Namespace My

    ''' <summary>
    ''' The user settings that the forms read and write, which Form1_FormClosing saves, and the
    ''' program's fixed homepage address.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("100")> _
        Public Property FormLeft() As Integer
            Get
                Return CType(Me("FormLeft"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FormLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("100")> _
        Public Property FormTop() As Integer
            Get
                Return CType(Me("FormTop"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FormTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property Sprache() As Integer
            Get
                Return CType(Me("Sprache"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Sprache") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property SymbolFarbe() As Integer
            Get
                Return CType(Me("SymbolFarbe"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SymbolFarbe") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Messung() As Boolean
            Get
                Return CType(Me("Messung"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Messung") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1000")> _
        Public Property Refesh() As Integer
            Get
                Return CType(Me("Refesh"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Refesh") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FormSort() As Integer
            Get
                Return CType(Me("FormSort"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FormSort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FormSortWie() As Boolean
            Get
                Return CType(Me("FormSortWie"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FormSortWie") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("https://www.example.com/")> _
        Public ReadOnly Property LinkWWW() As String
            Get
                Return CType(Me("LinkWWW"), String)
            End Get
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.MemFree.My.MySettings
            Get
                Return Global.MemFree.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
