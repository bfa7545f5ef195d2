' Records the same inspection for every tool the user selects in a grid. Loading the form fills
' the tools table the grid shows. The accept button, or its ribbon item, checks the date,
' inspector, comments and selection. It then has ProcessRecords gather the selected data rows and
' call AddInspection once per tool. Each insert reads the shared form fields, so every selected
' tool gets the same date, inspector and comments, while the lookup buttons only fill those
' fields.
Imports System.Data.OleDb
Public Class frmMassInspections
    Private Sub frmMassInspections_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.taTools.Fill(Me.MCMainDataSet.Tools)
    End Sub
    Private Sub rbClearAll_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClearAll.ItemClick
        GridView1.ClearSelection()
    End Sub
    Private Sub rbSelectAll_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSelectAll.ItemClick
        GridView1.SelectAll()
    End Sub
    Private Sub ProcessRecords()
        Dim idx As Integer
        Dim selected As New ArrayList
        'Make a selection from grid
        For idx = 0 To Me.GridView1.SelectedRowsCount - 1
            'GetSelectedrows funcction returns the grid's rows so check if it is a row
            If (Me.GridView1.GetSelectedRows(idx) >= 0) Then
                selected.Add(Me.GridView1.GetDataRow(GridView1.GetSelectedRows(idx)))
            End If
        Next
        'Loop through selected records
        Dim row As DataRow
        ' A failed insert for one tool shows its own warning and the loop goes on with the next
        ' tool.
        For idx = 0 To selected.Count - 1
            row = selected.Item(idx)
            ' Command() returns the program's command line, and when it is "TestUser" each tool's
            ' description is shown before its insert.
            If Command() = "TestUser" Then MsgBox(row.Item("Description"))
            'Add Inspection Record
            AddInspection(row.Item("ToolID"))
        Next
    End Sub
    Private Function AddInspection(ToolUID As Integer) As Boolean
        ' Loading the tool's existing inspections gives the adapter the table schema and a SELECT
        ' for the command builder to work from.
        Dim strInspSQL As String = "SELECT * FROM ToolInspect WHERE ToolID = " + ToolUID.ToString + " ORDER BY recDate"
        AddInspection = False
        Dim taToolInspect As New Data.OleDb.OleDbDataAdapter(strInspSQL, MainConnect)
        Dim mcd_inspect As New MCMainDataSet
        Try
            taToolInspect.Fill(mcd_inspect, "ToolInspect")
            Dim row_insp As DataRow = mcd_inspect.Tables("ToolInspect").NewRow()
            row_insp.Item("ToolID") = ToolUID
            row_insp.Item("recDate") = dateInspection.EditValue
            row_insp.Item("Inspector") = txtInspectedBy.Text
            row_insp.Item("Comments") = txtComments.Text
            row_insp.EndEdit()
            mcd_inspect.Tables("ToolInspect").Rows.Add(row_insp)
            ' The builder derives the INSERT from the SELECT, and Update sends the one added row
            ' that way.
            Dim insp_cb As New OleDbCommandBuilder(taToolInspect)
            taToolInspect.UpdateCommand = insp_cb.GetUpdateCommand
            taToolInspect.Update(mcd_inspect, "ToolInspect")
            mcd_inspect.AcceptChanges()
            AddInspection = True
        Catch ex As Exception
            ' On any exception the function keeps its False result and the user sees only the
            ' exception message.
            MessageBox.Show(ex.Message, "Add Inspection Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Function
    ''' <summary>
    ''' The checks run in order and stop at the first failure, so nothing is written unless all four
    ''' pass.
    ''' </summary>
    Private Sub btnAccept_Click(sender As Object, e As System.EventArgs) Handles btnAccept.Click
        'Validate data
        If Not IsDate(Me.dateInspection.EditValue) Then
            MessageBox.Show("The date of inspection value is not valid.", "Add Inspections", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf Trim(Me.txtInspectedBy.Text) = "" Then
            MessageBox.Show("The Inspected By field is empty.", "Add Inspections", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf Trim(Me.txtComments.Text) = "" Then
            MessageBox.Show("The Comments field is empty.", "Add Inspections", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf Me.GridView1.SelectedRowsCount < 1 Then
            MessageBox.Show("You have no records selected to update. Action Aborted.", "Add Inspections", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        'Process Selected Records
        ProcessRecords()
    End Sub
    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        Dim lup As New zalsaRex.clsLookups
        ' The employee name is copied only when the lookup returns vbOK.
        If lup.ShowEmployees(MainConnect, True, True, "") = vbOK Then Me.txtInspectedBy.Text = lup.recName
        lup = Nothing
    End Sub
    Private Sub btnComments_Click(sender As System.Object, e As System.EventArgs) Handles btnComments.Click
        Dim lup As New zalsaRex.clsLookups
        ' The comment text is copied only when the lookup returns 1.
        If lup.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Tool_Inspect, "Tool Inspections", False, False) = 1 Then
            Me.txtComments.Text = lup.qwkText
        End If
        lup = Nothing
    End Sub
    Private Sub rbRecordInspect_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRecordInspect.ItemClick
        ' The ribbon item goes through the button handler so the same validation applies.
        btnAccept.PerformClick()
    End Sub
    Private Sub rbClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        ' Hiding keeps the form instance and the values entered in it.
        Me.Hide()
    End Sub
End Class
