' Provides an inspection entry dialog where the inspector is picked from an employee lookup,
' comments come from a quick-text lookup, and a date is entered. Both lookups share the connection
' returned by ToolsData.MainConnect(). Accept sets an OK result and hides the form, leaving its
' controls readable afterwards.
Imports zalsaRex

Public Class frmInspectEdit

    ''' <summary>
    ''' Cast to clsLookups.Quick_Type in btnComments_Click to choose which quick-text list ShowQuick
    ''' offers.
    ''' </summary>
    Private Const Tool_Inspect As Short = 9940

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Dim rtn As Integer
        Dim lu As New clsLookups

        ' Only a result of 1 copies lu.recName into the inspector box; any other result leaves the
        ' existing text unchanged.
        rtn = lu.ShowEmployees(ToolsData.MainConnect(), False, False, "")

        If rtn = 1 Then
            txtInspectedBy.Text = lu.recName
        End If

        lu = Nothing
    End Sub
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' Hiding rather than closing keeps the form undisposed, so the caller can still read the
        ' inspector, date and comments.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnComments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComments.Click
        Dim lu As New zalsaRex.clsLookups
        Dim iResult As Integer

        iResult = lu.ShowQuick(ToolsData.MainConnect(), CType(Tool_Inspect, clsLookups.Quick_Type), "Tool Inspections", False, False)

        ' Only a pick (1) counts, and the chosen text replaces the comments instead of being
        ' appended.
        If iResult = 1 Then
            txtComments.Text = lu.qwkText
        End If

        lu = Nothing
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

    End Sub

    Private Sub lblDate_Click(sender As Object, e As EventArgs) Handles lblDate.Click

    End Sub

    Private Sub lblComments_Click(sender As Object, e As EventArgs) Handles lblComments.Click

    End Sub

    Private Sub txtInspectedBy_EditValueChanged(sender As Object, e As EventArgs) Handles txtInspectedBy.EditValueChanged

    End Sub

    Private Sub lblInspectedBy_Click(sender As Object, e As EventArgs) Handles lblInspectedBy.Click

    End Sub

    Private Sub txtComments_EditValueChanged(sender As Object, e As EventArgs) Handles txtComments.EditValueChanged

    End Sub

    Private Sub dateInspection_EditValueChanged(sender As Object, e As EventArgs) Handles dateInspection.EditValueChanged

    End Sub

    Private Sub frmInspectEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
