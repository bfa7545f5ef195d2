' Lets the user turn password protection on or off and pick one of two protection types. The type
' is kept in the UseWinAuth field of the MainSettings row and is also passed to SaveWinAuth, with
' the on/off choice going to SavePasswordMode. Both buttons hide the form instead of closing it.
Imports DevExpress.XtraEditors.Controls

Public Class frmToggleProtection
    Private Sub frmToggleProtection_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.taMainSettings.Fill(Me.MCMainDataSet.MainSettings)
        ' With no settings row (a new database), one is created first, as the main settings do.
        If Me.bsSettings.Count < 1 AndAlso modMCStartup.CreateMainSettings() Then Me.taMainSettings.Fill(Me.MCMainDataSet.MainSettings)
        Me.bsSettings.MoveFirst()
        Dim drvSet As DataRowView = Me.bsSettings.Current
        ' Index 0 stands for UseWinAuth False or null, and index 1 for True.
        cboProtectionType.SelectedIndex = 0
        If Not IsDBNull(drvSet("UseWinAuth")) Then
            If drvSet("UseWinAuth") = True Then cboProtectionType.SelectedIndex = 1
        End If
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Dim drvSet As DataRowView = Me.bsSettings.Current
        SavePasswordMode(ckProtectionON.Checked)
        If cboProtectionType.SelectedIndex = 0 Then
            drvSet("UseWinAuth") = False
            SaveWinAuth(False)
        Else
            drvSet("UseWinAuth") = True
            SaveWinAuth(True)
        End If
        Try
            Me.bsSettings.EndEdit()
            Me.taMainSettings.Update(Me.MCMainDataSet.MainSettings)
        Catch ex As Exception
            ' If the adapter update fails, ACCSave writes the MainSettings table through
            ' MainConnect instead.
            ACCSave(Me.MCMainDataSet, "MainSettings", MainConnect)
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
