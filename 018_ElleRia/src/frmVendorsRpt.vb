Imports zalsaRex.clsLookups

Public Class frmVendorsRpt
    Private Sub btnSelVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelVendor.Click
        With New zalsaRex.clsLookups
            If .ShowVendors(POData.MainConnect, True, True) = vbOK Then
                txtVendor.Text = .recCompany
                ' Tag holds the vendor ID used in the query. The text box is read-only, so a
                ' non-empty name means this lookup set Tag.
                txtVendor.Tag = .recUID
            End If
        End With
    End Sub

    Private Sub frmVendorsRpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set Start Date to Today
        dateStart.EditValue = FormatDateTime(Now, DateFormat.ShortDate)
        dateEnd.EditValue = FormatDateTime(Now, DateFormat.ShortDate)
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Dim sSQL As String

        'Make sure dates won't be reversed.

        'Vendor must be selected
        If Trim(txtVendor.Text) = "" Then
            MessageBox.Show("There is no vendor selected. Action canceled.", "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        'Dates must be in correct order
        If dateStart.EditValue > dateEnd.EditValue Then
            MessageBox.Show("The start date cannot be newer than the end date. Please correct and try again.", "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        'Create SQL for query - in case no data selected
        sSQL = "SELECT * FROM Purchase WHERE VendorID = " & txtVendor.Tag.ToString & " "

        'Add dates if needed
        If Not ckIncludeAllDates.Checked Then
            ' Both bounds are inclusive. With the load defaults, only today's orders match.
            sSQL &= String.Format(System.Globalization.CultureInfo.InvariantCulture, "AND PODate >= #{0:MM/dd/yyyy}# AND PODate <= #{1:MM/dd/yyyy}# ", CDate(dateStart.EditValue), CDate(dateEnd.EditValue))
        End If

        'Add sort order at the end
        sSQL &= "ORDER BY PODate"

        ' Tag carries the finished query back to whoever showed the dialog.
        Me.Tag = sSQL
        Me.DialogResult = DialogResult.OK
        ' Hiding instead of closing keeps the form, and its Tag, readable after it returns.
        Me.Hide()

    End Sub
End Class
