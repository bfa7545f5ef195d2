<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOWizard
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.lblReportName = New DevExpress.XtraEditors.LabelControl()
        Me.groupFilter = New DevExpress.XtraEditors.GroupControl()
        Me.lblPOTypes = New DevExpress.XtraEditors.LabelControl()
        Me.cboPOTypes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDateType = New DevExpress.XtraEditors.LabelControl()
        Me.cboDateType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblFrom = New DevExpress.XtraEditors.LabelControl()
        Me.dteFrom = New DevExpress.XtraEditors.DateEdit()
        Me.lblTo = New DevExpress.XtraEditors.LabelControl()
        Me.dteTo = New DevExpress.XtraEditors.DateEdit()
        Me.groupSort = New DevExpress.XtraEditors.GroupControl()
        Me.cboSortBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.lblReportName.Location = New System.Drawing.Point(12, 9)
        Me.lblReportName.Size = New System.Drawing.Size(360, 20)
        Me.lblReportName.Name = "lblReportName"
        Me.lblReportName.Text = "     Purchasing Filter Wizard"
        Me.groupFilter.Location = New System.Drawing.Point(12, 36)
        Me.groupFilter.Size = New System.Drawing.Size(360, 140)
        Me.groupFilter.Name = "groupFilter"
        Me.groupFilter.Text = "Select"
        Me.groupFilter.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblPOTypes, Me.cboPOTypes, Me.lblDateType, Me.cboDateType, Me.lblFrom, Me.dteFrom, Me.lblTo, Me.dteTo})
        Me.lblPOTypes.Location = New System.Drawing.Point(10, 28)
        Me.lblPOTypes.Size = New System.Drawing.Size(100, 20)
        Me.lblPOTypes.Text = "Documents"
        Me.cboPOTypes.Location = New System.Drawing.Point(120, 25)
        Me.cboPOTypes.Size = New System.Drawing.Size(220, 20)
        Me.cboPOTypes.Name = "cboPOTypes"
        Me.cboPOTypes.Properties.Items.AddRange(New Object() {"Requisitions", "Purchase Orders", "All Documents"})
        Me.lblDateType.Location = New System.Drawing.Point(10, 54)
        Me.lblDateType.Size = New System.Drawing.Size(100, 20)
        Me.lblDateType.Text = "Date"
        Me.cboDateType.Location = New System.Drawing.Point(120, 51)
        Me.cboDateType.Size = New System.Drawing.Size(220, 20)
        Me.cboDateType.Name = "cboDateType"
        Me.cboDateType.Properties.Items.AddRange(New Object() {"Document Date", "Date Ordered", "Date Required", "Date Promised", "Date Completed"})
        Me.lblFrom.Location = New System.Drawing.Point(10, 80)
        Me.lblFrom.Size = New System.Drawing.Size(100, 20)
        Me.lblFrom.Text = "From"
        Me.dteFrom.Location = New System.Drawing.Point(120, 77)
        Me.dteFrom.Size = New System.Drawing.Size(220, 20)
        Me.dteFrom.Name = "dteFrom"
        Me.lblTo.Location = New System.Drawing.Point(10, 106)
        Me.lblTo.Size = New System.Drawing.Size(100, 20)
        Me.lblTo.Text = "To"
        Me.dteTo.Location = New System.Drawing.Point(120, 103)
        Me.dteTo.Size = New System.Drawing.Size(220, 20)
        Me.dteTo.Name = "dteTo"
        Me.groupSort.Location = New System.Drawing.Point(12, 182)
        Me.groupSort.Size = New System.Drawing.Size(360, 56)
        Me.groupSort.Name = "groupSort"
        Me.groupSort.Text = "Sort By"
        Me.groupSort.Controls.Add(Me.cboSortBy)
        Me.cboSortBy.Location = New System.Drawing.Point(120, 25)
        Me.cboSortBy.Size = New System.Drawing.Size(220, 20)
        Me.cboSortBy.Name = "cboSortBy"
        Me.cboSortBy.Properties.Items.AddRange(New Object() {"Document Number", "Date Ordered", "Vendor", "Cost Center", "Project", "Classification"})
        Me.btnOK.Location = New System.Drawing.Point(216, 248)
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Text = "OK"
        Me.btnCancel.Location = New System.Drawing.Point(297, 248)
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(384, 285)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblReportName, Me.groupFilter, Me.groupSort, Me.btnOK, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "frmPOWizard"
        Me.Text = "Purchasing Wizard"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblReportName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupFilter As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPOTypes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPOTypes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDateType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDateType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteFrom As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents groupSort As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboSortBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
