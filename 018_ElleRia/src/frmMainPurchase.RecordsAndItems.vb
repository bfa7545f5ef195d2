' Loads the purchase-order form's settings and data, and keeps the purchase record list, its
' navigation buttons and its child lists (items, attachments and special records) in step. Each
' ribbon action button goes through dataActions. New records come either from the wizard or from
' AddNewRecord, which saves the row at once so it gets a UniqueID. Whenever the current purchase
' changes, bsPurchase_CurrentChanged stores that UniqueID in POuid, refilters the child binding
' sources by it and refreshes the name text boxes. Adding a PO item needs a saved purchase (POuid
' of 1 or more) and marks the chosen part as on order; removing an item clears that mark.
Imports DevExpress.XtraCharts
Imports C1.C1Report
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Reflection
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports System.Windows.Forms
Imports System.Data
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraSpellChecker
Imports System.Data.OleDb
Imports drabeRex.clsDocs
Imports zalsaRex.clsLookups
Imports selveZa.clsModules
Imports fenraLio.clsMail
Imports DevExpress.XtraBars
Imports DALTATOPreview
Partial Public Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Registry settings and skin come first, then RefreshData loads the tables, and only after
    ''' that are labels, grid layout and combo lists set up; ApplyUserRights runs last, after every
    ''' other control has been filled.
    ''' </summary>
    Private Sub ucPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        '*** LOAD SETTINGS

        ' read mc settings from registry
        GetMCSet()



        '*** SKIN LOOK AND FEEL
        DevExpress.UserSkins.BonusSkins.Register()
        Dim CurrentSkin As DevExpress.LookAndFeel.UserLookAndFeel = DevExpress.LookAndFeel.UserLookAndFeel.Default
        ' When no skin is stored in the registry, the name falls back to the ToString text of the
        ' default look-and-feel.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", CurrentSkin.ToString)

        ' The Home ribbon page and the first tab of both tab controls are shown at start; adding a
        ' record later switches TabControl to index 1.
        RibbonControl1.SelectedPage = rpageHome
        TabControl.SelectedTabPageIndex = 0
        tabSpecial.SelectedTabPageIndex = 0


        ' refresh data
        RefreshData()


        '*** GET USER FIELD LABELS
        Dim lbl1 As String = ""
        Dim lbl2 As String = ""
        Dim lbl3 As String = ""
        Dim lbl4 As String = ""
        ' The four strings start empty and are handed to GetUserFields before being copied into
        ' the user-field labels.
        GetUserFields(lbl1, lbl2, lbl3, lbl4)

        lblUser1.Text = lbl1
        lblUser2.Text = lbl2
        lblUser3.Text = lbl3
        lblUser4.Text = lbl4


        '*** SETUP SEARCH GRID LAYOUT
        If GetSetting("Maintenance Coordinator", "Purchase", "MainGrid", "RELOAD") = "RELOAD" Then
            gridLookup.MainView.RestoreLayoutFromRegistry(regKey)
        End If
        SaveSetting("Maintenance Coordinator", "Purchase", "MainGrid", "RELOAD")

        '*** FILL account dropdown
        FillAccounts()

        '*** Load Quick Fill Data
        FillPOQuick(cboProject, 5018, True)
        FillPOQuick(cboCostCenter, 5002, True)
        FillPOQuick(cboClassification, 5000, True)
        FillPOQuick(cboTerms, 5006, True)
        FillPOQuick(cboFOB, 5008, True)
        FillPOQuick(cboCarrier, 5004, True)
        FillPOQuick(cboDepartment, 5022, True)
        FillPOQuick(cboUsedOn, 5024, True)


        '*** APPLY USER SECURITY
        ApplyUserRights()

        Activate()
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Refills every table, then applies the purchase filter and the sorts, so the filter acts on
    ''' fresh rows. A failure in any fill other than Attachments skips the remaining fills and
    ''' UpdateDataControl, and shows the error with the connection string.
    ''' </summary>
    Public Sub RefreshData()

        Try
            Cursor = Cursors.WaitCursor

            taPurchase.Fill(ZalroZaDataSet.Purchase)
            taPOItems.Fill(ZalroZaDataSet.POItems)
            Try
                ' An Attachments fill failure is swallowed so the rest of the refresh still runs;
                ' the message appears only when the command line is "DevTester".
                taAttachments.Fill(ZalroZaDataSet.Attachments)
            Catch ex As Exception
                If Command() = "DevTester" Then
                    Dim MSG As String = ex.Message & vbCrLf & vbCrLf & My.Settings.ZalroZaConnectionString

                    MessageBox.Show(MSG, "Refresh Data-Programming", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End Try

            taSpecial.Fill(ZalroZaDataSet.Special)
            taEmployees.Fill(MCMainDataSet.Employees)

            ' Only purchase records with a Status below 3 are listed, ordered by PONum and then
            ' PODate.
            bsPurchase.Filter = "Status < 3"
            bsPurchase.Sort = "PONum, PODate"
            bsPOItems.Sort = "ItemNo, ItemID"

            UpdateDataControl()

            Cursor = Cursors.Default
        Catch ex As Exception
            Dim MSG As String = ex.Message & vbCrLf & vbCrLf & My.Settings.ZalroZaConnectionString

            MessageBox.Show(MSG, "Refresh Data", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        ' Resets the cursor whether or not the refresh failed, because the error path skips the
        ' reset inside the Try.
        Cursor = Cursors.Default

    End Sub

#End Region

#Region " Record Navigation "
    ''' <summary>
    ''' The navigation handlers only move bsPurchase; its CurrentChanged handler then updates the
    ''' buttons, the child filters and the display.
    ''' </summary>
    Private Sub rbDBMoveFirst_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick

        bsPurchase.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick

        bsPurchase.MovePrevious()
    End Sub

    Private Sub rbDBMoveNext_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick

        bsPurchase.MoveNext()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick

        bsPurchase.MoveLast()
    End Sub

#End Region

#Region "Data Date Control "

    ''' <summary>
    ''' Accepts "AddNew", "Remove", "EndEdit" and "CancelEdit"; any other string shows an error.
    ''' When the list is empty, only "AddNew" gets past the first check.
    ''' </summary>
    Private Sub dataActions(ByVal dAction As String)
        ' ADD, REMOVE,  CANCELEDIT,  ENDEDIT

        If bsPurchase.Count < 1 And dAction <> "AddNew" Then
            Exit Sub
        End If

        'Current Record
        Dim drv As DataRowView = CType(bsPurchase.Current, DataRowView)

        Dim recUID As Integer = -1

        Dim recName As String = ""
        Dim delMSG As String = ""


        'get company info
        If bsPurchase.Count > 0 Then
            recUID = CInt(drv("UniqueID"))
            ' Mid keeps at most the first 100 characters of PONum for the delete prompt.
            recName = Mid(CStr(drv("PONum")), 1, 100)
            delMSG = "Do you really want to delete the selected record?" & vbCrLf & vbCrLf & recName
        End If

        Select Case dAction
            Case "Remove"

                ' The default button is No, so pressing Enter keeps the record.
                If MessageBox.Show(delMSG, "Warning", MessageBoxButtons.YesNo, _
                  MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                Me.Cursor = Cursors.WaitCursor

                ' delete related records 
                POData.DeleteRecord(recUID)

                bsPurchase.RemoveCurrent()
                SaveChanges()

                Me.Cursor = Cursors.Default

            Case "AddNew"

                ' Yes opens the wizard, No calls AddNewRecord and Cancel does nothing.
                ' DialogResult and MsgBoxResult use the same numbers for Yes and Cancel, so
                ' comparing them works.
                Dim RecType As Integer = MessageBox.Show("Do you want to add a new purchase record using the wizard?", "New Purchase Doc", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

                If RecType = MsgBoxResult.Cancel Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                ElseIf RecType = MsgBoxResult.Yes Then
                    ' Show New PO Wizard
                    With My.Forms.frmNewPOWizard
                        .LoadandConnect(True, -1)
                        If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                            RefreshData()
                            ' After the wizard succeeds, the data is reloaded and the new record
                            ' is found by the UniqueID the wizard left in its Tag; the form then
                            ' switches to the detail tab.
                            bsPurchase.Position = bsPurchase.Find("UniqueID", .Tag)
                            TabControl.SelectedTabPageIndex = 1

                        End If
                        .Dispose()
                    End With
                Else
                    AddNewRecord()
                End If

            Case "EndEdit"
                ' Without edit rights, posting ends silently here, while AddPOItem calls
                ' NotAllowed in the same case.
                If Rt_Edit = False Then Exit Sub
                ' Doc Revision
                Try
                    Me.Cursor = Cursors.WaitCursor


                    ' The purchase row is saved before its items; if the purchase update throws,
                    ' the items are not saved.
                    bsPurchase.EndEdit()

                    taPurchase.Update(Me.ZalroZaDataSet.Purchase)


                    '' update items
                    bsPOItems.EndEdit()

                    taPOItems.Update(Me.ZalroZaDataSet.POItems)

                    Me.Cursor = Cursors.Default

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Cursor = Cursors.Default
                End Try


            Case "CancelEdit"
                ' Only the pending edit on the current rows is reverted; no data is reloaded from
                ' the database.
                bsPurchase.CancelEdit()
                bsPOItems.CancelEdit()

            Case Else
                MessageBox.Show("Invalid Data Action: " & dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
        End Select

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Gets the next PO number, adds a row with default values and saves it at once, so that the
    ''' refill gives the row its database UniqueID. It then finds the row again, sets POuid and
    ''' filters the child lists to it.
    ''' </summary>
    Private Sub AddNewRecord()

        If Rt_New = False Then
            Call NotAllowed()
            Exit Sub
        End If

        ' GET NEXT RECORD NUMBER
        Dim newPONum As String = NewPOID(False)

        'reset counter
        POData.ResetAuto("Purchase", "UniqueID")

        'add record

        Try
            ' use BS TO avoid RowEnter Event

            bsPurchase.Position = bsPurchase.IndexOf(bsPurchase.AddNew())

            Dim recUID As Integer = -1

            Dim drv As DataRowView = CType(bsPurchase.Current, DataRowView)


            ' PODate is set from a short-date string of the current time, so it holds no time of
            ' day.
            drv("PODate") = FormatDateTime(Now, DateFormat.ShortDate)
            drv("DocType") = 0
            drv("Status") = 0
            ' Priority 2 is the same default that bsPurchase_CurrentChanged forces when Priority
            ' is null.
            drv("Priority") = 2
            drv("PONum") = newPONum

            ' boolean
            drv("UseEmail") = True
            drv("SentEmail") = False
            drv("POPrinted") = False
            drv("ReqPrinted") = False
            drv("IsBlanket") = False
            drv("Taxable") = False

            ' You must move to last record for row to be editable
            bsPurchase.MoveLast()

            ' update datacontrols
            dateCreated.EditValue = FormatDateTime(Now, DateFormat.ShortDate)

            TabControl.SelectedTabPageIndex = 1
            txtPONum.Focus()
            txtPONum.Text = newPONum
            radioDocType.SelectedIndex = 0
            cboStatus.SelectedIndex = 0
            lblCurrentRecord.Caption = newPONum


            ' Saving and refilling can move the new row under the "PONum, PODate" sort, so the old
            ' position is restored first and then checked against the PONum below.
            Dim currentPosition As Integer = bsPurchase.Position
            ' saved filled record
            bsPurchase.EndEdit()

            taPurchase.Update(Me.ZalroZaDataSet.Purchase)

            taPurchase.Fill(Me.ZalroZaDataSet.Purchase)

            ' back to cur pos

            bsPurchase.Position = currentPosition


            'get filter position of added record
            drv = CType(bsPurchase.Current, DataRowView)
            ' When the row at the restored position is not the new PO, the row is found by its
            ' PONum.
            If drv("PONum") <> newPONum Then
                bsPurchase.Position = bsPurchase.Find("PONum", newPONum)
                drv = CType(bsPurchase.Current, DataRowView)
            End If

            ' If the row still has no UniqueID, POuid becomes -1, and AddPOItem will then refuse
            ' to add items because it needs POuid of 1 or more.
            If IsDBNull(drv("UniqueID")) = False Then
                POuid = CInt(drv("UniqueID"))
                ' create 
                FilterAssoicated(POuid)
            Else
                POuid = -1
            End If
        Catch ex As Exception
            ' AddingPO is cleared both on error and on the normal path below.
            AddingPO = False
            Dim errMSG As String = "Add New Record Error" & vbCrLf & vbCrLf & ex.Message

            errMSG = "Adding New Item Error:" & ControlChars.NewLine
            errMSG &= ex.Message & ControlChars.NewLine & ControlChars.NewLine
            errMSG &= "Module: ucInventory" & ControlChars.NewLine
            errMSG &= "Routine: AddNewRecord"
            MessageBox.Show(errMSG, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Me.Cursor = Cursors.Default

        AddingPO = False

    End Sub

    ''' <summary>
    ''' ndx is the 1-based position. With 5 records at position 0, ndx is 1, so First and Previous
    ''' are disabled while Next and Last stay enabled; at position 4, ndx is 5, which is at least 5,
    ''' so Next and Last are disabled. An empty list has position -1 and shows "Record 0 of 0".
    ''' </summary>
    Private Sub UpdateDataControl()

        Dim ndx As Integer = bsPurchase.Position + 1

        lblRecordxOFx.Caption = "Record " & ndx.ToString & " of " & bsPurchase.Count.ToString

        'records
        If bsPurchase.Count > 0 Then
            ' Move buttons
            If ndx < 2 Then
                rbDBMoveFirst.Enabled = False
                rbDBMovePrevious.Enabled = False
            Else
                rbDBMoveFirst.Enabled = True
                rbDBMovePrevious.Enabled = True
            End If

            If ndx >= bsPurchase.Count Then
                rbDBMoveLast.Enabled = False
                rbDBMoveNext.Enabled = False
            Else
                rbDBMoveLast.Enabled = True
                rbDBMoveNext.Enabled = True
            End If


            ' Action Buttons
            rbDBCancelChanges.Enabled = True
            rbDBDelete.Enabled = True
            rbDBPostChanges.Enabled = True

        Else

            rbDBMoveFirst.Enabled = False
            rbDBMovePrevious.Enabled = False
            rbDBMoveLast.Enabled = False
            rbDBMoveNext.Enabled = False

            ' Edit Buttons
            rbDBDelete.Enabled = False
            rbDBCancelChanges.Enabled = False

            ' Action Buttons
            rbDBDelete.Enabled = False
            rbDBPostChanges.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Runs on every change of the current purchase. On Error Resume Next makes any failing step
    ''' continue with the next one, so ResumeBinding and ShowPurchaseRecord always run. The item
    ''' sort adds Description as a third key, unlike the sort set in RefreshData.
    ''' </summary>
    Private Sub bsPurchase_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsPurchase.CurrentChanged
        On Error Resume Next
        UpdateDataControl()
        bsPOItems.Sort = "ItemNo, ItemID, Description"

        If bsPurchase.Count > 0 Then

            Dim drv As DataRowView = CType(bsPurchase.Current, DataRowView)

            ' A row whose UniqueID is null is an unsaved new row; in that case POuid and the child
            ' filters keep their previous values.
            If IsDBNull(drv("UniqueID")) = False Then
                ' current record from drv
                lblCurrentRecord.Caption = CStr(drv("PONum"))
                POuid = CInt(drv("UniqueID"))
                'filter
                FilterAssoicated(POuid)

                ' force priority
                If IsDBNull(drv("Priority")) Then drv("Priority") = 2
            Else
                ' New Reocord no suid 
                lblCurrentRecord.Caption = "New Record"
            End If
        Else
            ' records
            lblCurrentRecord.Caption = "No Current Record"

        End If
        ' Binding is resumed before the display is refreshed from the current row.
        bsPurchase.ResumeBinding()
        ShowPurchaseRecord()
    End Sub

    ''' <summary>
    ''' All three child lists follow the parent UniqueID. For example, RecUID 42 gives "PO_ID = 42",
    ''' "ParentID = 42" and "ModuleNo = 5000 AND ParentID = 42"; only the special records are also
    ''' limited by module.
    ''' </summary>
    Private Sub FilterAssoicated(ByVal RecUID As Integer)
        bsPOItems.Filter = "PO_ID = " & RecUID.ToString

        bsAttachments.Filter = "ParentID = " & RecUID.ToString
        bsSpecial.Filter = "ModuleNo = 5000 AND ParentID = " & RecUID.ToString


    End Sub

    ''' <summary>
    ''' The text boxes are cleared first so that names from the previous record never remain; each
    ''' name is looked up only when its ID column is not null. CalculateTotal runs even when the
    ''' list is empty.
    ''' </summary>
    Private Sub ShowPurchaseRecord()
        txtVendor.Text = ""
        txtBuyer.Text = ""

        txtApproval1.Text = ""
        txtApproval2.Text = ""
        txtApproval3.Text = ""

        txtRequester.Text = ""

        If bsPurchase.Count > 0 Then
            Dim drv As DataRowView = CType(bsPurchase.Current, DataRowView)


            '************************************************************
            '** GET Vendor INFORMAITON TO DISPLAY
            '************************************************************

            If IsDBNull(drv("VendorID")) = False Then
                txtVendor.Text = VendorInfomation(CInt(drv("VendorID")), True, False)
            End If

            '** BUYER
            If IsDBNull(drv("Buyer")) = False Then
                txtBuyer.Text = EmployeeName(CInt(drv("Buyer")))
            End If

            '** APPOVAL 1
            If IsDBNull(drv("Approval1")) = False Then
                txtApproval1.Text = EmployeeName(CInt(drv("Approval1")))
            End If

            '** APPOVAL 2
            If IsDBNull(drv("Approval2")) = False Then
                txtApproval2.Text = EmployeeName(CInt(drv("Approval2")))
            End If

            '** APPOVAL 3
            If IsDBNull(drv("Approval3")) = False Then
                txtApproval3.Text = EmployeeName(CInt(drv("Approval3")))
            End If

            '** REQUESTER
            If IsDBNull(drv("RequesterID")) = False Then
                txtRequester.Text = EmployeeName(CInt(drv("RequesterID")))
            End If

        End If

        CalculateTotal(False)
    End Sub


    Private Sub rbDBAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbDBDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        dataActions("Remove")
    End Sub

    Private Sub rbDBPostChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBPostChanges.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        dataActions("CancelEdit")
    End Sub
#End Region

#Region "Purchase Items"
    ' add PO Item
    Private Sub AddPOItem()

        ' Needs edit rights, a current purchase and a saved UniqueID in POuid. Pending item edits
        ' are saved through SaveChangesItems before the part lookup opens.
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub


        If bsPurchase.Count < 1 Then
            Exit Sub
        End If
        If POuid < 1 Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        SaveChangesItems()


        Dim addPart As New zalsaRex.clsLookups


        ' A return value of 1 from ShowAddPart means a part was chosen; any other value skips the
        ' add and only resets the cursor.
        If addPart.ShowAddPart(POData.MainConnect, False, False) = 1 Then
            ' check to see if the item is already on order
            If CheckOnOrder(addPart.recUID) Then
                Dim MSG As String = "Inventory item: '" & Trim(addPart.recDescription) & "' is shown to be already on order. Would you like to add the "
                MSG &= "item to this purchase document anyways?"

                If MessageBox.Show(MSG, "Add Item", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

            End If

            ' The number comes from the count of the filtered bsPOItems, so numbering is per
            ' purchase; with 3 items shown, the new item becomes 4.
            Dim newItemno As Short = bsPOItems.Count + 1

            'add record

            Try
                ' use BS TO avoid RowEnter Event

                bsPOItems.Position = bsPOItems.IndexOf(bsPOItems.AddNew())
                Dim recUID As Integer = -1

                Dim drv As DataRowView = CType(bsPOItems.Current, DataRowView)


                drv("PO_ID") = POuid
                drv("PartID") = addPart.recUID
                drv("PODate") = FormatDateTime(Now, DateFormat.ShortDate)
                drv("Completed") = False
                drv("QtyReceived") = 0
                drv("ItemNo") = newItemno

                '*** LOAD FROM ADD PART

                ' Description
                If Trim(addPart.recDescription) <> "" Then
                    ' Only the first 75 characters of the description are kept.
                    drv("Description") = Mid(addPart.recDescription, 1, 75)
                End If

                ' PartNo
                If Trim(addPart.recPartNo) <> "" Then
                    drv("PartNo") = addPart.recPartNo
                End If

                ' UnitPrice
                If IsNumeric(addPart.recPartCost) Then
                    ' Cost and quantity are written only when IsNumeric accepts them, and Val
                    ' converts the text.
                    drv("UnitPrice") = Val(addPart.recPartCost)
                End If

                ' Qty
                If IsNumeric(addPart.recPartQty) Then
                    drv("Qty") = Val(addPart.recPartQty)
                End If

                ' Account
                If Trim(addPart.recAcct) <> "" Then
                    drv("Account") = addPart.recAcct
                End If

                If Trim(addPart.recPartUnitType) <> "" Then
                    drv("UnitType") = addPart.recPartUnitType
                End If


                ' END EDIT

                bsPOItems.EndEdit()

                'save changes
                SavePOItems()
                drv = CType(bsPOItems.Current, DataRowView)

                ' SET OnORDER UPDATE
                SetOnOrder(addPart.recUID, True)

            Catch ex As Exception
                AddingPO = False
                Dim errMSG As String = "Add New Item Error" & vbCrLf & vbCrLf & ex.Message

                errMSG = "Adding New Item Error:" & ControlChars.NewLine
                errMSG &= ex.Message & ControlChars.NewLine & ControlChars.NewLine
                errMSG &= "Module: ucPurchase" & ControlChars.NewLine
                errMSG &= "Routine: AddNewItem"
                MessageBox.Show(errMSG, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try
            Me.Cursor = Cursors.Default

            AddingPO = False

        End If

        Me.Cursor = Cursors.Default

        addPart = Nothing

    End Sub

    Private Sub btnAddPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPart.Click
        AddPOItem()
    End Sub

    Private Sub btnViewPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewPart.Click

        If bsPOItems.Count < 1 Then Exit Sub

        '       item for current record from drv
        Dim drv As DataRowView = CType(bsPOItems.Current, DataRowView)

        ' A null PartID marks a non-stocked item with no inventory part to show.
        If IsDBNull(drv("PartID")) Then
            MessageBox.Show("This is a non-stocked item. Cannot display details", "View Part", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        With New zalsaRex.clsLookups
            .ShowParts(POData.MainConnect, True, True, drv("PartID").ToString)
        End With
    End Sub

    Private Sub btnRemovePart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemovePart.Click
        ' remove  

        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        ' Removing an item needs both edit and delete rights.
        If Rt_Delete = False Then Call NotAllowed() : Exit Sub

        If bsPOItems.Count > 0 Then

            Dim drv As DataRowView = CType(bsPOItems.Current, DataRowView)

            Dim partuid As Integer = -1

            Dim recName As String

            ' item for current record from drv
            If IsDBNull(drv("PartID")) = False Then
                partuid = CInt(drv("PartID"))
            End If

            recName = CStr(drv("Description"))

            Dim delMSG As String = "Do you really want to remove the selected inventory item?" & vbCrLf & vbCrLf & recName

            Try


                If MessageBox.Show(delMSG, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    ' The row is removed only from bsPOItems here; the database sees the removal
                    ' when POItems are next saved, for example by the EndEdit action. The on-order
                    ' flag is cleared only for items that have a PartID.
                    bsPOItems.RemoveCurrent()

                    ' Set onorder to false
                    If partuid > -1 Then SetOnOrder(partuid, False)

                End If


            Catch ex As Exception

                MessageBox.Show(ex.Message, "Remove Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Deletes the POItems row with the given ItemID straight through POData.POConnect. The result
    ''' is True only when both steps complete; a missing right leaves the default False. The ItemID
    ''' must match a row, because table.Rows(0) is read outside any Try.
    ''' </summary>
    Private Function DelPart(ByVal Partuid As Integer) As Boolean

        If Rt_Edit = False Then Call NotAllowed() : Exit Function
        If Rt_Delete = False Then Call NotAllowed() : Exit Function

        DelPart = False

        Me.Cursor = Cursors.WaitCursor
        Dim MCPOConnect As String = POData.POConnect

        ' SQL Statements 
        Dim query As String = "SELECT ItemID FROM POItems WHERE ItemID = " & Partuid.ToString
        Dim del As String = "DELETE POItems WHERE ItemID = @UniqueID_del"

        ' New DataAdapter
        Dim adapter As New OleDbDataAdapter(query, MCPOConnect)
        ' Use a table and fill it with the data form the adapter
        Dim table As New DataTable("POItems")
        adapter.Fill(table)
        ' Connect to the DB
        Dim connection As New OleDbConnection(MCPOConnect)
        connection.Open()

        '* DELETE **************************************

        ' New command with DELETE statement
        Dim command As New OleDbCommand(del, connection)
        ' Take the values from the table and add them to the DELETE statement

        command.Parameters.AddWithValue("UniqueID_del", Partuid)

        Dim row As DataRow = table.Rows(0)

        Try
            ' AcceptChanges marks the loaded row as unchanged, so the following adapter.Update
            ' finds no pending change for it.
            command.ExecuteNonQuery()
            ' Record is immediately deleted from the DB
            row.AcceptChanges()
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Delete Inventory Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' When the delete command fails, the connection is closed and the function returns
            ' False.
            connection.Close()
            Me.Cursor = Cursors.Default
            Exit Function

        End Try
        Try
            adapter.Update(table)
        Catch ex As Exception
            ' Display any adapter errors that occur  
            MessageBox.Show(ex.Message, "Delete Inventory Item Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
            Me.Cursor = Cursors.Default

        End Try

        DelPart = True

    End Function

#End Region

End Class
