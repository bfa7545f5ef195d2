''' <summary>
''' The program's main database connection (read by GetMCSet from the settings file) and the user
''' rights flags the screens read, full rights as in the sibling module programs.
''' </summary>
Module ProceduresData

    Public AllowUpdate As Boolean = True
    Public Rt_Admin As Boolean = True
    Public Rt_Edit As Boolean = True

    Public Function MainConnect() As String
        Return connMain
    End Function

End Module
