' Lets the user choose a database connection string, either one of five named entries or a custom
' string typed in or built from a chosen .mdb file. On Accept, AssignConnection resolves the
' choice into DB_ConnectionString. The form then hides with DialogResult OK, and the caller reads
' that field afterwards.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Public Class frmSelConnection
    ''' <summary>
    ''' Stays empty until Accept runs AssignConnection, so callers should read it only after an OK
    ''' result.
    ''' </summary>
    Public DB_ConnectionString As String = ""

    Private Sub btnSetConnection_Click(sender As System.Object, e As System.EventArgs) Handles btnSetConnection.Click
        With OpenFileDialog1
            .CheckFileExists = True
            .CheckPathExists = True
            .Filter = "Microsoft Access Databases (*.mdb)|*.mdb"
            .FilterIndex = 1
            .FileName = "*.mdb"
            .Multiselect = False
            .ShowReadOnly = False
        End With

        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            ' A browsed path only takes effect if ckUseCustom is still checked when Accept is
            ' pressed.
            txtConnection.Text = CreateConnection(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub AssignConnection()
        If ckUseCustom.Checked = True Then
            DB_ConnectionString = Trim(txtConnection.Text)
        Else
            ' Cases follow the order of items added in Load. Case Else catches index 4 and also -1
            ' when nothing is selected, so an untouched combo yields the SafeDB entry.
            Select Case cboConnections.SelectedIndex
                Case 0
                    DB_ConnectionString = sUnScramble(Trim(DBPaths.MainDB))
                Case 1
                    DB_ConnectionString = sUnScramble(Trim(DBPaths.WorkDB))
                Case 2
                    DB_ConnectionString = sUnScramble(Trim(DBPaths.BuyDB))
                Case 3
                    DB_ConnectionString = sUnScramble(Trim(DBPaths.IssueDB))
                Case Else
                    DB_ConnectionString = sUnScramble(Trim(DBPaths.SafeDB))
            End Select
        End If
    End Sub

    Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click
        AssignConnection()
        ' A blank or whitespace-only result leaves the dialog open.
        If Trim(DB_ConnectionString) = "" Then
            MessageBox.Show("The connection string is empty.", "Accept", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' Hiding rather than closing keeps the instance alive so the caller can still read
        ' DB_ConnectionString.
        Me.Hide()
    End Sub


    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub ckUseCustom_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckUseCustom.CheckedChanged
        txtConnection.Enabled = ckUseCustom.Checked
        btnSetConnection.Enabled = ckUseCustom.Checked
    End Sub

    Private Sub frmSelConnection_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        With cboConnections.Properties.Items
            ' Clearing first avoids duplicate items if Load runs again on a reused instance.
            .Clear()
            .Add("Main Database")
            .Add("Work Orders Database")
            .Add("Purchasing and Receiving")
            .Add("Issues Tracking")
            .Add("Safety Management")
        End With
    End Sub

End Class
