Namespace My

    ''' <summary>
    ''' The program's settings: the purchase-database connection string the ZalroZa adapters and
    ''' messages use, taken from the suite settings (GetMCSet).
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        Public ReadOnly Property ZalroZaConnectionString() As String
            Get
                Return POData.POConnect()
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.ElleRia.My.MySettings
            Get
                Return Global.ElleRia.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
