''' <summary>
''' Lets the user fill in checkout details and confirm them. On load the account combo box is
''' filled, and the checked-out-by button opens an employee lookup whose chosen name goes into the
''' text box. Select sets the dialog result to OK and hides the form rather than closing it.
''' </summary>
Public Class frmCheckout
    Const Parts_Account As Int16 = 3030

#Region "Form Events"
    Private Sub btnCheckedOutBy_Click(sender As System.Object, e As System.EventArgs) Handles btnCheckedOutBy.Click

        Dim lookupObj As New zalsaRex.clsLookups
        Dim ShowEmpAllCompanies As Int16

        Me.Cursor = Cursors.WaitCursor

        ShowEmpAllCompanies = 0

        ShowEmpAllCompanies = lookupObj.ShowEmployees(My.Settings.MCMainConnectionString, False, False, "")

        ' Only a return value of 1 copies the looked-up name, and any other result leaves the text
        ' box as it was.
        If ShowEmpAllCompanies = 1 Then
            txtCheckedOutBy.Text = lookupObj.recName
        End If

        lookupObj = Nothing

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmCheckout_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'fill combobox
        FillQuickCombo(cboAccount, Parts_Account, True)
    End Sub

    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        'Return OK result
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub
#End Region


End Class
