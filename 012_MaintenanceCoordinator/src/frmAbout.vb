Public NotInheritable Class frmAbout
    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim itm As String
        Dim strMsg As String

        ' Set the title of the form.
        If My.Application.Info.Title <> "" Then
            itm = My.Application.Info.Title
        Else
            itm = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", itm)

        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        ' GetBuildDate returns its text with leading spaces, so the version and the build time
        ' share one label.
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString) & GetBuildDate()
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName

        strMsg = "You are running a demostration version of Maintenance Coordinator CMMS." & vbCrLf & vbCrLf
        strMsg = strMsg & "To purchase Maintenance Coordinator, please contact DorveLio Inc at:" & vbCrLf & vbCrLf
        strMsg = strMsg & "E-Mail: sales@cytebex.com" & vbCrLf
        strMsg = strMsg & "Or Visit our website: www.cytebex.com"

        ' Outside demo mode the demo text is overwritten, not appended to. Lic1 is always added,
        ' even when blank, while Lic2 and Lic3 are added only when they are non-blank after
        ' trimming.
        If Not DemoMode Then
            If ActFile.SingleUser Then
                strMsg = "You are running a 'single user', non-network version of Maintenance Coordinator (accessible from one computer only)." & vbCrLf & vbCrLf
            Else
                strMsg = "You are running a 'site license', network version of Maintenance Coordinator." & vbCrLf & vbCrLf
            End If
            strMsg = strMsg & "This version is licensed for use to:" & vbCrLf
            strMsg = strMsg & Trim(Lic1) & vbCrLf
            If Trim(Lic2) <> "" Then
                strMsg = strMsg & Trim(Lic2) & vbCrLf
            End If
            If Trim(Lic3) <> "" Then
                strMsg = strMsg & Trim(Lic3) & vbCrLf
            End If
        End If

        TextBoxDescription.Text = strMsg

    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Function GetBuildDate() As String
        Dim CodeFile As String
        Dim BuildDate As Date
        Dim strReply As String

        ' The build time is the last-write time of a fixed executable file name under RunPath(),
        ' not a value stored in the assembly.
        CodeFile = IO.Path.Combine(RunPath(), "Maintenance Coordinator.exe")

        strReply = ""

        BuildDate = System.IO.File.GetLastWriteTime(CodeFile)

        strReply = "   (Last Build: " & FormatDateTime(BuildDate, DateFormat.GeneralDate) & ")"

        Return strReply
    End Function

End Class
