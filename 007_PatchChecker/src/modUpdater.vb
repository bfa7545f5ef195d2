''' <summary>
''' Holds the product name, the patch-zip and revision-document locations (stored settings override
''' the built-in defaults) and the main executable name, which the patch form uses. Also provides
''' helpers that launch a path through the shell and return the program's folder.
''' </summary>
Module modUpdater
    Public DALTATOProductName As String = "Maintenance Coordinator ACC"
    Public WebFile As String = GetSetting(DALTATOProductName, "Update", "WebFile", "http://www.vendor.example/downloads/MC_ACCPatch.zip")
    Public ExeName As String = "Maintenance Coordinator.exe"
    Public PDFFile As String = GetSetting(DALTATOProductName, "Update", "PDFFile", "http://www.vendor.example/PDFDocs/v8ACCRevisions.pdf")
    Public Sub LaunchApp(ByVal App_Path As String, Optional Commandline As String = "")
        Try
            System.Diagnostics.Process.Start(App_Path, Commandline)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & vbNewLine & App_Path, "Launch Error", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Cuts the running assembly's path at its last directory separator, so "C:\App\x.exe" becomes
    ''' "C:\App" with no trailing separator; callers add "\" themselves.
    ''' </summary>
    Public Function AppPath() As String
        Dim x, LName As Integer
        AppPath = System.Reflection.Assembly.GetExecutingAssembly().Location
        LName = Len(AppPath)
        For x = LName To 1 Step -1
            If Mid(AppPath, x, 1) = IO.Path.DirectorySeparatorChar Then
                AppPath = Mid(AppPath, 1, x - 1)
                Exit For
            End If
        Next x
    End Function
End Module
