''' <summary>
''' Collects trip report filters (date range, asset, employee, designation, project and purpose) and
''' turns them into a TripLog query string. Each Select button opens a zalsaRex.clsLookups picker
''' against MainConnect and copies the choice into a text box. Each All button writes the "Use All"
''' marker, which BuildSql treats as no filter. Asset and employee choices keep their UID in the
''' text box's Tag for BuildSql, while the other three filters use the shown text itself. On Accept
''' the query is left in Me.Tag with DialogResult OK, and the form is hidden rather than closed so
''' the caller can still read it.
''' </summary>
Public Class frmTripReport
    ''' <summary>
    ''' These codes are passed to ShowQuick to choose which quick-assign list each Select button
    ''' opens.
    ''' </summary>
    Private Const Trip_Purpose As Int16 = 4060
    Private Const Trip_Design As Int16 = 4062
    Private Const Trip_Project As Int16 = 4064
    Private Sub frmTripReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both pickers start on the current moment, so an untouched range covers one day, and
        ' Accept then warns that the dates match.
        dateStart.EditValue = Now
        dateEnd.EditValue = Now
    End Sub
    Private Sub btnSelectEmployee_Click(sender As Object, e As EventArgs) Handles btnSelectEmployee.Click
        Dim myLookups As New zalsaRex.clsLookups
        ' A return of 1 means a row was chosen; any other value leaves the previous filter in
        ' place.
        If myLookups.ShowEmployees(MainConnect, False, False, "") = 1 Then
            txtEmployee.Text = myLookups.recName
            ' BuildSql reads the UID from Tag, not the displayed name.
            txtEmployee.Tag = myLookups.recUID
        End If
        myLookups = Nothing
    End Sub
    Private Sub btnSelectAsset_Click(sender As Object, e As EventArgs) Handles btnSelectAsset.Click
        Dim myLookups As New zalsaRex.clsLookups
        If myLookups.ShowAssets(MainConnect, False, False, "") = 1 Then
            txtAssetName.Text = myLookups.recDescription
            txtAssetName.Tag = myLookups.recUID
        End If
        myLookups = Nothing
    End Sub
    Private Sub btnUseAllAssets_Click(sender As Object, e As EventArgs) Handles btnUseAllAssets.Click
        txtAssetName.Text = "Use All"
    End Sub
    Private Sub btnAllEmployees_Click(sender As Object, e As EventArgs) Handles btnAllEmployees.Click
        txtEmployee.Text = "Use All"
    End Sub
    Private Sub ValidateDates()
        ' Only the end date moves, so the range never runs backwards. Setting dateEnd fires its
        ' change handler once more, which finds nothing to correct and stops.
        If dateStart.EditValue > dateEnd.EditValue Then dateEnd.EditValue = dateStart.EditValue
    End Sub
    Private Sub dateEnd_EditValueChanged(sender As Object, e As EventArgs) Handles dateEnd.EditValueChanged
        ValidateDates()
    End Sub
    Private Sub dateStart_EditValueChanged(sender As Object, e As EventArgs) Handles dateStart.EditValueChanged
        ValidateDates()
    End Sub
    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Dim resp As DialogResult
        If ckAllDates.Checked = False Then 'Validate dates
            ' DateValue drops the time part, so two picks on the same day match even if their
            ' times differ.
            If DateValue(dateStart.EditValue) = DateValue(dateEnd.EditValue) Then
                resp = MessageBox.Show("WARNING: The selected Start and End Dates are the same! Do you want to continue?", "WARNING", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
                ' No and Cancel both abort, leaving the form open for changes.
                If resp <> Windows.Forms.DialogResult.Yes Then Exit Sub
            End If
        End If
        ' The caller gets the query through Tag, and Hide keeps the form alive for that read.
        Me.Tag = BuildSql()
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub
    Private Function BuildSql() As String
        Dim qTripStart As String = ""
        Dim qTripEnd As String = ""
        Dim myReturn As String = ""
        ' The first condition only starts the AND chain; trips saved without a purpose count too.
        Dim mySql As String = "SELECT * FROM TripLog WHERE (Purpose Is Null Or Purpose <> 'Who Cares Charlie')"
        ' Invariant MM/dd/yyyy keeps the #-delimited date literal the same whatever the PC's
        ' regional settings are.
        qTripStart = CDate(dateStart.EditValue).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        ' The end bound is the day after the chosen end date, used with a strict less-than. For
        ' example, an end of 15 March gives 03/16/yyyy, so trips ending any time on the 15th are
        ' kept.
        qTripEnd = CDate(dateEnd.EditValue).Date.AddDays(1).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

        ' The UID is appended unquoted, as a number.
        If txtAssetName.Text <> "Use All" Then mySql &= " AND AssetUID = " & txtAssetName.Tag.ToString
        If txtEmployee.Text <> "Use All" Then mySql &= " AND EmployeeUID = " & txtEmployee.Tag.ToString
        ' Doubling single quotes keeps a value that contains an apostrophe inside its quoted
        ' literal.
        If txtDesignation.Text <> "Use All" Then mySql &= " AND Designation = '" & Replace(txtDesignation.Text, "'", "''") & "'"
        If txtProject.Text <> "Use All" Then mySql &= " AND Project = '" & Replace(txtProject.Text, "'", "''") & "'"
        If txtPurpose.Text <> "Use All" Then mySql &= " AND Purpose = '" & Replace(txtPurpose.Text, "'", "''") & "'"
        ' With All Dates checked, no date condition is added at all.
        If ckAllDates.Checked = False Then mySql &= " AND TripStart >= #" & qTripStart.ToString & "# AND TripEnd < #" & qTripEnd.ToString & "#"

        mySql &= " ORDER BY TripStart, AssetUID"

        myReturn = mySql
        Return myReturn
    End Function
    Private Sub btnSelectDesignation_Click(sender As Object, e As EventArgs) Handles btnSelectDesignation.Click
        Dim mLookups As New zalsaRex.clsLookups
        If mLookups.ShowQuick(MainConnect, Trip_Design, "QuickAssign Selection", False, False) = 1 Then
            txtDesignation.Text = mLookups.qwkText
        End If
        mLookups = Nothing
    End Sub
    Private Sub btnAllDesignations_Click(sender As Object, e As EventArgs) Handles btnAllDesignations.Click
        txtDesignation.Text = "Use All"
    End Sub
    Private Sub btnSelectProject_Click(sender As Object, e As EventArgs) Handles btnSelectProject.Click
        Dim mLookups As New zalsaRex.clsLookups
        If mLookups.ShowQuick(MainConnect, Trip_Project, "QuickAssign Selection", False, False) = 1 Then
            txtProject.Text = mLookups.qwkText
        End If
        mLookups = Nothing
    End Sub
    Private Sub btnAllProjects_Click(sender As Object, e As EventArgs) Handles btnAllProjects.Click
        txtProject.Text = "Use All"
    End Sub
    Private Sub btnSelectPurpose_Click(sender As Object, e As EventArgs) Handles btnSelectPurpose.Click
        Dim myLookups As New zalsaRex.clsLookups
        If myLookups.ShowQuick(MainConnect, Trip_Purpose, "QuickAssign Selection", False, False) = 1 Then
            txtPurpose.Text = myLookups.qwkText
        End If
        myLookups = Nothing
    End Sub
    Private Sub btnAllPurpose_Click(sender As Object, e As EventArgs) Handles btnAllPurpose.Click
        txtPurpose.Text = "Use All"
    End Sub
End Class
