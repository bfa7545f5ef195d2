' Lets the user tick which sections to include, with Rt_Pay deciding whether the payroll box can
' be used, both on load and when selecting all.
Imports DevExpress.XtraEditors

Public Class frmRptComplete


    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        ckAddress.Checked = True
        ckDependants.Checked = True
        ckEmergency.Checked = True
        ckFinancial.Checked = True
        ckInsurance.Checked = True
        ' Payroll is ticked only when Rt_Pay is true, matching the disabled state set on load.
        If Rt_Pay Then ckPayroll.Checked = True
        ckSercurity.Checked = True
        ckTelephone.Checked = True
        ckUserFields.Checked = True
        ckTraining.Checked = True
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Me.DialogResult = DialogResult.OK
        ' Hiding rather than disposing keeps the form's checkbox states readable after the modal
        ' dialog returns OK.
        Me.Hide()
    End Sub

    Private Sub frmRptComplete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ckPayroll.Enabled = Rt_Pay
    End Sub
End Class
