' Ribbon handlers and load-time setup for the employee form, sharing the form's binding sources,
' table adapters and data set. Load fills the training table, applies the saved skin, refreshes
' data, fills the lookup combos, applies user rights and then restores the grid layout. Grid save
' and reset share one registry value. Reset writes "RESET" so the next load skips the restore, and
' every load writes "RELOAD" back. Saving commits pending edits, then writes benefits before
' employees. Changing tabs makes sure a benefits row exists once employees are loaded.
Imports DevExpress.UserSkins
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraPrinting
Partial Public Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Menu Functions "

    Private Sub SaveEmployee()
        Try
            ' EndEdit pushes edits still held in the bound controls into the data rows, so the
            ' updates below see them.
            bsEmployees.EndEdit()
            ' The Benefits tab's row is written first: oleSave accepts every pending change of the data set.
            bsBenefits.EndEdit()
            taBenefits.Update(MCMainDataSet.Benefits)
            HRData.oleSave(taEmployees.Adapter, MCMainDataSet, "Employees")
        Catch ex As Exception
            ' InStr is 1-based and returns 0 when the text is absent. Any error whose message
            ' mentions DeleteCommand is therefore dropped silently, and every other error is
            ' shown.
            If InStr(ex.Message, "DeleteCommand") < 1 Then
                MessageBox.Show(ex.Message, "Save Training Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    Private Sub rbGridPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick
        ' When printing is unavailable, the handler returns before calling the preview, so no
        ' preview is attempted.
        If GridControl1.IsPrintingAvailable = False Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Return
        End If
        GridControl1.ShowPrintPreview()
    End Sub
    Private Sub rbGridReset_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick
        Dim sMsg As String = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf & "WARNING: Any customization will be lost."
        ' Only Yes acts. No and Cancel leave the stored layout untouched.
        If MessageBox.Show(sMsg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' At the next load the check against "RELOAD" fails, so the saved layout is not
            ' restored and the designer layout shows. That load then writes "RELOAD" back.
            SaveSetting("Maintenance Coordinator", "HR", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub rbGridSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick
        ' The layout is stored under regKey, and load reapplies it only while the MainGrid setting
        ' reads "RELOAD".
        GridControl1.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub rbHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Human Resources.pdf"))
    End Sub

    Private Sub rbBrowseHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        ' FilterIndex is 1-based, so 2 selects the PDF entry of the filter. The dialog opens in
        ' the HelpFiles folder beside the application.
        With OpenFileDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            .FilterIndex = 2
        End With
        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LaunchApp(OpenFileDialog.FileName)
        End If
    End Sub
    ''' <summary>
    ''' Admins skip the whole block and keep the designer's states. For everyone else, each control
    ''' follows one right flag.
    ''' </summary>
    Private Sub ApplyUserRights()
        'Get the current rights from the permission module
        If Rt_Admin = False Then
            AllowUpdate = Rt_Edit
            rbDBDelete.Enabled = Rt_Delete
            rbDBAddNew.Enabled = Rt_New
            rbAddNew.Enabled = Rt_New
            rbDBPostChanges.Enabled = AllowUpdate
            rmPrintOptions.Enabled = Rt_Print
            nbPreviewEmployee.Visible = Rt_Print
            pageReports.Visible = Rt_Reports
            rbPrviewPhone.Visible = Rt_Reports
            rbGridSave.Enabled = Rt_Grid
            rbGridReset.Enabled = Rt_Grid
            rgRecords.Visible = Rt_Edit
            rbUserFields.Enabled = Rt_Setup
            rbGeneralDocs.Enabled = Rt_HRDocs
            rbCurrentDocs.Enabled = Rt_Docs
            rbNotes.Enabled = Rt_Notes
            'If no privileges exist for Documents and notes, hide the box.
            If Rt_Admin = False And Rt_HRDocs = False And Rt_Docs = False And Rt_Notes = False Then
                rgDocuments.Visible = False
            End If
            If Rt_Pay = False Then
                groupPayroll.Expanded = False
                groupPayroll.AllowHide = False
            End If

            ' TabPages is zero-based, so index 2 is the third tab.
            TabControl1.TabPages(2).PageVisible = Rt_Profile
            tabBenifits.PageVisible = Rt_Benefits
            SetDataNavigator(dataActivities, False)
            SetDataNavigator(dataDependants, False)
            SetDataNavigator(dataTraining, False)
            SetDataNavigator(dataSpecial, False)
        End If
    End Sub

    ''' <summary>
    ''' This runs on every tab change, not only for the benefits tab. It adds a benefits row when
    ''' employees are loaded but the current employee shows none.
    ''' </summary>
    Private Sub TabControl1_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl1.SelectedPageChanged
        'If the benefits tab has no record create one or fix error
        If bsBenefits.Count = 0 And bsEmployees.Count > 0 Then
            ' AddNew returns the new item, and IndexOf turns it into a position. This makes it
            ' Current, so the next line edits that row.
            bsBenefits.Position = bsBenefits.IndexOf(bsBenefits.AddNew())
            Dim drBene As DataRowView = bsBenefits.Current
            ' The new row gets UniqueID -1 and is linked to the employee through EmployUid. It is
            ' written to the database at once rather than waiting for a save.
            drBene("UniqueID") = -1
            drBene("EmployID") = EmployUid
            bsBenefits.EndEdit()
            taBenefits.Update(MCMainDataSet.Benefits)
            ' Command() returns the command-line arguments. The notice appears only when they are
            ' exactly "DevUser".
            If Command() = "DevUser" Then
                MsgBox("New Benfits added.", , "Development")
            End If
        End If
    End Sub

    Private Sub RibbonControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonControl1.Click

    End Sub

    Private Sub frmMainHR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taTraining.Fill(Me.MCMainDataSet.Training)

        BonusSkins.Register()
        ' The skin name comes from user settings. When none is stored, it falls back to the
        ' default look-and-feel's string.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", UserLookAndFeel.Default.ToString)

        RefreshData()
        ' Each combo is filled by FillQuickCombo with its own numeric argument. Rights are applied
        ' only after the combos are filled and the data is refreshed.
        FillQuickCombo(cboCrew, 8020, False)
        FillQuickCombo(cboJobTitle, 8010, False)
        FillQuickCombo(cboDepartment, 8022, False)
        FillQuickCombo(cboSecuirityLevel, 8028, False)
        FillQuickCombo(cboSecuirtyClearance, 8026, False)
        FillQuickCombo(cboEmgRelation, 8024, False)
        ApplyUserRights()
        bsEmployees.Sort = "Name"
        ' With no stored value, the default "RELOAD" applies, so a first run restores any layout
        ' saved under regKey.
        If GetSetting("Maintenance Coordinator", "HR", "MainGrid", "RELOAD") = "RELOAD" Then GridControl1.MainView.RestoreLayoutFromRegistry(regKey)
        SaveSetting("Maintenance Coordinator", "HR", "MainGrid", "RELOAD")
        ' With at least one employee, the current row ends on the first employee in Name order. An
        ' empty list skips both moves.
        If bsEmployees.Count > 0 Then
            bsEmployees.MoveLast()
            bsEmployees.MoveFirst()
        End If
        Activate()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Switching tabs also raises SelectedPageChanged, so the benefits check runs on a
        ' double-click as well.
        TabControl1.SelectedTabPage = tabDetails
    End Sub
#End Region

    Private Sub dataTraining_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataTraining.Click

    End Sub

    Private Sub dateHire_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateHire.EditValueChanged

    End Sub

    Private Sub dateHire_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dateHire.Validated
        ' Text that parses as a date is rewritten in short-date form. Unparseable text is left as
        ' typed.
        If IsDate(dateHire.Text) Then
            dateHire.Text = FormatDateTime(CDate(dateHire.Text), DateFormat.ShortDate)

        End If
    End Sub


    Private Sub dataActivities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataActivities.Click

    End Sub


#Region " Code From Sub Menu "

    Private Sub mnuAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAbout.ItemClick
        ShowAbout()
    End Sub
    Private Sub ShowAbout()
        Dim sModule As String = "Human Resources module"
        Dim sRecord As String
        Dim dtExe As DateTime
        Dim sPath As String = IO.Path.Combine(AppPath(), "Employees.exe")
        ' The write time is read before the existence check. It is shown only in the branch where
        ' the file exists.
        dtExe = IO.File.GetLastWriteTime(sPath)
        sRecord = "About Maintenance Coordinator ACC" & vbCrLf & vbCrLf
        sRecord = sRecord & "Current Module: " & sModule & vbCrLf & vbCrLf
        If IO.File.Exists(sPath) Then
            sRecord = sRecord & "Executable path: " & sPath & vbCrLf & vbCrLf
            sRecord = sRecord & "Last Build: " & FormatDateTime(dtExe, DateFormat.GeneralDate) & vbCrLf
        Else
            sRecord = sRecord & "Executable path: " & sPath & vbCrLf & "(PATH NOT VERIFIED)" & vbCrLf & vbCrLf
        End If
        ' The message ends with the main connection string read from My.Settings.
        sRecord = sRecord & vbCrLf & "Main Connection: " & vbCrLf & My.Settings.MCMainConnectionString
        MessageBox.Show(sRecord, sModule, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Dim Version As New selveZa.clsModules
    End Sub
#End Region


    Private Sub rbRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRefresh.ItemClick
        ' This reloads data through the same RefreshData call that load uses.
        RefreshData()
    End Sub
End Class
