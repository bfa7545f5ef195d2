''' <summary>
''' Collects the filter and sort choices for an inventory report on a tabbed form, and turns them
''' into a query when Accept is clicked. Next and Previous move between the tab pages, stepping over
''' a hidden neighbouring page, and setNextPreviousStates keeps both buttons in step after every
''' page change. Each text box holds either a value chosen from a lookup list or the text "Use All",
''' which means that column is not filtered. Accept stores a full SELECT statement in Tag, fills
''' PartFilter and PartSort, sets DialogResult to OK and hides the form, so the caller can read
''' these values afterwards.
''' </summary>
Public Class frmInventoryRpt
    ''' <summary>
    ''' These codes are passed to ShowQuick, one per lookup button, together with the caption for
    ''' that list.
    ''' </summary>
    Private Const Parts_Class As Short = 3010
    Private Const Parts_Location As Short = 3020
    Private Const Parts_Storage As Short = 3025
    Private Const Parts_Account As Short = 3030
    ''' <summary>
    ''' Holds the WHERE conditions without the WHERE keyword, and PartSort holds the ORDER BY column
    ''' list; only btnAccept_Click sets them.
    ''' </summary>
    Public PartFilter As String
    Public PartSort As String

    Private Sub btnPrevious_Click(sender As System.Object, e As System.EventArgs) Handles btnPrevious.Click
        Dim Page As Short

        Page = TabControl.SelectedTabPageIndex

        ' Steps back over at most one hidden page; for example, from page 3 with page 2 hidden,
        ' the form lands on page 1.
        If TabControl.SelectedTabPageIndex > 0 Then
            If TabControl.TabPages(Page - 1).PageVisible = False Then
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 2
            Else
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 1
            End If
        End If
        setNextPreviousStates()
    End Sub
    ''' <summary>
    ''' Enables Previous everywhere except the first page and Next everywhere except the last, going
    ''' by index only, whether or not pages are hidden.
    ''' </summary>
    Private Sub setNextPreviousStates()
        If TabControl.SelectedTabPageIndex < 1 Then
            btnPrevious.Enabled = False
        Else
            btnPrevious.Enabled = True
        End If

        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub
    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click
        Dim Page As Short

        Page = TabControl.SelectedTabPageIndex

        ' Mirrors btnPrevious_Click; for example, from page 1 with page 2 hidden, the form moves
        ' to page 3.
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            If TabControl.TabPages(Page + 1).PageVisible = False Then
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 2
            Else
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 1
            End If
        End If
        setNextPreviousStates()
    End Sub

    ''' <summary>
    ''' Keeps the buttons right when the user clicks a tab header directly instead of using Next or
    ''' Previous.
    ''' </summary>
    Private Sub TabControl_SelectedPageChanged(sender As System.Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged
        setNextPreviousStates()
    End Sub

    Private Sub frmInventoryRpt_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '================================================================
        'Use this to add items to the SortBy
        '================================================================
        With cboSortBy.Properties.Items
            ' Each item's position is the SelectedIndex that btnAccept_Click maps to an ORDER BY
            ' clause, so any change to this list must be matched there.
            .Add("Description")
            .Add("Reference")
            .Add("Part No")
            .Add("Location")
            .Add("Storage")
            .Add("Classification")
            .Add("Account")
        End With
        cboSortBy.SelectedIndex = 0
    End Sub

    Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click
        Dim SQLstring As String


        ' The fixed first condition lets every optional clause below begin with AND, whichever
        ' clauses are added.
        SQLstring = "SELECT * FROM Inventory WHERE PartCnt <> -1 "
        PartFilter = "PartCnt <> -1 "


        '================================================================
        'Always do this, this is standard
        '================================================================
        If txtLocation.Text <> "Use All" Then
            ' Single quotes are doubled so the value stays inside its literal, for example Bay 'A'
            ' becomes 'Bay ''A'''.
            SQLstring = SQLstring & "AND Location = '" & Replace(txtLocation.Text, "'", "''") & "' "
            PartFilter = PartFilter & "AND Location = '" & Replace(txtLocation.Text, "'", "''") & "' "
        End If
        If txtStorage.Text <> "Use All" Then
            SQLstring = SQLstring & "AND StorageLocation = '" & Replace(txtStorage.Text, "'", "''") & "' "
            PartFilter = PartFilter & "AND StorageLocation = '" & Replace(txtStorage.Text, "'", "''") & "' "
        End If
        If txtClasses.Text <> "Use All" Then
            SQLstring = SQLstring & "AND Classification = '" & Replace(txtClasses.Text, "'", "''") & "' "
            PartFilter = PartFilter & "AND Classification = '" & Replace(txtClasses.Text, "'", "''") & "' "
        End If
        If txtAccount.Text <> "Use All" Then
            SQLstring = SQLstring & "AND Account = '" & Replace(txtAccount.Text, "'", "''") & "' "
            PartFilter = PartFilter & "AND Account = '" & Replace(txtAccount.Text, "'", "''") & "' "
        End If
        ' The price range goes into SQLstring only, never PartFilter, and only when both bounds
        ' are numeric; otherwise it is left out without a message.
        If ckIgnoreCosts.Checked = False Then
            If IsNumeric(calcLower.Text) And IsNumeric(calcHigher.Text) Then
                ' Invariant culture writes the decimal separator as a point, so an entry of 12,5
                ' in a comma-decimal locale becomes 12.5 in the SQL.
                SQLstring = SQLstring & "AND (UnitPrice >= " & CDec(calcLower.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
                SQLstring = SQLstring & " AND UnitPrice <= " & CDec(calcHigher.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ") "
            End If
        End If
        SQLstring = SQLstring & "ORDER BY "

        ' StorageLocation is the second sort key, except when sorting by storage, where
        ' Description takes that place.
        Select Case cboSortBy.SelectedIndex
            Case 0
                SQLstring = SQLstring & "Description, StorageLocation"
                PartSort = "Description, StorageLocation"
            Case 1
                SQLstring = SQLstring & "Reference, StorageLocation"
                PartSort = "Reference, StorageLocation"
            Case 2
                SQLstring = SQLstring & "PartNo, StorageLocation"
                PartSort = "PartNo, StorageLocation"
            Case 3
                SQLstring = SQLstring & "Location, StorageLocation"
                PartSort = "Location, StorageLocation"
            Case 4
                SQLstring = SQLstring & "StorageLocation, Description"
                PartSort = "StorageLocation, Description"
            Case 5
                SQLstring = SQLstring & "Classification, StorageLocation"
                PartSort = "Classification, StorageLocation"
            ' Covers index 6 (Account) and also any index not listed above, such as -1 when
            ' nothing is selected.
            Case Else
                SQLstring = SQLstring & "Account, StorageLocation"
                PartSort = "Account, StorageLocation"
        End Select

        ' The caller reads the query from Tag and the public fields afterwards; hiding instead of
        ' closing keeps this instance and its values available.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Tag = SQLstring
        Me.Hide()
    End Sub

    Private Sub btnGetLocation_Click(sender As System.Object, e As System.EventArgs) Handles btnGetLocation.Click
        ' qwkText is copied only when ShowQuick returns vbOK, so cancelling the lookup leaves the
        ' current text unchanged.
        Dim ItemDesc As New zalsaRex.clsLookups

        If ItemDesc.ShowQuick(PartsData.MainConnect, Parts_Location, "Locations", False, False) = vbOK Then
            txtLocation.Text = ItemDesc.qwkText
        End If
        ItemDesc = Nothing
    End Sub
    Private Sub btnGetStorage_Click(sender As System.Object, e As System.EventArgs) Handles btnGetStorage.Click
        Dim ItemDesc As New zalsaRex.clsLookups

        If ItemDesc.ShowQuick(PartsData.MainConnect, Parts_Storage, "Storage Locations", False, False) = vbOK Then
            txtStorage.Text = ItemDesc.qwkText
        End If
        ItemDesc = Nothing
    End Sub
    Private Sub btnGetClasses_Click(sender As System.Object, e As System.EventArgs) Handles btnGetClasses.Click
        Dim ItemDesc As New zalsaRex.clsLookups

        If ItemDesc.ShowQuick(PartsData.MainConnect, Parts_Class, "Classifications", False, False) = vbOK Then
            txtClasses.Text = ItemDesc.qwkText
        End If
        ItemDesc = Nothing
    End Sub
    Private Sub btnGetAccount_Click(sender As System.Object, e As System.EventArgs) Handles btnGetAccount.Click
        Dim ItemDesc As New zalsaRex.clsLookups

        If ItemDesc.ShowQuick(PartsData.MainConnect, Parts_Account, "Accounts", False, False) = vbOK Then
            txtAccount.Text = ItemDesc.qwkText
        End If
        ItemDesc = Nothing
    End Sub
    ''' <summary>
    ''' Restores the "Use All" marker, so btnAccept_Click adds no condition for this column.
    ''' </summary>
    Private Sub btnAllAccounts_Click(sender As System.Object, e As System.EventArgs) Handles btnAllAccounts.Click
        txtAccount.Text = "Use All"
    End Sub

    Private Sub btnAllClasses_Click(sender As System.Object, e As System.EventArgs) Handles btnAllClasses.Click
        txtClasses.Text = "Use All"
    End Sub

    Private Sub btnAllLocations_Click(sender As System.Object, e As System.EventArgs) Handles btnAllLocations.Click
        txtLocation.Text = "Use All"
    End Sub

    Private Sub btnAllStorage_Click(sender As System.Object, e As System.EventArgs) Handles btnAllStorage.Click
        txtStorage.Text = "Use All"
    End Sub
End Class
