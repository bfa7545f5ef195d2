''' <summary>
''' Module settings: the one IssueSettings row (next number, prefix, e-mail, status shown) edited and
''' saved to the issues database; CreateSettings makes it when none exists.
''' </summary>
Public Class frmIssueSettings
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnSave As New Button With {.Text = "Save", .Dock = DockStyle.Bottom}
    Private daSettings As OleDb.OleDbDataAdapter
    Private dtSettings As New DataTable("IssueSettings")
    Friend WithEvents txtNextNo As New TextBox With {.Dock = DockStyle.Top}
    Friend WithEvents chkUsePrefix As New CheckBox With {.Text = "Use prefix", .Dock = DockStyle.Top}
    Friend WithEvents chkUseEMail As New CheckBox With {.Text = "Use e-mail", .Dock = DockStyle.Top}
    Friend WithEvents txtEMail As New TextBox With {.Dock = DockStyle.Top}
    Friend WithEvents txtIssueStatus As New TextBox With {.Dock = DockStyle.Top}

    Public Sub New()
        Me.Text = "Issue Settings"
        Me.Size = New System.Drawing.Size(400, 250)
        Me.Controls.AddRange(New Control() {btnSave, txtIssueStatus, txtEMail, chkUseEMail, chkUsePrefix, txtNextNo})
    End Sub

    ''' <summary>
    ''' Only the first IssueSettings row is shown here, and btnSave_Click writes back that same row.
    ''' </summary>
    Private Sub frmIssueSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        daSettings = New OleDb.OleDbDataAdapter("SELECT * FROM IssueSettings", IssuesConnect())
        daSettings.Fill(dtSettings)
        ' With no settings row, CreateSettings makes one and the table is filled again, so Rows(0)
        ' below has a row to read.
        If dtSettings.Rows.Count = 0 Then
            CreateSettings()
            daSettings.Fill(dtSettings)
        End If
        Dim r As DataRow = dtSettings.Rows(0)
        txtNextNo.Text = r("NextNo").ToString
        ' A null flag shows as unchecked, because CBool is only reached when the value is not
        ' DBNull.
        chkUsePrefix.Checked = Not IsDBNull(r("UsePrefix")) AndAlso CBool(r("UsePrefix"))
        chkUseEMail.Checked = Not IsDBNull(r("UseEMail")) AndAlso CBool(r("UseEMail"))
        txtEMail.Text = r("EMailAddress").ToString
        txtIssueStatus.Text = r("IssueStatus").ToString
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The update command is generated at save time from the adapter's SELECT.
        Dim cb As New OleDb.OleDbCommandBuilder(daSettings)
        daSettings.UpdateCommand = cb.GetUpdateCommand
        Dim r As DataRow = dtSettings.Rows(0)
        ' Val reads only the leading number, so "12a" stores 12, and blank or non-numeric text
        ' stores 0.
        r("NextNo") = Val(txtNextNo.Text)
        r("UsePrefix") = chkUsePrefix.Checked
        r("UseEMail") = chkUseEMail.Checked
        r("EMailAddress") = txtEMail.Text
        r("IssueStatus") = txtIssueStatus.Text
        daSettings.Update(dtSettings)
        ' Setting DialogResult closes the dialog when it was opened with ShowDialog.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
