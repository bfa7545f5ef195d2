''' <summary>
''' Builds the work-order filter for one asset from the form's controls. LoadandConnect sets the
''' asset ID, caption and default dates first. btnAccept_Click then appends type, status and date
''' clauses, stores them in two Tag properties, and hides the form with OK.
''' </summary>
Public Class frmAssetWORpt

    ''' <summary>
    ''' Set only by LoadandConnect; stays 0 if that is never called.
    ''' </summary>
    Private AssetUID As Integer

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Dim WOCriteria As String = "SELECT * FROM WorkOrders WHERE AssetID = " & AssetUID.ToString & " "
        ' Gets the same clauses as WOCriteria but without the SELECT and asset prefix.
        Dim WOSORTStatus As String = ""

        ' Get WO type Filter
        If RadioGroup1.SelectedIndex = 0 Then
            ' Index 0 keeps types below 5 and index 1 keeps types above 4; any other index adds no
            ' type clause.
            WOCriteria &= "AND WOType < 5 "
            WOSORTStatus &= "AND WOType < 5 "
        ElseIf RadioGroup1.SelectedIndex = 1 Then
            WOCriteria &= "AND WOType > 4 "
            WOSORTStatus &= "AND WOType > 4 "
        End If

        ' Get WO status code part of filter
        If cboStatus.SelectedIndex = 0 Then
            ' Index 0 keeps status 9 only and index 1 keeps statuses 1 through 8; other indexes
            ' add no status clause.
            WOCriteria &= "AND Status = 9 "
            WOSORTStatus &= "AND Status = 9 "
        ElseIf cboStatus.SelectedIndex = 1 Then
            WOCriteria &= "AND (Status > 0 AND Status < 9) "
            WOSORTStatus &= "AND (Status > 0 AND Status < 9) "
        End If

        ' Get part based on dates of filter
        If ckUseAllDates.Checked = False Then

            If DateValue(dateStart.EditValue) = DateValue(dateEnd.EditValue) Then
                If Not MessageBox.Show("WARNING: The selected Start and End Dates are the same! Do you want to continue?", _
                                       "WARNING", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    ' Only an explicit Yes continues; No or Cancel leave without setting
                    ' DialogResult.
                    Exit Sub
                End If
            End If

            If cboStatus.SelectedIndex = 0 Then ' Use Completion Date for Comp WOs
                ' Adding a day and using < takes in the whole end day, so an end date of 03/05
                ' gives < #03/06/yyyy#. Invariant culture keeps month-first order in the #
                ' literals.
                WOCriteria &= String.Format(Globalization.CultureInfo.InvariantCulture, "AND CompletionDate >= #{0:MM/dd/yyyy}# AND CompletionDate < #{1:MM/dd/yyyy}# ", DateValue(dateStart.EditValue), DateValue(dateEnd.EditValue).AddDays(1))
                WOSORTStatus &= String.Format(Globalization.CultureInfo.InvariantCulture, "AND CompletionDate >= #{0:MM/dd/yyyy}# AND CompletionDate < #{1:MM/dd/yyyy}# ", DateValue(dateStart.EditValue), DateValue(dateEnd.EditValue).AddDays(1))
            Else ' Otherwise use Start Date
                WOCriteria &= String.Format(Globalization.CultureInfo.InvariantCulture, "AND StartDate >= #{0:MM/dd/yyyy}# AND StartDate < #{1:MM/dd/yyyy}# ", DateValue(dateStart.EditValue), DateValue(dateEnd.EditValue).AddDays(1))
                WOSORTStatus &= String.Format(Globalization.CultureInfo.InvariantCulture, "AND StartDate >= #{0:MM/dd/yyyy}# AND StartDate < #{1:MM/dd/yyyy}# ", DateValue(dateStart.EditValue), DateValue(dateEnd.EditValue).AddDays(1))
            End If
        End If

        Tag = WOCriteria
        btnAccept.Tag = WOSORTStatus

        DialogResult = Windows.Forms.DialogResult.OK
        Hide()
    End Sub

    Public Sub LoadandConnect(ByVal EquipUID As Integer, Optional ByVal FrmCaption As String = "Work Orders Report")
        Text = FrmCaption
        AssetUID = EquipUID

        dateStart.EditValue = Now
        dateEnd.EditValue = Now

        ' Index 2 matches neither type branch, so no type filter is applied by default.
        RadioGroup1.SelectedIndex = 2

    End Sub

End Class
