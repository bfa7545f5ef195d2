Option Explicit On
Public Class frmInsLookup

    Private Sub frmInsLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taInstructions.Fill(MCWorkDataSet.Instructions)
        ' Count and Current below see only rows that pass this filter, so when no InsType 2 rows
        ' exist, Select sets no ID or title.
        Me.bsInstructions.Filter = "InsType = 2"     'use able safety instructions only
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If bsInstructions.Count > 0 Then
            Dim drv As DataRowView = bsInstructions.Current
            ' Callers read the ID from the form's Tag and the title from btnSelect.Tag after the
            ' dialog returns OK.
            Me.Tag = drv.Item("InstructID")           'return the instructions ID thru the tag field
            Me.btnSelect.Tag = drv.Item("Title")                           'hold the instructions title coming back
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Hide()
        End If
    End Sub

    Private Sub bsInstructions_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsInstructions.PositionChanged
        'update the record label
        If bsInstructions.Position >= 0 Then
            Dim drv As DataRowView = bsInstructions.Current
            ' This is skipped when the filter leaves no rows, so the label keeps its previous
            ' text.
            lblCurrentRecord.Text = drv.Item("Title")
        End If
    End Sub

    Public Sub LoadandConnect(ByVal InstructionType As Short, Optional ByVal dialogReadOnly As Boolean = False)
        If dialogReadOnly Then 'set the data navigator to read only if passed in
            With dataInstructions.Buttons
                .Remove.Visible = False
                .Append.Visible = False
                .EndEdit.Visible = False
                .CancelEdit.Visible = False
            End With
        End If
    End Sub
End Class
