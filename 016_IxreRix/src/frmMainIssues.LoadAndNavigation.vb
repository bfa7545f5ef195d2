' Sets up the issues tracking form, loads the issue rows and lets the user move through, add,
' delete, save and cancel them. The load handler sets the skin, captions and layout key from
' IssuesType, calls RefreshData, then restores the saved grid layout, applies user rights and
' fills the lookup combos. RefreshData reloads the Issues table through taIssues and filters
' bsIssues to the current IssueType. The navigation buttons and dataActions all act on the current
' row of bsIssues. Removals and edits reach the database only when dataActions("EndEdit") calls
' taIssues.Update.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports C1.C1Report
Imports C1.C1Excel
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Imports drabeRex.SharedDocRoutines
Imports zalsaRex.SharedLookupRoutines


Partial Public Class frmMainIssues
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub frmMainIssues_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        GetMCSet()

        DevExpress.UserSkins.BonusSkins.Register()

        Dim usLookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel = DevExpress.LookAndFeel.UserLookAndFeel.Default
        ' The skin name comes from the registry, and the default look-and-feel's string form is
        ' the fallback when no skin was saved.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", usLookAndFeel.ToString)

        '**** Reset IssueData AutoFill 
        IssuesData.ResetAuto()

        ' Only the general branch assigns regKey, so maintenance issues keep whatever layout key
        ' regKey already holds.
        If IssuesType = IMaintenance Then
            barShortcuts.Caption = "Maintenance Issues"
            Text = "Maintenance Issues Tracking"
            barShortcuts.LargeImageIndex = 30
        Else
            barShortcuts.Caption = "General Issues"
            Text = "General Issues Tracking"
            regKey = "Maintenance Coordinator\GIssues\Layouts\MainLayout"
            barShortcuts.LargeImageIndex = 31
        End If
        BellaVel.modGeneralFunctions.FillComboTimes(Me.timeIssue, 15)
        RefreshData() '**** Get Issues linked to this Screen
        '**** Restore the layout if flag set
        If GetSetting("Maintenance Coordinator", "Issues", "MainGrid", "RELOAD") = "RELOAD" Then gridLookup.MainView.RestoreLayoutFromRegistry(regKey)
        ' The flag is written back as RELOAD on every load, so the next load restores the layout
        ' unless the value is changed in between.
        SaveSetting("Maintenance Coordinator", "Issues", "MainGrid", "RELOAD")
        ApplyUserRights()

        ' A failure while filling the combos is swallowed, so the form still opens and those
        ' combos keep whatever they held before.
        Try
            FillIssuesCombo(Me.cboLine, 1404, False, "")
            FillIssuesCombo(Me.cboClass, 1406, False, "")
            FillIssuesCombo(Me.cboCrew, 1402, False, "")
        Catch ex As Exception
        End Try

        '***** Activate the frame
        Me.Activate()
        RibbonControl1.SelectedPage = pageHome

    End Sub

    Private Sub RefreshData()

        ' Fill loads issues of every type, and the filter below narrows the bound list to the
        ' form's own type.
        Me.taIssues.Fill(ObmeRelDataSet.Issues)

        bsIssues.Filter = "IssueType = " & IssuesType.ToString
        ' Mono leaves the position at -1 after the filter; the list starts at its first row.
        bsIssues.MoveFirst()
        ' Mono's grid does not take up the rows Fill loads into the bound table; a reset shows them.
        bsIssues.ResetBindings(False)
    End Sub

#Region "MOVE"

    Private Sub rbDMMoveFirst_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsIssues.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsIssues.MovePrevious()
    End Sub

    Private Sub rbDBMoveNext_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsIssues.MoveNext()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsIssues.MoveLast()
    End Sub

#End Region

    ''' <summary>
    ''' Takes one of "Remove", "AddNew", "EndEdit" or "CancelEdit", and any other name shows an
    ''' error and changes nothing.
    ''' </summary>
    Private Sub dataActions(ByVal dAction As String)

        Dim DBRowView, myRowView As DataRowView
        Dim RecID As Integer
        Dim myReference, myMessage As String

        ' With an empty list only AddNew and EndEdit can go on: the other actions need a current
        ' row, and EndEdit still saves the removal of the last row.
        If bsIssues.Count < 1 And dAction <> "AddNew" And dAction <> "EndEdit" Then Exit Sub

        '**** Get Selected Row of Data
        DBRowView = bsIssues.Current

        '**** Set Up Delete Message if there is a selection
        RecID = -1
        myReference = ""
        myMessage = ""
        ' The reference and delete message are read only when a row exists, and the reference is
        ' cut to its first 100 characters.
        If bsIssues.Count > 0 Then
            RecID = DBRowView("IssueID")
            myReference = ""
            If Not IsDBNull(DBRowView("Reference")) Then myReference = Mid(DBRowView("Reference"), 1, 100)
            myMessage = "Do you really want to delete the selected record?" & vbCrLf & vbCrLf & myReference
        End If

        '***** Delete Record from Table
        If dAction = "Remove" Then
            ' The default button is No, so pressing Enter keeps the record. RemoveCurrent only
            ' drops the row from the bound table, and the delete reaches the database at the next
            ' EndEdit.
            If MessageBox.Show(myMessage, "Warning", MessageBoxButtons.YesNo,
                               MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Cursor = Cursors.Default
                Exit Sub
            Else
                Cursor = Cursors.WaitCursor
                bsIssues.RemoveCurrent()
                Cursor = Cursors.Default
            End If

            '***** Add New Record to Table
        ElseIf dAction = "AddNew" Then
            Dim DoWizard As Integer = MessageBox.Show("Do you want to add an issue record using the wizard?", "New Issue",
                MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            ' MessageBox returns DialogResult values that equal the VB constants vbCancel and
            ' vbYes, so the comparisons match.
            If DoWizard = vbCancel Then
                Me.Cursor = Cursors.Default
                Exit Sub
            ElseIf DoWizard = vbYes Then
                '**** Run The Wizard
                If frmIssueWizard.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The wizard saves through its own binding source. Its Reference is then used
                    ' to find the new row again after RefreshData rebuilds this form's list.
                    myRowView = frmIssueWizard.bsIssues.Current
                    Dim NewRef As String = myRowView("Reference")
                    RefreshData()
                    Me.bsIssues.Position = Me.bsIssues.Find("Reference", NewRef)
                    Me.TabControl.SelectedTabPage = Me.tabDetails
                End If
                ' The wizard is disposed whether or not the user confirmed it.
                frmIssueWizard.Dispose()
            Else
                AddNewRecord()
            End If

            '***** Update Database
        ElseIf dAction = "EndEdit" Then
            Try
                ' Without the edit right, nothing is committed or saved, and no message tells the
                ' user so.
                If Rt_Edit Then
                    Cursor = Cursors.WaitCursor
                    bsIssues.EndEdit()
                    taIssues.Update(ObmeRelDataSet.Issues)
                End If
                Cursor = Cursors.Default
            Catch ex As Exception
                Dim ExMessage As String = ex.Message
                ' Errors whose message contains "DeleteCommand" are not shown, while any other
                ' update error is displayed.
                If InStr(ExMessage, "DeleteCommand") = 0 Then _
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Cursor = Cursors.Default
            End Try

            '**** Cancel current changes
        ElseIf dAction = "CancelEdit" Then
            ' Discards the pending changes on the current row and leaves the table as it was at
            ' the last EndEdit.
            bsIssues.CancelEdit()

        Else
            MessageBox.Show("Invalid Data Action: " & dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Cursor = Cursors.Default

    End Sub

End Class
