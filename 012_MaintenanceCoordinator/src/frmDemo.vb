''' <summary>
''' Shown by MainStart when no valid activation file is found. Tag tells MainStart what to run:
''' "Standard" (the first 7 modules), "Professional" (the first 18) or "Activated" once an
''' activation file that passes the check is installed.
''' </summary>
Public Class frmDemo

    Private Sub frmDemo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim DaysLeft As Int16 = DemoTimeLeft()
        Me.Tag = ""
        If DaysLeft > 0 Then
            lblDaysLeft.Text = "You have " & DaysLeft & " days remaining in this inspection period."
        Else
            ' After the inspection period only activation or exit remain.
            lblDaysLeft.Text = "Your inspection period has expired!"
            btnStandard.Enabled = False
            btnProfessional.Enabled = False
        End If
    End Sub

    Private Sub btnStandard_Click(sender As Object, e As EventArgs) Handles btnStandard.Click
        Me.Tag = "Standard"
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnProfessional_Click(sender As Object, e As EventArgs) Handles btnProfessional.Click
        Me.Tag = "Professional"
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnActivate_Click(sender As Object, e As EventArgs) Handles btnActivate.Click
        If InstallActivationFile() Then
            Me.Tag = "Activated"
            Me.DialogResult = DialogResult.OK
            Me.Hide()
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        End
    End Sub

    ''' <summary>
    ''' Copies the activation file the user picks to MC_Act.lic in the data folder and returns True
    ''' when it passes the activation check (OpenActivationFile reports why it does not); a refused
    ''' file is not copied.
    ''' </summary>
    Public Function InstallActivationFile() As Boolean
        InstallActivationFile = False
        If OpenDialog.ShowDialog() <> DialogResult.OK Then Exit Function
        ActFeedback = True
        If Not OpenActivationFile(OpenDialog.FileName) Then Exit Function
        Dim clsMod As New selveZa.clsModules
        Dim ActivationPath As String = clsMod.GetAppDataPath() & "\MC_Act.lic"
        Try
            If Not String.Equals(IO.Path.GetFullPath(OpenDialog.FileName), IO.Path.GetFullPath(ActivationPath)) Then IO.File.Copy(OpenDialog.FileName, ActivationPath, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Install Activation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        InstallActivationFile = True
    End Function
End Class
