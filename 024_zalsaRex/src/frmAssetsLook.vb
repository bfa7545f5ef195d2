' Lets the user browse, edit, add and delete Equipment records in a grid with a details tab, and
' can hand one chosen asset back to the calling form. The caller calls LoadandConnect before the
' form loads, because Load runs RefreshData, which opens connections with the stored connection
' string to fill the bound table and the three combo lists. The HasChanges flag is set by edits,
' adds and deletes, cleared after a successful save, and checked before closing or accepting. The
' grid layout is stored in the registry, and a one-shot setting decides whether it is restored at
' startup.
Option Explicit On
Imports System.Data.OleDb

Public Class frmAssetsLook
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set by the binding source's AddingNew event so that the next PositionChanged knows the new
    ''' current row still needs its default values.
    ''' </summary>
    Private AddingRecord As Boolean = False
    ''' <summary>
    ''' Set by keystrokes, adds and deletes, and cleared only after SaveChanges succeeds; the close
    ''' and accept prompts depend on it.
    ''' </summary>
    Private HasChanges As Boolean = False


    ''' <summary>
    ''' Connection string for every direct database call on this form; it stays empty until
    ''' LoadandConnect runs.
    ''' </summary>
    Dim MainConnect As String = ""
    ''' <summary>
    ''' ItemType value passed to FillQuickAssignCombo to select the location list rows from
    ''' QuickAssign.
    ''' </summary>
    Const Gen_Location As Short = 10
    Const Gen_Class As Short = 20
    Const Asset_Maker As Short = 6602
    ''' <summary>
    ''' Registry path for saving and restoring the grid's main view layout.
    ''' </summary>
    Dim regKey As String = "Maintenance Coordinator\AssetsLookup\Layouts\MainLayout"


    ''' <summary>
    ''' Closing is allowed unless there are unsaved changes and the user answers No. No is the
    ''' default button, so pressing Enter keeps the form open.
    ''' </summary>
    Private Sub frmAssetsLook_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If HasChanges Then
            Dim result As Integer

            result = MessageBox.Show("You have unsaved changes. Do you still want to exit?", _
                                       "Unsaved Information", MessageBoxButtons.YesNo, _
                                       MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = DialogResult.No Then
                e.Cancel = True   ' Cancel the Closure.
            End If
        End If

    End Sub

    Private Sub frmAssetsLook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.GridView1.OptionsView.ShowAutoFilterRow = True

        RefreshData()

        'Restore Layout
        Dim ck As String = GetSetting("Maintenance Coordinator", "AssetsLookup", "MainGrid", "RELOAD")
        ' A layout is restored only when the stored flag reads RELOAD, which is also the default
        ' when the setting is missing. The flag is then written back as RELOAD, so a RESET request
        ' skips the restore once and normal restores resume on the next start.
        If ck = "RELOAD" Then Me.gridAssets.MainView.RestoreLayoutFromRegistry(regKey)
        SaveSetting("Maintenance Coordinator", "AssetsLookup", "MainGrid", "RELOAD")

        bsAssets.Sort = "Description"

    End Sub
    ''' <summary>
    ''' Refills the Equipment table first and then the three combos. Each part has its own Try, so a
    ''' failed fill still lets the combos load.
    ''' </summary>
    Private Sub RefreshData()
        Try
            Me.taEquipment.Fill(Me.MCMainDataSet.Equipment)
            ' The in-service filter is applied only while its checkbox is visible; details-only
            ' mode hides that checkbox, so this does not replace the single-record EquipID filter.
            If ckInserviceOnly.Visible Then bsAssets.Filter = "Inservice = 'True'"
        Catch ex As Exception
            Dim mymessage As String = ex.Message & vbCrLf & vbCrLf & MainConnect
            MessageBox.Show(mymessage, "Refreash Data", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' All three combo fills share one Try, so if the first one fails to connect, the other two
        ' are not filled.
        Try
            FillQuickAssignCombo(cboLocation, Gen_Location)
            FillQuickAssignCombo(cboManufacturer, Asset_Maker)
            ' Only the classification list gets a leading blank entry, so the user can pick an
            ' empty classification.
            FillQuickAssignCombo(cboClassification, Gen_Class, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fill Quick (Refresh)", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Must run before the form loads, since MainConnect is read during Load. A read-only dialog
    ''' hides the navigator's editing buttons, disables layout saving and disables the whole details
    ''' panel. A non-blank DetailsUID switches to single-record view; otherwise LookupOnly hides the
    ''' details tab.
    ''' </summary>
    Public Sub LoadandConnect(ByVal strConnect As String, ByVal dialogReadOnly As Boolean, Optional ByVal LookupOnly As Boolean = False, Optional DetailsUID As String = "")
        MainConnect = strConnect

        If dialogReadOnly Then
            Dim buttons As DevExpress.XtraEditors.DataNavigatorButtons
            buttons = Me.dataEquipment.Buttons
            buttons.Remove.Visible = False
            buttons.Append.Visible = False
            buttons.EndEdit.Visible = False
            buttons.CancelEdit.Visible = False
            buttons = Nothing

            rbGridReset.Enabled = False
            rbGridSave.Enabled = False

            Me.PanelControl1.Enabled = False

        End If

        If Trim(DetailsUID) <> "" Then
            LoadDetailsOnly(DetailsUID)
        Else
            If LookupOnly Then
                tabDetails.PageVisible = False
            End If

        End If

        bsAssets.Sort = "Description"
    End Sub

    ''' <summary>
    ''' Shows one record with its fields locked. The binding source is filtered to the given
    ''' EquipID, the lookup tab, navigator and filter checkboxes are hidden, and only Cancel stays
    ''' usable.
    ''' </summary>
    Public Sub LoadDetailsOnly(ByVal RecID As String)
        Dim mydb As String = GetSetting("MC", "Temp", "Connect")
        AutoReset(mydb, "Equipment", "EquipID")
        bsAssets.Filter = "EquipID = " & RecID
        tabLookup.PageVisible = False
        tabDetails.PageVisible = True
        dataEquipment.Visible = False
        ckFilterRow.Visible = False
        ckInserviceOnly.Visible = False

        btnAccept.Visible = False

        ' Only controls placed directly on PanelControl1 are visited; controls inside nested
        ' containers are not changed.
        For Each cntrl In Me.PanelControl1.Controls
            SetReadOnly(cntrl)
        Next

        ' Runs after the loop because SetReadOnly hides every SimpleButton it meets, and Cancel
        ' stays available as the way out.
        btnCancel.Enabled = True

    End Sub
    ''' <summary>
    ''' A SimpleButton is hidden and a standard TextBox is made read-only. Every other control type,
    ''' including the DevExpress editors, is left as it is.
    ''' </summary>
    Private Sub SetReadOnly(ByVal ctrl As Control)
        Dim mycntrl As TextBox
        Dim mybtn As DevExpress.XtraEditors.SimpleButton

        If TypeOf ctrl Is DevExpress.XtraEditors.SimpleButton Then
            mybtn = CType(ctrl, DevExpress.XtraEditors.SimpleButton)
            mybtn.Visible = False

        ElseIf TypeOf ctrl Is TextBox Then
            mycntrl = CType(ctrl, TextBox)
            mycntrl.ReadOnly = True

        End If

    End Sub


#Region "Equipment Data"
    ''' <summary>
    ''' Called from PositionChanged once the binding source has moved onto a newly appended row. It
    ''' fills that row's defaults and opens the details tab with the cursor in the description box.
    ''' </summary>
    Private Sub AddAsset()
        '------------------------------------------------------
        '   Data routine
        '------------------------------------------------------        
        Dim mydrv As DataRowView

        ' Cleared first so that position changes raised while filling in the defaults do not call
        ' this method again.
        AddingRecord = False

        HasChanges = True

        Try
            mydrv = CType(bsAssets.Current, DataRowView)
            mydrv("Description") = "New Asset"
            mydrv("InService") = True
            mydrv("MeterValue") = 0
            TabControl1.SelectedTabPage = tabDetails
            txtDescription.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Asset Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub
    ''' <summary>
    ''' Remove is marked handled so the navigator does not delete the row itself; DeleteRecord asks
    ''' first and deletes from the database directly. Append is left to the navigator's default
    ''' handling. EndEdit saves the whole table, and HasChanges is cleared only when the save does
    ''' not throw.
    ''' </summary>
    Private Sub dataAssets_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataEquipment.ButtonClick
        'When the user clicks a button, this variable will take on the 
        'of the equivalent ControlNavigatorButtonType enumeration member.
        'reference: http://help.devexpress.com/#WindowsForms/CustomDocument1154

        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            DeleteRecord()

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            Try
                ' Save changes made to data
                SaveChanges()

                HasChanges = False
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Removes the current asset from the bound table and from the database, after the user
    ''' confirms with the asset's description shown in the prompt.
    ''' </summary>
    Private Sub DeleteRecord()
        Dim mydrv As DataRowView
        Dim EquipGuid As Integer
        Dim myDesc As String
        Dim message As String

        If bsAssets.Count < 1 Then Exit Sub
        mydrv = CType(bsAssets.Current, DataRowView)
        EquipGuid = CType(mydrv("EquipID"), Integer)
        myDesc = mydrv("Description").ToString()
        message = "Do you really want to delete the selected asset?" & vbCrLf & vbCrLf & myDesc

        Try
            If MessageBox.Show(message, "Warning", MessageBoxButtons.YesNo, _
                      MessageBoxIcon.Warning) = DialogResult.Yes Then
                HasChanges = True
                bsAssets.RemoveCurrent()
                ' When the direct database delete succeeds, AcceptChanges drops the row's pending
                ' deletion, so a later SaveChanges does not try to delete it again.
                If DelEquipment(CType(mydrv("EquipID"), Integer)) Then mydrv.Row.AcceptChanges()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Returns True only when the DELETE ran. If the ID is no longer in the table, Rows(0) throws
    ''' before the DELETE runs, the error is shown and the function returns False.
    ''' </summary>
    Private Function DelEquipment(ByVal AssetID As Integer) As Boolean
        DelEquipment = False

        Me.Cursor = Cursors.WaitCursor

        Dim mycon As String = MainConnect
        Dim mysql As String = "SELECT EquipID FROM Equipment WHERE EquipID = " & AssetID.ToString
        ' The ID is sent as a positional OleDb parameter, which fills the ? placeholder.
        Dim mysql_del As String = "DELETE FROM Equipment WHERE EquipID = ?"

        'Get data for the passed EquipID to delete
        Dim mydad As New OleDb.OleDbDataAdapter(mysql, mycon)
        Dim mydt As New DataTable("Equipment")
        mydad.Fill(mydt)

        Dim mycb As OleDb.OleDbCommand
        Dim myconx As New OleDb.OleDbConnection(mycon)
        myconx.Open()
        mycb = New OleDb.OleDbCommand(mysql_del, myconx)
        mycb.Parameters.AddWithValue("AssetID_del", AssetID)

        Try
            Dim drv As DataRow = mydt.Rows(0)
            mycb.ExecuteNonQuery()
            ' AcceptChanges leaves the fetched copy unchanged, so the adapter update that follows
            ' has no row changes from it to send.
            drv.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Asset Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            myconx.Close()
            Me.Cursor = Cursors.Default
            Exit Function
        End Try
        Try
            mydad.Update(mydt)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Asset Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myconx.Close()
            Me.Cursor = Cursors.Default
        End Try

        DelEquipment = True

    End Function
#End Region
#Region "ButtonClicks and Navigator"

    ''' <summary>
    ''' Returns the selection to the caller through tags: the EquipID in the form's Tag, the
    ''' Description in btnAccept.Tag and the Reference in btnCancel.Tag, which is empty when the
    ''' Reference is null. The form is hidden, not closed, so the caller can still read these
    ''' values; hiding does not raise FormClosing, which is why the unsaved-changes prompt is
    ''' repeated here.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Dim mydrv As DataRowView
        Dim EquipID As Integer
        Dim Ref As String
        Dim Desc As String

        If bsAssets.Count < 1 Then Exit Sub      'This is dangerous

        If HasChanges Then
            Dim result As Integer

            result = MessageBox.Show("You have unsaved changes. Do you still want to exit?", _
                                       "Unsaved Information", MessageBoxButtons.YesNo, _
                                       MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = DialogResult.No Then
                Exit Sub
            End If
        End If

        mydrv = CType(bsAssets.Current, DataRowView)
        EquipID = CInt(mydrv("EquipID"))
        Desc = mydrv("Description").ToString()

        If Not IsDBNull(mydrv("Reference")) Then
            Ref = CType(mydrv("Reference"), String)
        Else
            Ref = ""
        End If

        Me.Tag = EquipID
        Me.DialogResult = Windows.Forms.DialogResult.OK
        btnAccept.Tag = Desc
        btnCancel.Tag = Ref
        Me.Hide()

    End Sub
    ''' <summary>
    ''' Fires before the binding source moves onto the new row, so the flag is already set when
    ''' PositionChanged runs for that row.
    ''' </summary>
    Private Sub bsAssets_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsAssets.AddingNew
        AddingRecord = True
    End Sub

    Private Sub bsAssets_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsAssets.PositionChanged
        Dim mydrv As DataRowView

        If AddingRecord Then
            AddAsset()
        End If

        ' Position is -1 when the filtered list is empty. A null Description leaves the label with
        ' its previous text.
        If bsAssets.Position < 0 Then
            lblCurrentRecord.Text = "No Current Record"
        Else
            mydrv = CType(bsAssets.Current, DataRowView)
            If Not IsDBNull(mydrv("Description")) Then
                lblCurrentRecord.Text = CType(mydrv("Description"), String)
            End If
        End If

    End Sub

#End Region
#Region "Check Reference"
    ''' <summary>
    ''' Checks the Reference as typed in the text box, even if it has not been saved, against the
    ''' stored Equipment rows, leaving out the current record's own ID.
    ''' </summary>
    Private Sub btnCheckReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckReference.Click
        Dim mydrv As DataRowView
        Dim Ref As String
        Dim RefAvailable As Boolean

        If bsAssets.Count < 1 Then Exit Sub      'This is dangerous
        mydrv = CType(bsAssets.Current, DataRowView)

        Ref = Trim(txtReference.Text)
        If Ref = "" Then
            MessageBox.Show("There is no 'Reference' entered to test against. Action aborted.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        RefAvailable = UniqueReference(Ref, CInt(mydrv("EquipID")))

        If RefAvailable Then
            MessageBox.Show("The 'Reference' is unique. No other matches were found.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("WARNING: The 'Reference' is NOT unique. One or more matches were found.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub
    ''' <summary>
    ''' Returns True only when no stored row has this Reference, or every row that has it carries
    ''' IDGuid. Example: if PUMP00001 is stored only on record 42, checking it for 42 gives True and
    ''' checking it for 7 gives False. A negative ID, a blank reference, a failed connection or a
    ''' read error all give False, and GiveFeedback decides whether a message is shown.
    ''' </summary>
    Private Function UniqueReference(ByVal IDtoCheck As String, ByVal IDGuid As Integer, Optional ByVal GiveFeedback As Boolean = True) As Boolean
        UniqueReference = False

        If IDGuid < 0 Then
            If GiveFeedback Then MessageBox.Show("There is no key element supplied to test the Reference against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If
        If Trim(IDtoCheck) = "" Then
            If GiveFeedback Then MessageBox.Show("There is no valid 'Reference' supplied to test against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If
        Dim mySql As String = "SELECT * FROM Equipment WHERE Reference = ?"
        Dim ConnStr As String = MainConnect

        Dim ConnDB As New OleDbConnection(ConnStr)
        Try
            ConnDB.Open()
        Catch ex As Exception
            If GiveFeedback Then MessageBox.Show(ex.Message, "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        Dim comDB As New OleDbCommand(mySql, ConnDB)
        comDB.Parameters.AddWithValue("Reference", IDtoCheck)
        Dim DR As OleDbDataReader = comDB.ExecuteReader

        If DR.HasRows Then
            Try
                While DR.Read
                    ' The first row that belongs to a different record is enough to decide the
                    ' result, so the reader is closed and the function returns False right away.
                    If DR("EquipID") <> IDGuid Then
                        DR.Close()
                        ConnDB.Close()
                        Exit Function
                    End If
                End While
            Catch ex As Exception
                If GiveFeedback Then MessageBox.Show(ex.Message, "Check Reference ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                DR.Close()
                ConnDB.Close()
                Exit Function
            End Try
        End If

        DR.Close()
        ConnDB.Close()

        UniqueReference = True


    End Function

    ''' <summary>
    ''' Builds a reference from the first four cleaned letters of the description plus a five-digit
    ''' counter, and tries counters from 1 upward until UniqueReference accepts one. For example,
    ''' the description Pump Motor 3 gives PUMP00001, then PUMP00002 if that one is already in use.
    ''' Any failure in UniqueReference counts as not unique here, because feedback is turned off.
    ''' </summary>
    Private Sub btnAutoID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoID.Click
        Dim mydrv As DataRowView
        Dim EquipID As Integer
        Dim CntStr As String
        Dim RefStr As String
        Dim FinalRef As String
        Dim RefOK As Boolean
        Dim cnt As Integer

        If Trim(txtReference.Text) <> "" Then
            Dim Chk As Integer = System.Windows.Forms.MessageBox.Show("Do you want to overwrite the existing Reference with a new one?", "Replace Reference", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            ' Both No and Cancel keep the existing reference.
            If Chk <> System.Windows.Forms.DialogResult.Yes Then Exit Sub
        End If

        Try
            mydrv = CType(bsAssets.Current, DataRowView)
            EquipID = CInt(mydrv("EquipID"))

            cnt = 0
            RefStr = CleanReference(Me.txtDescription.Text)
            cnt = 0
            Do
                cnt = cnt + 1
                CntStr = Format(cnt, "00000")
                FinalRef = RefStr & CntStr
                ' The current record's own ID is excluded, so a reference it already holds counts
                ' as available to it.
                RefOK = UniqueReference(FinalRef, EquipID, False)
                If RefOK = True Then Exit Do
            Loop Until cnt > 99999

            Me.txtReference.Text = FinalRef

        Catch ex As Exception
            MessageBox.Show("Please save your changes and try again.", "Auto Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

    Private Sub txtDescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescription.KeyPress
        HasChanges = True

    End Sub
    Private Sub txtManufacturer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        HasChanges = True

    End Sub

    Private Sub ModelNoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ModelNoTextBox.KeyPress

        HasChanges = True

    End Sub

    Private Sub SerialNoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SerialNoTextBox.KeyPress
        HasChanges = True

    End Sub

    Private Sub MeterValueTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MeterValueTextBox.KeyPress
        HasChanges = True

    End Sub


    ''' <summary>
    ''' Removes leading digits, removes spaces and returns the first four characters in upper case.
    ''' Example: Pump Motor 3 has no leading digit and becomes PumpMotor3, so the result is PUMP. A
    ''' result may be shorter than four characters, and a blank description gives an empty prefix.
    ''' </summary>
    Private Function CleanReference(ByVal StrToClean As String) As String
        Dim TmpStr As String = Trim(StrToClean)
        Dim loc As Integer
        Dim i As Integer

        For i = 1 To Len(TmpStr)
            If Not IsNumeric(Mid(TmpStr, i, 1)) Then
                TmpStr = Mid(TmpStr, i, Len(TmpStr))
                Exit For
            Else
                TmpStr = Trim(TmpStr)
                ' While the string is still longer than five characters, a leading character below
                ' code 65 (digits and most punctuation) is dropped one at a time. The loop index
                ' keeps moving forward while the string gets shorter.
                If Asc(Mid(TmpStr, 1, 1)) < 65 And Len(TmpStr) > 5 Then TmpStr = Mid(TmpStr, 2, Len(TmpStr))
            End If
        Next

        Do
            loc = InStr(1, TmpStr, " ")
            If loc > 1 Then
                TmpStr = Mid(TmpStr, 1, loc - 1) & Mid(TmpStr, loc + 1, Len(TmpStr))
                TmpStr = Trim(TmpStr)
            End If
        Loop Until loc < 2 Or Len(TmpStr) < 5

        Return UCase(Mid(TmpStr, 1, 4))

    End Function

    Private Sub ckFilterRow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckFilterRow.CheckedChanged
        GridView1.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked

    End Sub

    Private Sub ckInserviceOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckInserviceOnly.CheckedChanged
        ' RemoveFilter clears any filter on the binding source, not only the in-service one.
        If ckInserviceOnly.Checked Then
            bsAssets.Filter = "Inservice = 'True'"
        Else
            bsAssets.RemoveFilter()
        End If

    End Sub

#Region "General Combos"
    ''' <summary>
    ''' Clears the combo, adds an optional blank first entry, then adds each non-null QItem of the
    ''' given ItemType in the query's QItem order. A connection failure is rethrown to the caller.
    ''' </summary>
    Private Sub FillQuickAssignCombo(ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, _
                                     ByVal QuickAssignType As Short, _
                                     Optional ByVal IncludeBlank As Boolean = False)

        Dim mysql As String = "SELECT * FROM QuickAssign WHERE ItemType = " & _
        QuickAssignType.ToString & _
        " ORDER BY QItem"

        Dim ConnStr As String = MainConnect

        Dim myconx As New OleDb.OleDbConnection(ConnStr)
        Try
            myconx.Open()
        Catch ex As Exception
            Throw ex
        End Try

        Dim mycb As New OleDb.OleDbCommand(mysql, myconx)
        Dim mydr As OleDb.OleDbDataReader = mycb.ExecuteReader

        cbo.Properties.Items.Clear()
        If IncludeBlank Then
            cbo.Properties.Items.Add("")
        End If

        If mydr.HasRows Then
            While mydr.Read
                If Not IsDBNull(mydr("QItem")) Then
                    cbo.Properties.Items.Add(mydr("QItem"))
                End If
            End While
        End If

        mydr.Close()

        myconx.Close()

    End Sub

#End Region


    Private Sub gridAssets_DoubleClick(sender As Object, e As System.EventArgs) Handles gridAssets.DoubleClick
        TabControl1.SelectedTabPage = tabDetails
    End Sub

    Private Sub gridAssets_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridAssets.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' MousePosition is in screen coordinates, which is what ShowPopup expects here.
            Me.GridPopupMenu.ShowPopup(MousePosition)
        End If

    End Sub

    Private Sub rbGridPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick
        If Not gridAssets.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Exit Sub
        End If

        ' Opens the Preview window.
        gridAssets.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Only Yes writes RESET; the form's Load reads it at the next startup and skips the saved
    ''' layout that one time.
    ''' </summary>
    Private Sub rbGridReset_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick
        'Added in a 'Restore to Defaults' button for the main grid to help prevent layout errors
        Dim result As Integer
        Dim msg As String

        msg = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf & _
              "WARNING: Any customization will be lost."

        result = MessageBox.Show(msg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)

        If result = DialogResult.Yes Then
            SaveSetting("Maintenance Coordinator", "AssetsLookup", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If


    End Sub

    Private Sub rbGridSave_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick
        ' Overwrites the stored layout; Load restores it on later starts unless a reset is
        ' pending.
        gridAssets.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub dataEquipment_Click(sender As System.Object, e As System.EventArgs) Handles dataEquipment.Click

    End Sub

    ''' <summary>
    ''' Writes every pending insert, update and delete in the in-memory Equipment table through a
    ''' command builder based on SELECT *. Errors are rethrown, so the navigator handler shows them
    ''' and HasChanges stays set.
    ''' </summary>
    Private Sub SaveChanges()
        Dim mysqlEquip As String = "SELECT * FROM Equipment"
        Dim myDataAdapter As New OleDb.OleDbDataAdapter(mysqlEquip, modLookups.cConnString)

        ' Need these to write back data
        Dim myCommandBuilder As OleDb.OleDbCommandBuilder
        myCommandBuilder = New OleDb.OleDbCommandBuilder(myDataAdapter)

        Try


            ' Commits the current row's pending edit into the table before the update; without
            ' this step, the last edit would not be saved.
            bsAssets.EndEdit()

            myDataAdapter.UpdateCommand = myCommandBuilder.GetUpdateCommand()
            myDataAdapter.DeleteCommand = myCommandBuilder.GetDeleteCommand()
            myDataAdapter.InsertCommand = myCommandBuilder.GetInsertCommand()

            myDataAdapter.Update(Me.MCMainDataSet, "Equipment")

        Catch ex As Exception
            Throw

        End Try

    End Sub

End Class
