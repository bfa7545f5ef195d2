' A WinForms user control lists and edits the associate records of a single incident, with
' DevExpress ribbon buttons for moving between records and for adding, saving, deleting and
' cancelling. On load it resets the table's auto-number, fills the dataset through the table
' adapter, filters the binding source to ParentGuid and then applies the user's rights. The ribbon
' handlers all go through dataActions, which picks its work from an action string and then
' refreshes the navigation buttons. Each position change also turns the tabs, save and preview on
' or off through SetHaveRecord.
Imports DevExpress.XtraEditors

Public Class ucAssociate
    ''' <summary>
    ''' RefreshData and AddNewRecord both read this value, and FilterByParent sets it.
    ''' New rows therefore get the IncidentID of the incident currently filtered to.
    ''' </summary>
    Public ParentGuid As Integer = -1
    Private Sub rbClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        frmBellaVel.ShowIncidents()
    End Sub

    Private AddingRecord As Boolean = False

    ''' <summary>
    ''' RefreshData runs before ApplyUserRights, so for non-admins the rights-based states of delete
    ''' and save replace the count-based states that UpdateDataControl has just set.
    ''' </summary>
    Private Sub ucAssociate_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        SafeData.AutoNoReset(connSafety, "Associate", "UniqueID")
        RefreshData()
        ApplyUserRights()
    End Sub

    ''' <summary>
    ''' The whole Associate table is filled, and the binding source then shows only one incident's
    ''' rows. For example, ParentGuid 42 gives the filter "IncidentID = 42". While ParentGuid is
    ''' still -1, only rows with IncidentID -1 pass the filter.
    ''' </summary>
    Private Sub RefreshData()
        taAssociate.Fill(Me.ObmeRelDataSet.Associate)
        bsAssociate.Filter = "IncidentID = " & ParentGuid.ToString
        UpdateDataControl()
    End Sub

    ''' <summary>
    ''' Only the filter changes here and the table is not refilled, so the rows come from the last
    ''' Fill. The stored id is what AddNewRecord later writes into new rows.
    ''' </summary>
    Public Sub FilterByParent(IncGuid As Integer)
        ParentGuid = IncGuid
        bsAssociate.Filter = "IncidentID = " & IncGuid.ToString
        UpdateDataControl()
    End Sub

    ''' <summary>
    ''' Position is zero-based, so it is shifted by one for display. With 3 rows at position 0 the
    ''' label reads "Record 1 of 3", First and Previous are off, and Last and Next are on. At
    ''' position 2, CurPos 3 &gt;= 3 turns Last and Next off. An empty list has position -1, giving
    ''' "Record 0 of 0" with every button off.
    ''' </summary>
    Private Sub UpdateDataControl()
        Dim CurPos As Integer = bsAssociate.Position + 1
        lblRecordxOFx.Caption = "Record " & CurPos.ToString & " of " & bsAssociate.Count.ToString
        If bsAssociate.Count > 0 Then
            If CurPos < 2 Then
                rbDBMoveFirst.Enabled = False
                rbDBMovePrevious.Enabled = False
            Else
                rbDBMoveFirst.Enabled = True
                rbDBMovePrevious.Enabled = True
            End If

            If CurPos >= bsAssociate.Count Then
                rbDBMoveLast.Enabled = False
                rbDBMoveNext.Enabled = False
            Else
                rbDBMoveLast.Enabled = True
                rbDBMoveNext.Enabled = True
            End If

            rbDBCancelChanges.Enabled = True
            rbDBDelete.Enabled = Rt_Admin Or Rt_Delete
            rbDBSaveChanges.Enabled = True
        Else
            rbDBMoveFirst.Enabled = False
            rbDBMovePrevious.Enabled = False
            rbDBMoveLast.Enabled = False
            rbDBMoveNext.Enabled = False
            rbDBDelete.Enabled = False
            rbDBCancelChanges.Enabled = False
            rbDBDelete.Enabled = False
            rbDBSaveChanges.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Navigation buttons and record-dependent controls are both refreshed on every move, so adding
    ''' or removing the last row changes whether the tabs can be used.
    ''' </summary>
    Private Sub bsAssociate_PositionChanged(sender As System.Object, e As System.EventArgs) Handles bsAssociate.PositionChanged
        UpdateDataControl()
        If bsAssociate.Count > 0 Then
            SetHaveRecord(True)
        Else
            SetHaveRecord(False)
        End If
    End Sub

    ''' <summary>
    ''' With no rows, only AddNew gets past this guard, because every other action needs a current
    ''' row.
    ''' </summary>
    Private Sub dataActions(ByVal dAction As String)
        If bsAssociate.Count < 1 And dAction <> "AddNew" Then
            Exit Sub
        End If
        ' Current is Nothing when the list is empty, so curView is only dereferenced inside the
        ' Count > 0 check.
        Dim curView As Data.DataRowView = CType(bsAssociate.Current, Data.DataRowView)
        Dim idValue As Integer = -1
        Dim recName As String = ""
        Dim msg As String = ""
        If bsAssociate.Count > 0 Then
            idValue = CInt(curView.Item("UniqueID"))
            msg = "Do you really want to delete the selected record?"
        End If
        ' The default button is No, so pressing Enter does not delete. RemoveCurrent only marks
        ' the row in the dataset, and the database row goes away when a later save calls the
        ' adapter's Update.
        If dAction = "Remove" Then
            If MessageBox.Show(msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Cursor = Cursors.Default
                Exit Sub
            End If
            Cursor = Cursors.WaitCursor
            bsAssociate.RemoveCurrent()
            Cursor = Cursors.Default
        ElseIf dAction = "AddNew" Then
            AddNewRecord()
        ElseIf dAction = "EndEdit" Then
            ' Without the edit right, a save is refused with a message.
            If Rt_Edit = False Then
                NotAllowed()
                Exit Sub
            End If
            Try
                Cursor = Cursors.WaitCursor
                ' EndEdit commits the pending edit into the DataRow first; without it, Update
                ' would not see the changes still held in the current edit.
                bsAssociate.EndEdit()
                taAssociate.Update(Me.ObmeRelDataSet.Associate)
                Cursor = Cursors.Default
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Cursor = Cursors.Default
            End Try
        ElseIf dAction = "CancelEdit" Then
            ' CancelEdit throws away uncommitted changes to the current row, which for a row just
            ' made by AddNew removes that row.
            bsAssociate.CancelEdit()
        Else
            ' An unknown action returns here, before the navigation buttons are refreshed.
            MessageBox.Show("Invalid Data Action: " & dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        UpdateDataControl()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' A new row is made only on Yes; No and Cancel leave the data as it is.
    ''' </summary>
    Private Sub AddNewRecord()
        Dim UserResp As DialogResult
        UserResp = MessageBox.Show("Do you want to create a new Associate Report?", "Add Record", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        If UserResp = DialogResult.Yes Then
            Try
                Dim NewRecID As String = NewIncidentID(False, False)

                ' AddNew returns the new row view, and IndexOf turns it into a position so the new
                ' row becomes Current for the assignments below.
                bsAssociate.Position = bsAssociate.IndexOf(bsAssociate.AddNew())
                Dim newView As Data.DataRowView = CType(bsAssociate.Current, Data.DataRowView)
                ' The new row is given UniqueID -1, its parent incident from ParentGuid and the
                ' current time, and then the Facts tab opens with the job steps box focused for
                ' input.
                newView.Item("UniqueID") = -1
                newView.Item("IncidentID") = ParentGuid
                newView.Item("RecDate") = Now
                TabControl.SelectedTabPage = tabFacts
                txtJobSteps.Focus()

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        AddingRecord = False
    End Sub

#Region "Ribbon Control"

    ''' <summary>
    ''' Each Move call raises PositionChanged, which updates the buttons and the record label.
    ''' </summary>
    Private Sub rbDBMoveFirst_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsAssociate.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsAssociate.MovePrevious()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsAssociate.MoveLast()
    End Sub

    Private Sub rbDBMoveNext_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsAssociate.MoveNext()
    End Sub

    ''' <summary>
    ''' This button and rbAddRecord share the same action, as do the two save buttons below.
    ''' </summary>
    Private Sub rbDBAddNew_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbAddRecord_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddRecord.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbDBSaveChanges_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBSaveChanges.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbSaveRecord_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveRecord.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbDBDelete_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        dataActions("Remove")
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        dataActions("CancelEdit")
    End Sub

#End Region

    ''' <summary>
    ''' Each edit button needs the edit right and a current record. It opens the text editor filled
    ''' with the box's text and copies PlainText back only when the editor returns 1.
    ''' </summary>
    Private Sub btnEditJobSteps_Click(sender As System.Object, e As System.EventArgs) Handles btnEditJobSteps.Click
        Dim myDocs As drabeRex.clsDocs
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsAssociate.Count > 0 Then
            myDocs = New drabeRex.clsDocs
            If myDocs.ShowTextEditor(txtJobSteps.Text, "Explain jobs steps being performed when the incident occurred", "") = 1 Then
                txtJobSteps.Text = myDocs.PlainText
            End If
            myDocs = Nothing
        End If
    End Sub

    Private Sub btnEditWhatHappened_Click(sender As System.Object, e As System.EventArgs) Handles btnEditWhatHappened.Click
        Dim myDocs As drabeRex.clsDocs
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsAssociate.Count > 0 Then
            myDocs = New drabeRex.clsDocs
            If myDocs.ShowTextEditor(txtWhatHappened.Text, "Explain What Happened", "") = 1 Then
                txtWhatHappened.Text = myDocs.PlainText
            End If
            myDocs = Nothing
        End If
    End Sub

    Private Sub btnEditCause_Click(sender As System.Object, e As System.EventArgs) Handles btnEditCause.Click
        Dim myDocs As drabeRex.clsDocs
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsAssociate.Count > 0 Then
            myDocs = New drabeRex.clsDocs
            If myDocs.ShowTextEditor(txtCause.Text, "What caused the incident", "") = 1 Then
                txtCause.Text = myDocs.PlainText
            End If
            myDocs = Nothing
        End If
    End Sub

    Private Sub btnEditPrevention_Click(sender As System.Object, e As System.EventArgs) Handles btnEditPrevention.Click
        Dim myDocs As drabeRex.clsDocs
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsAssociate.Count > 0 Then
            myDocs = New drabeRex.clsDocs
            If myDocs.ShowTextEditor(txtPrevention.Text, "How to prevent another incident", "") = 1 Then
                txtPrevention.Text = myDocs.PlainText
            End If
            myDocs = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The employee lookup works on the main connection, and the chosen recName is written into the
    ''' associate name box only when the lookup returns 1.
    ''' </summary>
    Private Sub btbSelectEmployee_Click(sender As System.Object, e As System.EventArgs) Handles btbSelectEmployee.Click
        Dim myLook As zalsaRex.clsLookups
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsAssociate.Count > 0 Then
            myLook = New zalsaRex.clsLookups
            If myLook.ShowEmployees(SafeData.MainConnect(), True, False, "") = 1 Then
                txtAssociateName.Text = myLook.recName
            End If
            myLook = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The report is chosen by the current row's UniqueID, so a row that has not been saved yet is
    ''' sent with -1.
    ''' </summary>
    Private Sub rbPreview_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPreview.ItemClick
        If bsAssociate.Count > 0 Then
            Cursor = Cursors.WaitCursor
            Dim curView As Data.DataRowView = CType(bsAssociate.Current, Data.DataRowView)
            PrintByAssociate(CInt(curView.Item("UniqueID")), True, False)
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The tabs, record save and preview all follow whether the filtered list has any rows.
    ''' </summary>
    Private Sub SetHaveRecord(ByVal HaveRec As Boolean)
        rbSaveRecord.Enabled = HaveRec
        TabControl.Enabled = HaveRec
        rbPreview.Enabled = HaveRec
    End Sub

    ''' <summary>
    ''' Admins skip this method and keep the count-based states. For everyone else, each right
    ''' switches its own buttons or ribbon groups, and the save button follows AllowUpdate, which is
    ''' copied from the edit right.
    ''' </summary>
    Private Sub ApplyUserRights()
        If Rt_Admin = False Then
            AllowUpdate = Rt_Edit
            rbDBDelete.Enabled = Rt_Delete
            rbDBAddNew.Enabled = Rt_New
            rbAddRecord.Enabled = Rt_New
            rbDBSaveChanges.Enabled = AllowUpdate
            rbAddRecord.Enabled = Rt_New
            rbSaveRecord.Enabled = Rt_Edit
            rgRecords.Visible = Rt_Edit
            rbPreview.Enabled = Rt_Print
            rgPrint.Visible = Rt_Print
            rgRecords.Visible = Rt_Edit
        End If
    End Sub
End Class
