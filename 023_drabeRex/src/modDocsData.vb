' ElleRia (018) shows the special-field dialogs by their form names and hands them its purchase database.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("ElleRia")>

''' <summary>
''' The library's main database connection, handed in by the clsDocs calls, and the paths and launcher
''' the document screens use.
''' </summary>
Public Module modDocsData

    Friend DocsConnect As String = ""

    ''' <summary>
    ''' The connection the caller handed to clsDocs; before any, the one last handed to
    ''' InitalizeTreeView.
    ''' </summary>
    Public Function MainConnect() As String
        If DocsConnect = "" Then Return strTreeConnect
        Return DocsConnect
    End Function

    Public Function AppPath() As String
        Return System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Function

    Public Function TempPath() As String
        Return System.IO.Path.GetDirectoryName(System.IO.Path.GetTempPath())
    End Function

    ''' <summary>
    ''' Opens a file or address in its associated program; a failure is shown with the path.
    ''' </summary>
    Public Sub LaunchApp(ByVal App_Path As String)
        Try
            System.Diagnostics.Process.Start(App_Path)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & App_Path, "Launch Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Module
