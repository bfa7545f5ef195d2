' Runs the properties maintenance form: on load it fills the typed dataset tables, applies the
' saved skin and grid layout, fills the quick-pick combos and applies the user's rights. The
' ribbon buttons drive record navigation and funnel add, delete, post and cancel through
' dataActions, which checks the rights flags before touching bsProperties and the table adapter.
' After each action UpdateDataControl recomputes the record caption and which navigation buttons
' are enabled from the binding position. When the current row changes, the dependent binding
' sources are filtered to its UniqueID and PropUid is set for the rest of the form.
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.Utils.Registry
Imports System.Data.SqlClient

Partial Public Class frmMainProperties
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub frmMainProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Get MC settings
        GetMCSet()

        ' Load datasets
        Me.taProperties.Fill(Me.MCMainDataSet.Properties)

        DevExpress.UserSkins.BonusSkins.Register()
        ' Bonus skins are registered first so that a stored skin name from that set resolves. The
        ' default argument is used only when no setting has been saved yet.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", DevExpress.LookAndFeel.UserLookAndFeel.Default.ToString)

        ' Load grid
        RefreshData()

        ' load tree menu
        LoadTreeView()

        ' Load the Grid Layout
        If GetSetting("Maintenance Coordinator", "Properties", "MainGrid", "RELOAD") = "RELOAD" Then
            ' The layout is restored only when the stored flag reads RELOAD; the flag is written
            ' back as RELOAD just below, so the next load restores it again unless the value is
            ' changed in between.
            gridLookup.MainView.RestoreLayoutFromRegistry(regKey)
        End If
        SaveSetting("Maintenance Coordinator", "Properties", "MainGrid", "RELOAD")

        ' The numeric arguments are passed through unchanged as the list keys for FillQuickCombo;
        ' the False flag is used the same way for every combo.
        FillQuickCombo(cboContactTitle, 6640, False)
        FillQuickCombo(cboItemDescription, 6620, False)
        FillQuickCombo(cboRoomArea, 6630, False)
        FillQuickCombo(cboClassification, 6610, False)
        FillQuickCombo(cboManufacturer, 6615, False)
        FillQuickCombo(cboSupplierName, 6625, False)
        FillQuickCombo(cboCountry, 6635, False)

        'Check the rights the user has to the forms components
        ApplyUserRights()

        Me.Activate()

    End Sub

    Private Sub RefreshData()

        ' The fills run in order inside one Try, so a failure stops the remaining tables from
        ' loading and leaves the TreeDocs filter unset.
        Try
            taProperties.Fill(Me.MCMainDataSet.Properties)
            taTreeDocs.Fill(Me.MCMainDataSet.TreeDocs)
            taSpecial.Fill(Me.MCMainDataSet.Special)
            taProp_Inventory.Fill(Me.MCMainDataSet.Prop_Inventory)
            taEquipment.Fill(Me.MCMainDataSet.Equipment)
            ' The filter is set after the fill so the documents list starts limited to rows whose
            ' FolderUID equals -10.
            bsTreeDocs.Filter = "FolderUID = -10"

        Catch exc As Exception
            MessageBox.Show(exc.Message, "Refresh Data Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Reloads only the TreeDocs table; the filter already set on bsTreeDocs is kept by the binding
    ''' source.
    ''' </summary>
    Private Sub RefreshTreeDocs()
        Try
            taTreeDocs.Fill(Me.MCMainDataSet.TreeDocs)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Refresh Tree Docs Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The four move handlers only shift bsProperties; caption and button state follow through the
    ''' position-changed handling.
    ''' </summary>
    Private Sub rbDBMoveFirst_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsProperties.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsProperties.MovePrevious()
    End Sub

    Private Sub rbDBMoveNext_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsProperties.MoveNext()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsProperties.MoveLast()
    End Sub
    Private Sub dataActions(ByVal dAction As String)
        ' With no rows, every action except AddNew is ignored, because the others need a current
        ' row.
        If bsProperties.Count < 1 And dAction <> "AddNew" Then
            Exit Sub
        End If
        Dim drv As System.Data.DataRowView = bsProperties.Current
        Dim selUid As Integer = -1
        Dim selDesc As String = ""
        Dim selMessage As String = ""
        If bsProperties.Count > 0 Then
            selUid = CInt(drv("UniqueID"))
            ' The description is cut to its first 100 characters so a long text does not swell the
            ' delete prompt.
            selDesc = Mid(drv("Description").ToString, 1, 100)
            selMessage = "Do you really want to delete the selected record?" & vbNewLine & vbNewLine & selDesc
        End If
        If dAction = "Remove" And Rt_Delete Then
            ' Button2 (No) is the default, so pressing Enter cancels the delete.
            If MessageBox.Show(selMessage, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Me.Cursor = Cursors.WaitCursor
                ' The row leaves the binding source only when DeleteProperty reports success; on
                ' False it stays visible and current.
                Dim res As Boolean = DeleteProperty(selUid)
                If res Then
                    bsProperties.RemoveCurrent()
                    ' Mono raises no PositionChanged here: the caption and filters follow the new current row.
                    bsProperties_PositionChanged1(bsProperties, EventArgs.Empty)
                End If
                Me.Cursor = Cursors.Default
            End If
        ElseIf dAction = "AddNew" And Rt_New Then
            Dim strInput As String
            strInput = InputBox("Enter the description of the new property in the space provided and click OK.", "Add Property", "New")
            If Trim(strInput) = "" Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            AddNewRecord(strInput)

        ElseIf dAction = "EndEdit" Then
            'end the edit
            If Not Rt_Edit Then Exit Sub
            Try
                ' EndEdit commits the pending edit into the DataTable first; without it Update
                ' would not see the changes made in the bound controls.
                bsProperties.EndEdit()
                taProperties.Update(Me.MCMainDataSet.Properties)
            Catch exc As Exception
                MessageBox.Show(exc.Message, "Update Properties Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = Cursors.Default
            End Try

        ElseIf dAction = "CancelEdit" Then
            ' Discards uncommitted edits of the current row only; changes already committed but
            ' not yet saved stay in the table.
            bsProperties.CancelEdit()
        Else
            MessageBox.Show("Invalid Data Action: " & dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        UpdateDataControl()

        Me.Cursor = Cursors.Default
    End Sub
    Private Sub AddNewRecord(ByVal NewName As String)
        Dim currPos As Integer
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim newUid As Integer
        Try
            ' AddNew returns the new row view; its index is made the position so the Description
            ' assignment below hits the new row.
            Me.bsProperties.Position = Me.bsProperties.IndexOf(Me.bsProperties.AddNew())
            newUid = -1
            ' Set check all fields with a default value 
            Dim drv As System.Data.DataRowView = bsProperties.Current
            drv("Description") = NewName
            currPos = bsProperties.Position
            bsProperties.EndEdit()
            ' Update inserts the row, and the Fill that follows reloads the table so the row
            ' carries the values the database assigned, such as its UniqueID.
            taProperties.Update(Me.MCMainDataSet.Properties)
            taProperties.Fill(Me.MCMainDataSet.Properties)
            ' The saved position is reapplied after the refill, but the reload may reorder rows,
            ' hence the check below.
            bsProperties.Position = currPos
            Me.tabControl.SelectedTabPageIndex = 1
            txtDescription.Text = NewName
            lblCurrentRecord.Caption = NewName
            If CType(bsProperties.Current, System.Data.DataRowView)("Description") <> NewName Then
                ' Find returns the first row with that description, so with duplicate descriptions
                ' the position may land on an older record.
                Me.bsProperties.Position = bsProperties.Find("Description", NewName)
            End If

        Catch ex As Exception
            Dim sMessage As String = "Add New Record Error" & vbNewLine & vbNewLine & ex.Message
            sMessage = "Adding New Item Error:" & vbNewLine
            sMessage &= ex.Message & vbNewLine & vbNewLine
            sMessage &= "Module: frmIssues" & vbNewLine
            sMessage &= "Routine: AddNewRecord"
            MessageBox.Show(sMessage, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub UpdateDataControl()

        ' x is the 1-based record number; an empty source gives Position -1, so the caption reads
        ' "Record 0 of 0".
        Dim x As Integer
        x = bsProperties.Position + 1
        lblRecordxOFx.Caption = "Record " + x.ToString + " of " + bsProperties.Count.ToString
        If bsProperties.Count > 0 Then
            ' With 5 rows, position 0 gives x = 1: First and Previous are disabled while Next and
            ' Last stay enabled; position 4 gives x = 5, which disables Next and Last. A single
            ' row disables all four.
            If x < 2 Then
                rbDBMoveFirst.Enabled = False
                rbDBMovePrevious.Enabled = False
            Else
                rbDBMoveFirst.Enabled = True
                rbDBMovePrevious.Enabled = True
            End If
            If x >= bsProperties.Count Then
                rbDBMoveLast.Enabled = False
                rbDBMoveNext.Enabled = False
            Else
                rbDBMoveLast.Enabled = True
                rbDBMoveNext.Enabled = True
            End If
            rbDBCancel.Enabled = True
            rbDBDelete.Enabled = True
            rbDBPost.Enabled = True
        Else
            rbDBMoveFirst.Enabled = False
            rbDBMovePrevious.Enabled = False
            rbDBMoveLast.Enabled = False
            rbDBMoveNext.Enabled = False
            rbDBDelete.Enabled = False
            rbDBCancel.Enabled = False
            rbDBDelete.Enabled = False
            rbDBPost.Enabled = False
        End If
    End Sub
    Private Sub rbDBAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbDBDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        dataActions("Remove")
    End Sub

    Private Sub rbDBPost_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBPost.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbDBCancel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancel.ItemClick
        dataActions("CancelEdit")
    End Sub

    Private Sub rbAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbSaveChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        SaveAll()
    End Sub
    ''' <summary>
    ''' The properties row is committed before the related tables are saved, in the order specials,
    ''' inventory, then tree documents.
    ''' </summary>
    Private Sub SaveAll()
        dataActions("EndEdit")
        SaveSpecials()
        SaveInventory()
        SaveTreeDocs()
    End Sub

    Private Sub bsProperties_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Display total records - current position.
        On Error GoTo L0
        If bsProperties.Count > 0 Then
            Dim iUid As Integer = 0
            Dim row As System.Data.DataRowView = bsProperties.Current
            ' PropUid holds the current property's id for use by other parts of the form.
            PropUid = CInt(row.Item("UniqueID"))
            If Not IsDBNull(row.Item("Description")) Then
                lblCurrentRecord.Caption = CStr(row.Item("Description"))
            Else
                lblCurrentRecord.Caption = ""
            End If
            ' For UniqueID 42 the filters become "ParentID = 42", "PropertyID = 42" and "ParentUID
            ' = '42'"; the inventory key is compared as quoted text.
            bsSpecial.Filter = "ParentID = " & row.Item("UniqueID").ToString
            bsAssets.Filter = "PropertyID = " & row.Item("UniqueID").ToString
            bsInventory.Filter = "ParentUID = '" & row.Item("UniqueID").ToString & "'"
            ' The buttons are refreshed only when a row exists; with no rows the caption changes
            ' but the button state is left as it was.
            UpdateDataControl()
        Else
            lblCurrentRecord.Caption = "No Current Record"
        End If
L0:
    End Sub


End Class
