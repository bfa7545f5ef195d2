Namespace My

    ''' <summary>
    ''' The module's settings: the main database connection is the one GetMCSet reads from the
    ''' suite's settings file into the lookups library.
    ''' </summary>
    Friend NotInheritable Class MySettings
        Private Shared defaultInstance As New MySettings()

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        Public ReadOnly Property MCMainConnectionString() As String
            Get
                Return zalsaRex.modLookups.connMain
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
