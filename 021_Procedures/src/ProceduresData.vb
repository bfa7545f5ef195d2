''' <summary>
''' The program's main database connection (read by GetMCSet from the settings file) and the user
''' rights flags the screens read: full rights until ReadUserRights reads the launching user's.
''' </summary>
Public Module ProceduresData

    Public AllowUpdate As Boolean = True
    Public Rt_Admin As Boolean = True
    Public Rt_Edit As Boolean = True

    ''' <summary>
    ''' The main program starts Procedures with "05496|" and the user: that user's Procedures rights
    ''' (module 10 in selveZa) are read as the other module programs read theirs.
    ''' </summary>
    Public Sub ReadUserRights(ByVal strCmd As String)
        Dim strUser As String = Trim(Mid(Trim(strCmd), 7))
        If Mid(Trim(strCmd), 1, 5) <> "05496" Or strUser = "" Or strUser = "DemoMode" Or strUser = "FullRights" Then Exit Sub
        Dim sRights As String = New selveZa.clsModules().GetModuleRights(strUser, selveZa.clsModules.ModuleNo.mProcedures, "")
        Rt_Admin = Mid(sRights, 1, 1) <> "0"
        Rt_Edit = Rt_Admin OrElse Mid(sRights, 4, 1) <> "0"
    End Sub

    Public Function MainConnect() As String
        Return connMain
    End Function

End Module
