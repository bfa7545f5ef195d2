''' <summary>
''' Lets the user choose asset filters and a sort order across wizard tab pages, then turns those
''' choices into an Equipment query. The Previous and Next buttons move between pages and skip a
''' neighbouring page that is hidden. After each move, and after any page change,
''' setNextPreviousStates enables or disables the two buttons. Each lookup button fills a text box
''' from a pick list, and each matching "Use All" button puts back the text that means no condition.
''' On Accept, the finished SQL goes into Tag, the WHERE and ORDER BY parts go into AssetFilter and
''' AssetSort, and the form is hidden with an OK result so the caller can read all three.
''' </summary>
Public Class frmAssetWizard

#Region "Moves between tabs"
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        Dim SID As Short = TabControl.SelectedTabPageIndex
        If (TabControl.SelectedTabPageIndex > 0) Then
            ' A hidden previous page is skipped by stepping back two. For example, from index 3
            ' with page 2 hidden, the wizard lands on index 1. Only one hidden page in a row is
            ' skipped.
            If Not TabControl.TabPages.Item(SID - 1).PageVisible Then
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 2
            Else
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 1
            End If
        End If
        setNextPreviousStates()
    End Sub
    Private Sub setNextPreviousStates()
        ' Previous is enabled only from index 1 onward. Next is enabled on every page but the
        ' last, so with 5 pages Next turns off at index 4.
        If TabControl.SelectedTabPageIndex < 1 Then btnPrevious.Enabled = False Else btnPrevious.Enabled = True
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then btnNext.Enabled = True Else btnNext.Enabled = False
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim SID As Short = TabControl.SelectedTabPageIndex
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            ' A hidden next page is skipped by stepping forward two. For example, from index 1
            ' with page 2 hidden, the wizard lands on index 3.
            If Not TabControl.TabPages.Item(SID + 1).PageVisible Then
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 2
            Else
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 1
            End If
        End If
        setNextPreviousStates()
    End Sub
    ''' <summary>
    ''' Keeps the button states right when the page is changed directly on the tab control rather
    ''' than through Previous or Next.
    ''' </summary>
    Private Sub TabControl_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged
        setNextPreviousStates()
    End Sub

#End Region
#Region "Save & Build"
    ''' <summary>
    ''' The same conditions as the SQL WHERE clause, without the SELECT keyword. It is rebuilt on
    ''' each Accept.
    ''' </summary>
    Public AssetFilter As String = ""
    ''' <summary>
    ''' The ORDER BY column list on its own, matching the one added to the SQL.
    ''' </summary>
    Public AssetSort As String = ""

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Dim strSQL As String

        'load fields into grid
        strSQL = "SELECT * FROM Equipment WHERE EquipID <> -1  "
        AssetFilter = "EquipID <> -1 "
        ' The exact text "Use All" means no condition for that field. Any other text becomes an
        ' equality test, with single quotes doubled so that a name such as O'Brien stays inside
        ' the string literal.
        If Not txtLocation.Text = "Use All" Then
            strSQL = strSQL & "AND Location = '" & Replace(txtLocation.Text, "'", "''") & "' "
            AssetFilter = AssetFilter & "AND Location = '" & Replace(txtLocation.Text, "'", "''") & "' "
        End If
        If Not txtBuilding.Text = "Use All" Then
            strSQL = strSQL & "AND Building = '" & Replace(txtBuilding.Text, "'", "''") & "' "
            AssetFilter = AssetFilter & "AND Building = '" & Replace(txtBuilding.Text, "'", "''") & "' "
        End If
        If Not txtClasses.Text = "Use All" Then
            strSQL = strSQL & "AND Classification = '" & Replace(txtClasses.Text, "'", "''") & "' "
            AssetFilter = AssetFilter & "AND Classification = '" & Replace(txtClasses.Text, "'", "''") & "' "
        End If
        If Not txtAccount.Text = "Use All" Then
            strSQL = strSQL & "AND Account = '" & Replace(txtAccount.Text, "'", "''") & "' "
            AssetFilter = AssetFilter & "AND Account = '" & Replace(txtAccount.Text, "'", "''") & "' "
        End If
        If Not txtAssignment.Text = "Use All" Then
            strSQL = strSQL & "AND AssignedTo = '" & Replace(txtAssignment.Text, "'", "''") & "' "
            AssetFilter = AssetFilter & "AND AssignedTo = '" & Replace(txtAssignment.Text, "'", "''") & "' "
        End If
        If Not txtMaker.Text = "Use All" Then
            strSQL = strSQL & "AND Manufacturer = '" & Replace(txtMaker.Text, "'", "''") & "' "
            AssetFilter = AssetFilter & "AND Manufacturer = '" & Replace(txtMaker.Text, "'", "''") & "' "
        End If
        ' Index 0 keeps only in-service assets and index 1 keeps only those out of service. Any
        ' other index, including no selection, adds no status condition.
        If cboStatus.SelectedIndex = 0 Then
            strSQL = strSQL & "AND InService = True "
            AssetFilter = AssetFilter & "AND InService = True "
        ElseIf cboStatus.SelectedIndex = 1 Then
            strSQL = strSQL & "AND InService = False "
            AssetFilter = AssetFilter & "AND InService = False "
        End If

        ' For example, Location "Main", status index 0 and sort index 1 give: SELECT * FROM
        ' Equipment WHERE EquipID <> -1  AND Location = 'Main' AND InService = True ORDER BY
        ' Description, Reference.
        strSQL = strSQL & "ORDER BY "
        Select Case cboSortBy.SelectedIndex
            Case 0  'by reference
                strSQL = strSQL & "Reference, Description"
                AssetSort = "Reference, Description"
            Case 1  'by Description
                strSQL = strSQL & "Description, Reference"
                AssetSort = "Description, Reference"
            Case 2  'by Location
                strSQL = strSQL & "Location, Description"
                AssetSort = "Location, Description"
            Case 3  'by Accounts
                strSQL = strSQL & "Account, Description"
                AssetSort = "Account, Description"
            Case 4  'by Classes
                strSQL = strSQL & "Classification, Description"
                AssetSort = "Classification, Description"
            Case 5  'by Assigned
                strSQL = strSQL & "AssignedTo, Description"
                AssetSort = "AssignedTo, Description"
            ' Catches index 6 and any other value, including -1 when nothing is selected, so a
            ' sort order is always added.
            Case Else 'by Building
                strSQL = strSQL & "Building, Description"
                AssetSort = "Building, Description"
        End Select
        ' The form is hidden rather than closed, so the caller can still read Tag, AssetFilter and
        ' AssetSort after the dialog returns OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Tag = strSQL
        Me.Hide()

    End Sub
#End Region
    ''' <summary>
    ''' Codes passed to ShowQuick to choose which lookup list is shown.
    ''' </summary>
    Private Const Gen_Location As Short = 10
    Private Const Gen_Class As Short = 20
    Private Const Asset_Account As Short = 4008
    Private Const Asset_Maker As Short = 4010
    Private Const Asset_Building As Short = 4014
    Private Const Asset_Room As Short = 4016
    Private Sub btnGetLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetLocation.Click
        Dim LU As New zalsaRex.clsLookups
        ' The text box changes only when the lookup returns 1. Any other result leaves the current
        ' value, including "Use All", as it was.
        Select Case LU.ShowQuick(AssetsData.MainConnect, Gen_Location, "Locations", False, False)
            Case 1
                txtLocation.Text = LU.qwkText
        End Select
        LU = Nothing
    End Sub
    Private Sub btnAllLocations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllLocations.Click
        txtLocation.Text = "Use All"
    End Sub
    Private Sub btnGetBuilding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetBuilding.Click
        Dim LU As New zalsaRex.clsLookups
        Select Case LU.ShowQuick(AssetsData.MainConnect, Asset_Building, "Buildings", False, False)
            Case 1
                txtBuilding.Text = LU.qwkText
        End Select
        LU = Nothing
    End Sub
    Private Sub btnAllBuildings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllBuildings.Click
        txtBuilding.Text = "Use All"
    End Sub

    Private Sub btnGetClasses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetClasses.Click
        Dim LU As New zalsaRex.clsLookups
        Select Case LU.ShowQuick(AssetsData.MainConnect, Gen_Class, "Classifications", False, False)
            Case 1
                txtClasses.Text = LU.qwkText
        End Select
        LU = Nothing
    End Sub
    Private Sub btnAllClasses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllClasses.Click
        txtClasses.Text = "Use All"
    End Sub

    Private Sub btnGetMaker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetMaker.Click
        Dim LU As New zalsaRex.clsLookups
        ' Here the code is passed as a literal rather than through one of the constants above.
        Select Case LU.ShowQuick(AssetsData.MainConnect, 6602, "Manufacturers", False, False)
            Case 1
                txtMaker.Text = LU.qwkText
        End Select
        LU = Nothing
    End Sub
    Private Sub btnAllMakers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllMakers.Click
        txtMaker.Text = "Use All"
    End Sub

    Private Sub btnGetAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetAccount.Click
        Dim LU As New zalsaRex.clsLookups
        Select Case LU.ShowQuick(AssetsData.MainConnect, Asset_Account, "Accounts", False, False)
            Case 1
                txtAccount.Text = LU.qwkText
        End Select
        LU = Nothing
    End Sub
    Private Sub btnAllAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllAccounts.Click
        txtAccount.Text = "Use All"
    End Sub

    Private Sub btnGetAssignment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetAssignment.Click
        Dim LU As New zalsaRex.clsLookups
        ' Assignment is picked from the employee list, and the chosen record's name becomes the
        ' AssignedTo filter value.
        Select Case LU.ShowEmployees(AssetsData.MainConnect, False, False, "")
            Case 1
                txtAssignment.Text = LU.recName
        End Select
    End Sub
    Private Sub btnAllAssignments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllAssignments.Click
        txtAssignment.Text = "Use All"
    End Sub
End Class
