''' <summary>
''' Edits the witness reports for one incident. The reports are shown through the bsWitness binding
''' source over the Witness table of ObmeRelDataSet and written back by taWitness. On load the table
''' is filled and filtered by IncidentID, and controls are enabled according to the Rt_* rights
''' flags. Every position change then recomputes the navigation buttons and whether the tabs, save
''' and print are usable. The ribbon add, save, cancel and delete buttons all go through
''' dataActions, which checks rights before touching data. Nothing reaches the database until a save
''' runs taWitness.Update.
''' </summary>
Public Class ucWitness

    'Filled in if needed for filtering records.
    Public ParentUid As Integer = -1
    Private AddingRecord As Boolean = False
    Private Sub rbExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExit.ItemClick
        frmBellaVel.ShowIncidents()
    End Sub

    Private Sub ucWitness_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Called before the first fill, with the table name and its key column.
        SafeData.AutoNoReset(connSafety, "Witness", "UniqueID")
        ' ApplyUserRights runs after RefreshData, so at load its rights-based settings are applied
        ' last; later UpdateDataControl calls recompute the delete and save buttons from the
        ' record count and rights.
        RefreshData()
        ApplyUserRights()
    End Sub

    Private Sub RefreshData()
        Me.taWitness.Fill(Me.ObmeRelDataSet.Witness)
        ' With ParentUid left at -1 the filter shows only rows whose IncidentID is -1. The filter
        ' is reapplied after each fill so only the parent incident's witnesses can be navigated.
        Me.bsWitness.Filter = "IncidentID = " & Me.ParentUid.ToString
        UpdateDataControl()
    End Sub

    Public Sub FilterByParent(ByVal IncUid As Integer)
        ' This changes only the filter, not ParentUid, and AddNewRecord stamps new rows with
        ' ParentUid, so callers that set both keep them the same.
        Me.bsWitness.Filter = "IncidentID = " & IncUid.ToString
        UpdateDataControl()
    End Sub

    Private Sub UpdateDataControl()
        ' Position is zero-based and -1 when the view is empty, so Cpos is 1-based and 0 for an
        ' empty list, giving "Record 0 of 0". Example: with 3 rows at position 0, Cpos is 1, so
        ' first and previous are disabled and next and last enabled; at position 2, Cpos 3 is not
        ' less than the count, so next and last are disabled instead.
        Dim Cpos As Integer = Me.bsWitness.Position + 1
        Me.lblRecordxOFx.Caption = "Record " & Cpos.ToString & " of " & Me.bsWitness.Count.ToString
        If Me.bsWitness.Count > 0 Then
            If Cpos < 2 Then
                Me.rbDBMoveFirst.Enabled = False
                Me.rbDBMovePrevious.Enabled = False
            Else
                Me.rbDBMoveFirst.Enabled = True
                Me.rbDBMovePrevious.Enabled = True
            End If

            If Cpos >= Me.bsWitness.Count Then
                Me.rbDBMoveLast.Enabled = False
                Me.rbDBMoveNext.Enabled = False
            Else
                Me.rbDBMoveLast.Enabled = True
                Me.rbDBMoveNext.Enabled = True
            End If

            Me.rbDBCancelChanges.Enabled = True

            ' Delete needs admin or delete rights, while save and cancel are enabled for any
            ' non-empty view; the edit-rights check for saving is made in dataActions.
            Me.rbDBDelete.Enabled = (Rt_Admin OrElse Rt_Delete)
            Me.rbDBSaveChanges.Enabled = True

        Else
            Me.rbDBMoveFirst.Enabled = False
            Me.rbDBMovePrevious.Enabled = False
            Me.rbDBMoveLast.Enabled = False
            Me.rbDBMoveNext.Enabled = False

            Me.rbDBDelete.Enabled = False
            Me.rbDBCancelChanges.Enabled = False

            Me.rbDBDelete.Enabled = False
            Me.rbDBSaveChanges.Enabled = False

        End If

    End Sub

    Private Sub bsWitness_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsWitness.PositionChanged
        UpdateDataControl()
        ' Without a current record the tabs, save and print buttons are disabled so no field can
        ' be edited with nothing bound.
        If Me.bsWitness.Count > 0 Then
            SetHaveRecord(True)
        Else
            SetHaveRecord(False)
        End If
    End Sub

    Private Sub btnEditProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditProperty.Click
        ' Each editor button checks edit rights first and opens the dialog only when a record
        ' exists; the text goes back to the bound field only when ShowTextEditor returns 1, and
        ' stays uncommitted until a save.
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsWitness.Count > 0 Then
            Dim TForm As New drabeRex.clsDocs
            If TForm.ShowTextEditor(Me.txtProperty.Text, "Description of Property", "") = 1 Then
                Me.txtProperty.Text = TForm.PlainText
            End If
            TForm = Nothing
        End If
    End Sub

    Private Sub btnEditInjuries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditInjuries.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsWitness.Count > 0 Then
            Dim TForm As New drabeRex.clsDocs
            If TForm.ShowTextEditor(Me.txtInjuries.Text, "State the nature of injuries", "") = 1 Then
                Me.txtInjuries.Text = TForm.PlainText
            End If
            TForm = Nothing
        End If
    End Sub

    Private Sub btnWhatHappened_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWhatHappened.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsWitness.Count > 0 Then
            Dim TForm As New drabeRex.clsDocs
            If TForm.ShowTextEditor(Me.txtWhatHappened.Text, "Explain what took place", "") = 1 Then
                Me.txtWhatHappened.Text = TForm.PlainText
            End If
            TForm = Nothing
        End If
    End Sub

    Private Sub btnEditWhatTold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditWhatTold.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsWitness.Count > 0 Then
            Dim TForm As New drabeRex.clsDocs
            If TForm.ShowTextEditor(Me.txtWhatTold.Text, "If not an eye witness, when and where was told about the incident", "") = 1 Then
                Me.txtWhatTold.Text = TForm.PlainText
            End If
            TForm = Nothing
        End If
    End Sub

    Private Sub btnEditComplain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditComplain.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsWitness.Count > 0 Then
            Dim TForm As New drabeRex.clsDocs
            If TForm.ShowTextEditor(Me.txtComplain.Text, "Did the injuried complain of any physical condition", "") = 1 Then
                Me.txtComplain.Text = TForm.PlainText
            End If
            TForm = Nothing
        End If
    End Sub

    Private Sub btnEditObject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditObject.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsWitness.Count > 0 Then
            Dim TForm As New drabeRex.clsDocs
            If TForm.ShowTextEditor(Me.txtObject.Text, "If any object was involved, describe the object", "") = 1 Then
                Me.txtObject.Text = TForm.PlainText
            End If
            TForm = Nothing
        End If
    End Sub
    'DB INTERACTION
    Private Sub dataActions(ByVal dAction As String)
        ' With no rows only AddNew may go on; the other actions need a current row, and dRec is
        ' read below only when rows exist.
        If Me.bsWitness.Count < 1 And dAction <> "AddNew" Then
            Exit Sub
        End If
        Dim dRec As DataRowView = Me.bsWitness.Current
        Dim Rcid As Integer = -1
        Dim rName As String = ""
        Dim Msg As String = ""
        If Me.bsWitness.Count > 0 Then
            Rcid = CInt(dRec("UniqueID"))
            Msg = "Do you really want to delete the selected record?"
        End If

        If dAction = "Remove" Then
            ' Admin or delete rights are needed; No is the default button, so pressing Enter keeps
            ' the record.
            If Rt_Admin = False AndAlso Rt_Delete = False Then
                NotAllowed()
                Exit Sub
            End If
            If MessageBox.Show(Msg, "Warning", MessageBoxButtons.YesNo, _
                 MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Me.Cursor = Cursors.WaitCursor
                ' RemoveCurrent marks the underlying DataRow deleted; the delete is sent to the
                ' database only when a later save runs taWitness.Update.
                Me.bsWitness.RemoveCurrent()
                Me.Cursor = Cursors.Default
            End If
        ElseIf dAction = "AddNew" Then
            Call AddNewRecord()
        ElseIf dAction = "EndEdit" Then
            If Rt_Edit = False Then
                ' Without edit rights the save is refused with a message, even though the save
                ' buttons may be enabled.
                NotAllowed()
                Exit Sub
            End If
            Try
                Me.Cursor = Cursors.WaitCursor
                ' EndEdit commits pending control edits into the row before Update, so the adapter
                ' sees the last typed values.
                Me.bsWitness.EndEdit()
                Me.taWitness.Update(Me.ObmeRelDataSet.Witness)
                Me.Cursor = Cursors.Default
            Catch Ex As Exception
                MessageBox.Show(Ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = Cursors.Default
            End Try
        ElseIf dAction = "CancelEdit" Then
            ' CancelEdit discards pending edits to the current item, including a row added by
            ' AddNew that has not been committed.
            Me.bsWitness.CancelEdit()
        Else
            MessageBox.Show("Invalid Data Action: " & dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Call UpdateDataControl()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub AddNewRecord()
        ' Only Yes adds a row; No and Cancel leave the data as it is.
        Dim A As DialogResult = MessageBox.Show("Do you want to create a new Witness Report?", "Add Record", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        If A = DialogResult.Yes Then
            Try
                ' AddNew returns the new item; finding it with IndexOf and setting Position makes
                ' it current, so the defaults below land on it.
                Me.bsWitness.Position = Me.bsWitness.IndexOf(Me.bsWitness.AddNew())
                Dim dRec As DataRowView = Me.bsWitness.Current
                ' The new row is tied to ParentUid, dated with the current time and given zero for
                ' its flag columns; it is not stored until the user saves.
                dRec("IncidentID") = Me.ParentUid
                dRec("RecDate") = Now()
                dRec("IncType") = 0
                dRec("SeenIncident") = 0
                dRec("ContinuedWorking") = 0
                dRec("ReportedRight") = 0

                'Last step is to focus on 1st Tab, and Txt Field.
                TabControl.SelectedTabPage = Me.tabDescription
                Me.txtEmployeeName.Focus()

            Catch Ex As Exception
                MessageBox.Show(Ex.Message, "Add Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        AddingRecord = False
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        dataActions("CancelEdit")
    End Sub

    Private Sub rbDBSaveChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBSaveChanges.ItemClick
        dataActions("EndEdit")
    End Sub

    ''' <summary>
    ''' A second save button shares the same path, so both go through the edit-rights check in
    ''' dataActions.
    ''' </summary>
    Private Sub rbSaveChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbDBDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        dataActions("Remove")
    End Sub

    Private Sub rbDBAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    ''' <summary>
    ''' Moves raise PositionChanged, whose handler refreshes the counter and button states.
    ''' </summary>
    Private Sub rbDBMoveFirst_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        Me.bsWitness.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        Me.bsWitness.MovePrevious()
    End Sub

    Private Sub rbDBMoveNext_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        Me.bsWitness.MoveNext()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        Me.bsWitness.MoveLast()
    End Sub


    Private Sub btnSelectWitness_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectWitness.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsWitness.Count > 0 Then
            Dim Lup As New zalsaRex.clsLookups
            ' When the employee lookup returns 1, its name, reference and title fill the witness
            ' fields of the current record.
            If Lup.ShowEmployees(SafeData.MainConnect(), True, False, "") = 1 Then
                Me.txtWitnessName.Text = Lup.recName
                Me.txtWitnessReference.Text = Lup.recRef
                Me.txtWitnessJob.Text = Lup.recTitle
            End If
            Lup = Nothing
        End If
    End Sub

    Private Sub rbAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbPrintPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        If Me.bsWitness.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            Dim dRec As DataRowView = Me.bsWitness.Current
            ' Prints the current report, identified by its UniqueID key.
            PrintByWitness(CInt(dRec("UniqueID")), True, False)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub SetHaveRecord(ByVal HaveRec As Boolean)
        Me.rbSaveChanges.Enabled = HaveRec
        Me.TabControl.Enabled = HaveRec
        Me.rbPrintPreview.Enabled = HaveRec
    End Sub

    Private Sub ApplyUserRights()
        ' Admins keep whatever enabled state the controls already have; for other users each
        ' button and group follows its own right.
        If Rt_Admin = True Then
            Exit Sub
        End If
        AllowUpdate = Rt_Edit
        Me.rbDBDelete.Enabled = Rt_Delete
        Me.rbDBAddNew.Enabled = Rt_New
        Me.rbAddNew.Enabled = Rt_New
        Me.rbDBSaveChanges.Enabled = AllowUpdate
        Me.rbDBSaveChanges.Enabled = Rt_Edit
        Me.rbSaveChanges.Enabled = Rt_Edit
        ' The records and print groups are hidden, not just disabled, when the matching right is
        ' missing.
        Me.rgRecords.Visible = Rt_Edit

        Me.rbPrintPreview.Enabled = Rt_Print
        Me.rgPrint.Visible = Rt_Print
        Me.rgRecords.Visible = Rt_Edit

    End Sub
End Class
