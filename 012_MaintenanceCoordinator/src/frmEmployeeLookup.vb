''' <summary>
''' Loads the Employees table when the form opens and keeps a label showing the name at the current
''' binding position. On accept, it passes the chosen employee back through Tags: the ID in the
''' form's Tag, the name in btnAccept.Tag and the contact text in btnCancel.Tag.
''' </summary>
Public Class frmEmployeeLookup

    Private Sub frmEmployLookupup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        taEmployees.Fill(MCMainDataSet.Employees)
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        ' With an empty list, accept does nothing and the form stays open.
        If bsEmployees.Count > 0 Then
            Dim row As DataRowView = bsEmployees.Current
            Dim EmployID As Integer = CInt(row("EmployID"))
            Dim Name As String = row("Name")
            ' For example, email a@x, phone 555-0100 and extension 12 give "a@x,555-0100 x12".
            Dim EmpPhone As String = row("Email") & "," & row("OfficePhone")
            If Not Trim(OfficeExtTextBox.Text) = "" Then
                EmpPhone = EmpPhone & " x" & Trim(OfficeExtTextBox.Text)
            End If
            Me.Tag = EmployID
            Me.DialogResult = DialogResult.OK
            btnAccept.Tag = Name
            btnCancel.Tag = EmpPhone
            Me.Hide()
        End If
    End Sub

    Private Sub bsEmployees_PositionChanged(sender As Object, e As EventArgs) Handles bsEmployees.PositionChanged
        ' Position, not Count: under Mono a fill raises this event while Position is still -1.
        If bsEmployees.Position < 0 Then
            lblEmployee.Text = "No Current Record"
        Else
            Dim row As DataRowView = bsEmployees.Current
            lblEmployee.Text = row("Name")
        End If
    End Sub
End Class
