' Handles the side panels of the asset form: the assigned property, the barcode and picture, the
' bill of materials, the history log, copying and pasting fields, linked assets, printing and
' safety instructions. Every action works on bsAssets.Current or on AssetUID. Editing actions
' first check one of the Rt_Edit, Rt_Delete, Rt_New or Rt_Print flags and call NotAllowed when it
' is False. Lookup dialogs hand back their choice through Tag properties, the code copies it into
' the current row and the matching control, and then disposes the dialog whatever the result. The
' shared AddingRecord flag is set by the AddingNew handlers, read by the bsLinks position handler
' to start AddLinkedAsset, and cleared by AddHistory, AddLinkedAsset and that handler.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel

Imports C1.C1Report

Partial Public Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "PROPERTIES"
    ''' <summary>
    ''' Fills the property boxes from the Properties row whose UniqueID matches the current asset's
    ''' PropertyID, so PropertyID 7 queries "... WHERE UniqueID = 7". The boxes are cleared first,
    ''' so an asset with no property, or a DBNull column, shows blanks rather than the previous
    ''' asset's values.
    ''' </summary>
    Private Sub ShowProperty()
        ShowNoProperty()
        If bsAssets.Count > 0 Then
            Dim R As DataRowView = bsAssets.Current
            If Not IsDBNull(R("PropertyID")) Then
                Dim qry As String = "SELECT * FROM Properties WHERE UniqueID = " +
                    R("PropertyID").ToString
                Dim ocmd As OleDb.OleDbDataReader = AssetsData.MainDataReader(qry)
                ' Only the first matching row is read. When nothing matches, the boxes stay empty
                ' from ShowNoProperty.
                If ocmd.HasRows Then
                    ocmd.Read()
                    If Not IsDBNull(ocmd("Description")) Then txtPropertyDescription.Text = ocmd("Description")
                    If Not IsDBNull(ocmd("ContactName")) Then txtPropertyContact.Text = ocmd("ContactName")
                    If Not IsDBNull(ocmd("ContactPhone")) Then txtPropertyPhone.Text = ocmd("ContactPhone")
                    If Not IsDBNull(ocmd("ContactTitle")) Then txtPropertyContactTitle.Text = ocmd("ContactTitle")
                    If Not IsDBNull(ocmd("Address1")) Then txtPropertyAddress1.Text = ocmd("Address1")
                    If Not IsDBNull(ocmd("Address2")) Then txtPropertyAddress2.Text = ocmd("Address2")
                    If Not IsDBNull(ocmd("City")) Then txtPropertyCity.Text = ocmd("City")
                    If Not IsDBNull(ocmd("State")) Then txtPropertyState.Text = ocmd("State")
                    If Not IsDBNull(ocmd("PostalCode")) Then txtPropertyPostal.Text = ocmd("PostalCode")
                    ocmd.Close()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' ShowProperty calls this before its lookup, so every property box starts empty.
    ''' </summary>
    Private Sub ShowNoProperty()
        '//   Clear all the property fields on the form.
        txtPropertyDescription.Text = ""
        txtPropertyContact.Text = ""
        txtPropertyContactTitle.Text = ""
        txtPropertyPhone.Text = ""
        txtPropertyAddress1.Text = ""
        txtPropertyAddress2.Text = ""
        txtPropertyCity.Text = ""
        txtPropertyState.Text = ""
        txtPropertyPostal.Text = ""
    End Sub
    ''' <summary>
    ''' Picking a property changes the asset row, so it needs edit rights.
    ''' </summary>
    Private Sub btnSelectProperty_Click(sender As Object, e As EventArgs) Handles btnSelectProperty.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            AssignProperty()
        End If
    End Sub
    ''' <summary>
    ''' Does nothing when the asset list is empty. The property dialog returns the chosen ID in its
    ''' own Tag and the name in btnAccept.Tag, and both go into the current row before ShowProperty
    ''' reloads the details from the new PropertyID.
    ''' </summary>
    Private Sub AssignProperty()
        If bsAssets.Count < 1 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        If frmProperties.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim R As DataRowView = bsAssets.Current
            R("PropertyName") = frmProperties.btnAccept.Tag
            R("PropertyID") = frmProperties.Tag
            ' The description box keeps the ID in its Tag. ShowProperty then replaces the Text
            ' with the Description column from the database.
            txtPropertyDescription.Tag = frmProperties.Tag
            txtPropertyDescription.Text = frmProperties.btnAccept.Tag
            ShowProperty()
        End If
        ' The dialog is disposed whether the user accepted or cancelled, and the wait cursor is
        ' reset afterwards.
        frmProperties.Dispose()
        Me.Cursor = Cursors.Default
    End Sub
#End Region
#Region "BARCODES"
    ''' <summary>
    ''' Needs edit rights, a current asset and barcode text that is not blank after Trim, so "   "
    ''' gets the warning. The asset's Description goes to the designer along with the text.
    ''' </summary>
    Private Sub btnBarcodeDesigner_Click(sender As Object, e As EventArgs) Handles btnBarcodeDesigner.Click
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        Dim tmpImage As String = AppPath() + "\Default.jpg"

        If bsAssets.Count > 0 Then
            If Trim(txtBarcode.Text) <> "" Then
                Dim DesignBarcode As New smcBarcodes.clsBarcodes

                Dim R As DataRowView = bsAssets.Current
                ' A result of 1 means the design was accepted. Any other result leaves the current
                ' barcode image as it is.
                If DesignBarcode.ShowDesigner(txtBarcode.Text, R("Description")) = 1 Then
                    picBarcode.Image = DesignBarcode.BarImage
                    ' Setting Image in code does not update the bound column by itself, so
                    ' WriteValue pushes the new image into the row right away.
                    picBarcode.DataBindings("Image").WriteValue()
                End If

                DesignBarcode = Nothing
            Else
                MessageBox.Show("The barcode text cannot be blank.", "Barcode", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves the barcode image wherever the user picks, starting from the name "Barcode", and then
    ''' passes that path to LaunchApp. Nothing happens when there is no asset.
    ''' </summary>
    Private Sub btnBarcodeExport_Click(sender As Object, e As EventArgs) Handles btnBarcodeExport.Click
        Dim Filter, Filename As String
        If bsAssets.Count > 0 Then
            Filename = AppPath() + "\Default.jpg"
            ' The first filter entry combines all four image types. Each following pair is a label
            ' and its pattern, separated by "|".
            Filter = "Image Files (*)|*.bmp;*.gif;*.jpg*;*.png|" +
                "Bitmap Image|*.bmp)|" +
                "Jpeg image|*.jpg|" +
                "Gif image|*.gif|" +
                "Png image|*.png"
            With SaveFileDialog1
                .Filter = Filter
                .FileName = "Barcode"
            End With

            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Filename = SaveFileDialog1.FileName
                picBarcode.Image.Save(Filename)

                LaunchApp(Filename)
            End If
        End If
    End Sub
#End Region
#Region "PICTURE"
    ''' <summary>
    ''' LoadImage on the picture editor lets the user choose an image file, so it is allowed only
    ''' with edit rights.
    ''' </summary>
    Private Sub btnSetPicture_Click(sender As Object, e As EventArgs) Handles btnSetPicture.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            picPicture.LoadImage()
        End If
    End Sub
    ''' <summary>
    ''' Writes the current picture to Default.jpg in the application folder, overwriting any earlier
    ''' copy, and hands that path to LaunchApp. It is skipped when there is no asset or no image.
    ''' </summary>
    Private Sub btnOpenPicture_Click(sender As Object, e As EventArgs) Handles btnOpenPicture.Click
        If bsAssets.Count > 0 AndAlso picPicture.Image IsNot Nothing Then
            Dim tmpImage As String = IO.Path.Combine(AppPath(), "Default.jpg")
            picPicture.Image.Save(tmpImage)

            LaunchApp(tmpImage)
        End If
    End Sub
    Private Sub btnExportPicture_Click(sender As Object, e As EventArgs) Handles btnExportPicture.Click
        If bsAssets.Count < 1 OrElse picPicture.Image Is Nothing Then Exit Sub

        Dim R As DataRowView = bsAssets.Current
        Dim tmpFile As String = AppPath() + "\Default.jpg"
        Dim NewFll As String = "Asset Image"
        ' The suggested file name is the asset's Description, or "Asset Image" when that column is
        ' DBNull.
        If Not IsDBNull(R("Description")) Then NewFll = R("Description")

        Dim Filter As String = "Image Files (*)|*.bmp;*.gif;*.jpg*;*.png|" +
                "Bitmap Image|*.bmp)|" +
                "Jpeg image|*.jpg|" +
                "Gif image|*.gif|" +
                "Png image|*.png"
        With SaveFileDialog1
            .Filter = Filter
            .FileName = NewFll
        End With

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            tmpFile = SaveFileDialog1.FileName
            picPicture.Image.Save(tmpFile)

            LaunchApp(tmpFile)
        End If
    End Sub
#End Region
#Region "BILL OF MATERIALS"
    ''' <summary>
    ''' Opens the parts dialog for the current asset, titled with its Description. This item and the
    ''' sub-assemblies item differ only in the third LoadandConnect argument: False here, True
    ''' there.
    ''' </summary>
    Private Sub rbBillofMaterials_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbBillofMaterials.ItemClick
        If bsAssets.Count > 0 Then
            Dim AssetPart As DataRowView = bsAssets.Current
            frmAssetParts.LoadandConnect(AssetUID, AssetPart("Description"), False)
            frmAssetParts.ShowDialog()
            frmAssetParts.Dispose()
        End If
    End Sub
    Private Sub rbMaterials_SubAssemblies_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbMaterials_SubAssemblies.ItemClick
        If bsAssets.Count > 0 Then
            Dim AssetPart As DataRowView = bsAssets.Current
            frmAssetParts.LoadandConnect(AssetUID, AssetPart("Description"), True)
            frmAssetParts.ShowDialog()
            frmAssetParts.Dispose()
        End If
    End Sub
#End Region
#Region "HISTORY"
    ''' <summary>
    ''' AddingRecord is shared with the linked-asset handlers, which act when it is True, so
    ''' clearing it here keeps a pending flag from carrying into them. The history grid is reloaded
    ''' only when the entry dialog returns OK.
    ''' </summary>
    Private Sub AddHistory()
        AddingRecord = False

        frmAssetHistory.LoadandConnect(AssetUID, True, -1)
        If frmAssetHistory.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RefreshHistory()
        End If
    End Sub
    ''' <summary>
    ''' Refills the whole EquipLog table and then filters it to the current asset. For example,
    ''' AssetUID 42 gives the filter "EquipCnt = 42".
    ''' </summary>
    Private Sub RefreshHistory()
        Try
            taEquipLog.Fill(MCMainDataSet.EquipLog)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Refresh EquipLog", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Dim fltr As String = "EquipCnt = " + AssetUID.ToString
        ' The filter is set even if the fill fails, so the grid still shows the current asset's
        ' rows from whatever the table already holds.
        bsEquipLog.Filter = fltr
    End Sub
    ''' <summary>
    ''' The confirmation shows at most the first 100 characters of the Entry text. RemoveCurrent
    ''' only deletes the row in the bound table, and nothing here writes that change to the
    ''' database.
    ''' </summary>
    Private Sub RemoveHistory()
        If bsEquipLog.Count < 1 Then Exit Sub

        Dim R As DataRowView = bsEquipLog.Current
        Dim UID As Integer = R("LogID")
        Dim DLine As String = Microsoft.VisualBasic.Mid(R("Entry"), 1, 100)
        Dim msg As String = "Do you really want to delete the selected entry?" + vbNewLine +
            vbNewLine + DLine

        Try
            If MessageBox.Show(msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                bsEquipLog.RemoveCurrent()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove History Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Marks that a row is being appended. The linked-asset handlers check this same flag.
    ''' </summary>
    Private Sub bsEquipLog_AddingNew(sender As Object, e As AddingNewEventArgs) Handles bsEquipLog.AddingNew
        AddingRecord = True
    End Sub
    Private Sub bsEquipLog_CurrentChanged(sender As Object, e As EventArgs) Handles bsEquipLog.CurrentChanged
    End Sub
    ''' <summary>
    ''' Remove and Append set Handled so the navigator's built-in action does not run. Remove then
    ''' needs Rt_Delete, and Append opens the history dialog instead of adding a blank grid row.
    ''' EndEdit is left unhandled, so the navigator's own end-edit still runs along with
    ''' SaveHistory.
    ''' </summary>
    Private Sub dataHistory_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataHistory.ButtonClick
        If bsAssets.Count < 1 Then Exit Sub
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            If Not Rt_Delete Then
                NotAllowed()
            Else
                RemoveHistory()
            End If
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            e.Handled = True
            AddHistory()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            SaveHistory()
        End If
    End Sub
#End Region
#Region "COPY/PASTE"
    ''' <summary>
    ''' Copies the current asset's fields into AssetCopy by slot: 0–7 are Description to Special, 8
    ''' is SafetyInsID as text, 9 is the displayed safety text, and 10–12 are Location, Building and
    ''' Room. Slots 13–20 are reset but never filled. DBNull columns leave their slot as "", which
    ''' paste treats as nothing to copy.
    ''' </summary>
    Private Sub rbCopyAsset_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbCopyAsset.ItemClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If bsAssets.Count > 0 Then
                For I = 0 To 20
                    '// initialize all values to "", not to Nothing (vbNullString)
                    AssetCopy(I) = ""
                Next I

                Dim R As DataRowView = bsAssets.Current
                If Not IsDBNull(R("Description")) Then AssetCopy(0) = R("Description")
                If Not IsDBNull(R("Manufacturer")) Then AssetCopy(1) = R("Manufacturer")
                If Not IsDBNull(R("ModelNo")) Then AssetCopy(2) = R("ModelNo")
                If Not IsDBNull(R("Classification")) Then AssetCopy(3) = R("Classification")
                If Not IsDBNull(R("Account")) Then AssetCopy(4) = R("Account")
                If Not IsDBNull(R("AssignedTo")) Then AssetCopy(5) = R("AssignedTo")
                If Not IsDBNull(R("EmployID")) Then AssetCopy(6) = R("EmployID")
                If Not IsDBNull(R("Special")) Then AssetCopy(7) = R("Special")
                If Not IsDBNull(R("SafetyInsID")) Then
                    AssetCopy(8) = R("SafetyInsID").ToString
                    AssetCopy(9) = txtSafetyIns.Text
                End If
                If Not IsDBNull(R("Location")) Then AssetCopy(10) = R("Location")
                If Not IsDBNull(R("Building")) Then AssetCopy(11) = R("Building")
                If Not IsDBNull(R("Room")) Then AssetCopy(12) = R("Room")
                ' Pasting is enabled only after at least one copy.
                rbPasteAsset.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Paste runs only when slot 0 (Description) holds text, and only after the user answers Yes;
    ''' No and Cancel both leave. Each slot that is not blank is written to both the row and its
    ''' control. A blank slot keeps the target's existing value, so copying from an asset with no
    ''' Manufacturer leaves the target's Manufacturer unchanged.
    ''' </summary>
    Private Sub rbPasteAsset_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPasteAsset.ItemClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If bsAssets.Count > 0 And Trim(AssetCopy(0)) <> "" Then
                Dim ansr As DialogResult = MessageBox.Show("Do you also want to replace the current record with copied data?",
                                                           "Paste Asset", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                If Not ansr = Windows.Forms.DialogResult.Yes Then Exit Sub

                Dim R As DataRowView = bsAssets.Current
                If Trim(AssetCopy(0)) <> "" Then
                    R("Description") = AssetCopy(0)
                    txtDescription.Text = AssetCopy(0)
                End If
                If Trim(AssetCopy(1)) <> "" Then
                    R("Manufacturer") = AssetCopy(1)
                    cboManufacturer.Text = AssetCopy(1)
                End If
                If Trim(AssetCopy(2)) <> "" Then
                    R("ModelNo") = AssetCopy(2)
                    txtModelNo.Text = AssetCopy(2)
                End If
                If Trim(AssetCopy(3)) <> "" Then
                    R("Classification") = AssetCopy(3)
                    cboClassification.Text = AssetCopy(3)
                End If
                If Trim(AssetCopy(4)) <> "" Then
                    R("Account") = AssetCopy(4)
                    cboAccount.Text = AssetCopy(4)
                End If
                If Trim(AssetCopy(5)) <> "" Then
                    R("AssignedTo") = AssetCopy(5)
                    txtAssignedTo.Text = AssetCopy(5)
                End If
                ' EmployID is written only to the row, because no control here shows it.
                If Trim(AssetCopy(6)) <> "" Then R("EmployID") = AssetCopy(6)
                If Trim(AssetCopy(7)) <> "" Then
                    R("Special") = AssetCopy(7)
                    cboSpecialField.Text = AssetCopy(7)
                End If
                ' The ID from slot 8 goes to the row, and its matching text from slot 9 goes to
                ' the box. Both were captured together at copy time.
                If Trim(AssetCopy(8)) <> "" Then
                    R("SafetyInsID") = AssetCopy(8)
                    txtSafetyIns.Text = AssetCopy(9)
                End If
                If Trim(AssetCopy(10)) <> "" Then
                    R("Location") = AssetCopy(10)
                    cboLocation.Text = AssetCopy(10)
                End If
                If Trim(AssetCopy(11)) <> "" Then
                    R("Building") = AssetCopy(11)
                    cboBuilding.Text = AssetCopy(11)
                End If
                If Trim(AssetCopy(12)) <> "" Then
                    R("Room") = AssetCopy(12)
                    cboRoom.Text = AssetCopy(12)
                End If
            End If
        End If
    End Sub
#End Region
#Region "LINKED ASSETS"
    ''' <summary>
    ''' Runs only while AddingRecord is True, which means a new row was just appended to bsLinks.
    ''' The flag is cleared first because CancelEdit and EndEdit below can raise the position events
    ''' again, and those must not start a second lookup.
    ''' </summary>
    Private Sub AddLinkedAsset()
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If Not AddingRecord Then Exit Sub
            AddingRecord = False

            Dim frmLook As New zalsaRex.clsLookups

            ' ShowAssets returns 1 when an asset was chosen. Any other result cancels the pending
            ' link row.
            If frmLook.ShowAssets(AssetsData.MainConnect(), False, False, "") = 1 Then
                ' A link from an asset to itself is refused, and the blank appended row is
                ' cancelled.
                If frmLook.recUID = AssetUID Then
                    MessageBox.Show("An Asset cannot be linked to itself. Action aborted.",
                                    "Add Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    bsLinks.CancelEdit()

                    frmLook = Nothing
                    Exit Sub
                End If

                Dim Descrip As String = ""
                ' Joins the reference and the description, so "A12" and "Pump" give "A12 - Pump",
                ' while a blank reference gives just "Pump".
                If Trim(frmLook.recRef) <> "" Then Descrip = Trim(frmLook.recRef)

                If Trim(Descrip) <> "" Then
                    Descrip = Descrip + " - " + frmLook.recDescription
                Else
                    Descrip = frmLook.recDescription
                End If

                Try
                    Dim R As DataRowView = bsLinks.Current
                    ' Mid keeps at most the first 50 characters.
                    R("Description") = Mid(Descrip, 1, 50)
                    R("ParentID") = AssetUID
                    R("ChildID") = frmLook.recUID
                    R("ModuleNo") = ModuleID
                    ' The row is committed and sent through taRec_Links only when AllowUpdate is
                    ' True. Otherwise it stays in the table as an edited row.
                    If AllowUpdate Then
                        bsLinks.EndEdit()
                        taRec_Links.Update(MCMainDataSet.Rec_Links)
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Add Linked Asset Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Else
                bsLinks.CancelEdit()
            End If
            frmLook = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Remove is intercepted and needs Rt_Delete. Append is not intercepted, so the navigator adds
    ''' a row, which raises bsLinks_AddingNew and then the position handler, which opens
    ''' AddLinkedAsset.
    ''' </summary>
    Private Sub dataLinked_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataLinked.ButtonClick
        If bsAssets.Count < 1 Then Exit Sub

        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            If Not Rt_Delete Then
                NotAllowed()
                Exit Sub
            End If
            RemoveLinkedAsset()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            SaveLinkedAssets()
        End If
    End Sub
    ''' <summary>
    ''' The confirmation shows at most the first 50 characters of the Description. The link is
    ''' removed only from the bound table.
    ''' </summary>
    Private Sub RemoveLinkedAsset()
        If bsLinks.Count < 1 Then Exit Sub

        Dim R As DataRowView = bsLinks.Current
        Dim UID As Integer = R("LinkID")
        Dim DLine As String = Microsoft.VisualBasic.Mid(R("Description"), 1, 50)
        Dim msg As String = "Do you really want to delete the selected link?" + vbNewLine +
            vbNewLine + DLine

        Try
            If MessageBox.Show(msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                bsLinks.RemoveCurrent()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove History Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub bsLinks_AddingNew(sender As Object, e As AddingNewEventArgs) Handles bsLinks.AddingNew
        AddingRecord = True
    End Sub
    ' On Mono a row appended to an empty list raises PositionChanged but not CurrentChanged.
    Private Sub bsLinks_CurrentChanged(sender As Object, e As EventArgs) Handles bsLinks.CurrentChanged, bsLinks.PositionChanged
        ' One append can raise both CurrentChanged and PositionChanged. AddLinkedAsset clears
        ' AddingRecord on its first run, so the second event does nothing.
        If AddingRecord Then
            ' Without Rt_New the flag is dropped and no lookup appears.
            If Not Rt_New Then
                AddingRecord = False
                Exit Sub
            End If

            AddLinkedAsset()
        End If
    End Sub
    ''' <summary>
    ''' Moves the asset list to the linked child by searching the EquipID column for the link's
    ''' ChildID.
    ''' </summary>
    Private Sub btnOpenLinkedAsset_Click(sender As Object, e As EventArgs) Handles btnOpenLinkedAsset.Click
        If bsLinks.Count > 0 Then
            Dim R As DataRowView = bsLinks.Current
            Dim EquipUID As Integer = R("ChildID")

            bsAssets.Position = bsAssets.Find("EquipID", EquipUID)
        End If
    End Sub
#End Region
#Region "PRINT"
    ''' <summary>
    ''' The three print commands differ only in the two flags they pass to PrintAssetRecord: (False,
    ''' False) here, (False, True) for quick print and (True, False) for preview.
    ''' </summary>
    Private Sub rbPrint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrint.ItemClick
        If Not Rt_Print Then
            NotAllowed()
        Else
            If bsAssets.Count > 0 Then
                Me.Cursor = Cursors.WaitCursor

                PrintAssetRecord(AssetUID, False, False)

                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub
    Private Sub rbQuickPrint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbQuickPrint.ItemClick
        If Not Rt_Print Then
            NotAllowed()
        Else
            If bsAssets.Count > 0 Then
                Me.Cursor = Cursors.WaitCursor

                PrintAssetRecord(AssetUID, False, True)

                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' This is Public, unlike the other print handlers, so code outside the form can start a
    ''' preview. It checks Rt_Print itself, even when rbPrintPreview has already checked.
    ''' </summary>
    Public Sub PrintPreview()
        If Not Rt_Print Then
            NotAllowed()
        Else
            If bsAssets.Count > 0 Then
                Me.Cursor = Cursors.WaitCursor

                PrintAssetRecord(AssetUID, True, False)

                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub
    Private Sub rbPrintPreview_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        If Not Rt_Print Then
            NotAllowed()
        Else
            PrintPreview()
        End If
    End Sub
#End Region
#Region "SAFETY INSTRUCTIONS"
    ''' <summary>
    ''' Assigning safety instructions changes the asset row, so it needs edit rights.
    ''' </summary>
    Private Sub btnSafetyInstructions_Click(sender As Object, e As EventArgs) Handles btnSafetyInstructions.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            AssignSafetyInstructions()
        End If
    End Sub
    ''' <summary>
    ''' Works like AssignProperty: frmInsLookup.Tag carries the chosen ID into SafetyInsID and the
    ''' box's Tag, and btnSelect.Tag carries the display text. The dialog is disposed and the cursor
    ''' reset whether the user accepted or not.
    ''' </summary>
    Private Sub AssignSafetyInstructions()
        If bsAssets.Count < 1 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        If frmInsLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim R As DataRowView = bsAssets.Current
            R("SafetyInsID") = frmInsLookup.Tag
            txtSafetyIns.Tag = frmInsLookup.Tag
            txtSafetyIns.Text = frmInsLookup.btnSelect.Tag
        End If
        frmInsLookup.Dispose()
        Me.Cursor = Cursors.Default
    End Sub
#End Region
End Class
