' My.Settings: the two user settings the program keeps between runs.
Namespace My
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        'Show the general instructions when the program starts
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property GenInstruction() As Boolean
            Get
                Return CType(Me("GenInstruction"), Boolean)
            End Get
            Set(value As Boolean)
                Me("GenInstruction") = value
            End Set
        End Property

        'Show the upgrade information (Form7) when the program starts
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property OptimizerOn() As Boolean
            Get
                Return CType(Me("OptimizerOn"), Boolean)
            End Get
            Set(value As Boolean)
                Me("OptimizerOn") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.Blackjack_Simulation2.My.MySettings
            Get
                Return Global.Blackjack_Simulation2.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
