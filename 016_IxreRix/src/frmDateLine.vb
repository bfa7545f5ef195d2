''' <summary>
''' Fills cboLines with QItem values of IssueAssign rows whose ItemType is Issue_Line, and sets
''' dateStart to now; both buttons set DialogResult and only hide the form, so its controls stay
''' readable afterward.
''' </summary>
Public Class frmDateLine
    Const Issue_Line As Short = 1404
    Private Sub frmDateLine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rstItems As OleDb.OleDbDataReader
        Dim SQLString As String

        'populate line combo with active application lines
        SQLString = "SELECT * FROM IssueAssign WHERE " & _
            "ItemType = " & Issue_Line.ToString & " ORDER BY QItem"
        rstItems = IssuesData.IssuesDataReader(SQLString)
        If rstItems.HasRows Then
            Do While rstItems.Read
                cboLines.Properties.Items.Add(rstItems("QItem"))
            Loop
            ' This runs only when rows exist, so an empty result leaves no line selected.
            cboLines.SelectedIndex = 0   'first item is default
        End If
        rstItems.Close()

        dateStart.EditValue = Now
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
