Namespace My
    ''' <summary>
    ''' User-scoped settings: the player's name and the number of rounds of a match.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property PlayerName() As String
            Get
                Return CType(Me("PlayerName"), String)
            End Get
            Set(value As String)
                Me("PlayerName") = value
            End Set
        End Property

        ''' <summary>
        ''' The default 3 matches Init's NumberOfGames.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("3")>
        Public Property BestOf() As Integer
            Get
                Return CType(Me("BestOf"), Integer)
            End Get
            Set(value As Integer)
                Me("BestOf") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
