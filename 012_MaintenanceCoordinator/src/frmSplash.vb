Public NotInheritable Class frmSplash
    Dim PCount As Integer = 0

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set up the dialog text at runtime according to the application's assembly information.  

        Timer1.Enabled = True

        ' An empty assembly title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Version.Text = System.String.Format("Version {0}", My.Application.Info.Version.ToString())

        Copyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PCount += 8
        ' The form hides on the 38th tick, since 38 × 8 = 304 is the first count above 300.
        If PCount > 300 Then
            Me.Hide()
        End If
    End Sub
End Class
