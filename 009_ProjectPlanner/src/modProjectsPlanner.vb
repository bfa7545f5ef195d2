''' <summary>
''' Startup logic for the module. MainStartup loads settings through GetMCSet and reads the
''' command-line argument. It ends the process when that argument is empty, and otherwise sets the
''' shared UserModRights string.
''' </summary>
Module modProjectsPlanner

#Region "Declarations"

    Public UserModRights As String

#End Region

#Region "Main Startup"
    Sub MainStartup()

        Dim StrModule As String
        Dim sMsg As String

        ' GetMCSet runs before any argument handling, so it executes even when startup is later
        ' refused.
        Call GetMCSet()

        StrModule = ""

        '***************************************************************
        'Initialize Private Specific Variables
        '***************************************************************

        If Command() <> Nothing Then StrModule = Trim$(Command())
        ' The DevLauncher argument is rewritten to 05496|1, so later code sees the same form as a
        ' normal launch.
        If Command() = "DevLauncher" Then StrModule = "05496|1"

        '***************************************************************
        'Check for non-standard execution in compiled mode. Disallow
        'if fails.
        '***************************************************************
        If Trim(StrModule) = "" And Mid$(StrModule, 1, 5) <> "05496" And
            StrModule <> "DevLauncher" Then
            sMsg = "Illegal execution of application module. Module will now end." & vbNewLine & vbNewLine
            sMsg = sMsg & "Modules can only be launched from within the application itself."
            MessageBox.Show(sMsg, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If

        '************************************************************************************
        ' Modules Declarations
        '************************************************************************************
        UserModRights = StrDup(20, "1")

    End Sub
#End Region

End Module
