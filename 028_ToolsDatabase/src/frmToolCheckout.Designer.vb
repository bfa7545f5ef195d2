<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToolCheckout
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToolCheckout))
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.groupEmployee = New DevExpress.XtraEditors.GroupControl()
        Me.btnSelectEmployee = New DevExpress.XtraEditors.SimpleButton()
        Me.txtReference = New DevExpress.XtraEditors.TextEdit()
        Me.lblReference = New DevExpress.XtraEditors.LabelControl()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.groupDates = New DevExpress.XtraEditors.GroupControl()
        Me.dateReturned = New DevExpress.XtraEditors.DateEdit()
        Me.lblReturned = New DevExpress.XtraEditors.LabelControl()
        Me.DueDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblDueDate = New DevExpress.XtraEditors.LabelControl()
        Me.dateOut = New DevExpress.XtraEditors.DateEdit()
        Me.lblDateOut = New DevExpress.XtraEditors.LabelControl()
        Me.groupCondition = New DevExpress.XtraEditors.GroupControl()
        Me.txtComments = New DevExpress.XtraEditors.MemoEdit()
        Me.lblComments = New DevExpress.XtraEditors.LabelControl()
        Me.cboCondition = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCondition = New DevExpress.XtraEditors.LabelControl()
        CType(Me.groupEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupEmployee.SuspendLayout()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupDates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDates.SuspendLayout()
        CType(Me.dateReturned.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateReturned.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DueDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateOut.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupCondition.SuspendLayout()
        CType(Me.txtComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(228, 417)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "Cancel"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "CloseHeaderAndFooter_32x32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "check_in_out32h.png")
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(33, 417)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 24
        Me.btnAccept.Text = "Accept"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(-42, -40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 29)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "      Employees Database"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitle.ImageIndex = 2
        Me.lblTitle.ImageList = Me.LargeImages
        Me.lblTitle.Location = New System.Drawing.Point(12, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(273, 29)
        Me.lblTitle.TabIndex = 26
        Me.lblTitle.Text = "      Tool Check Out-In"
        '
        'groupEmployee
        '
        Me.groupEmployee.Controls.Add(Me.btnSelectEmployee)
        Me.groupEmployee.Controls.Add(Me.txtReference)
        Me.groupEmployee.Controls.Add(Me.lblReference)
        Me.groupEmployee.Controls.Add(Me.txtName)
        Me.groupEmployee.Controls.Add(Me.lblName)
        Me.groupEmployee.Location = New System.Drawing.Point(16, 50)
        Me.groupEmployee.Name = "groupEmployee"
        Me.groupEmployee.Size = New System.Drawing.Size(331, 94)
        Me.groupEmployee.TabIndex = 27
        Me.groupEmployee.Text = "Employee Information"
        '
        'btnSelectEmployee
        '
        Me.btnSelectEmployee.Location = New System.Drawing.Point(249, 54)
        Me.btnSelectEmployee.Name = "btnSelectEmployee"
        Me.btnSelectEmployee.Size = New System.Drawing.Size(62, 23)
        Me.btnSelectEmployee.TabIndex = 4
        Me.btnSelectEmployee.Text = "Select"
        '
        'txtReference
        '
        Me.txtReference.Location = New System.Drawing.Point(114, 56)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Properties.MaxLength = 30
        Me.txtReference.Size = New System.Drawing.Size(119, 20)
        Me.txtReference.TabIndex = 3
        '
        'lblReference
        '
        Me.lblReference.Location = New System.Drawing.Point(17, 59)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(50, 13)
        Me.lblReference.TabIndex = 2
        Me.lblReference.Text = "Reference"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(114, 28)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 30
        Me.txtName.Size = New System.Drawing.Size(206, 20)
        Me.txtName.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(17, 31)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(27, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name"
        '
        'groupDates
        '
        Me.groupDates.Controls.Add(Me.dateReturned)
        Me.groupDates.Controls.Add(Me.lblReturned)
        Me.groupDates.Controls.Add(Me.DueDate)
        Me.groupDates.Controls.Add(Me.lblDueDate)
        Me.groupDates.Controls.Add(Me.dateOut)
        Me.groupDates.Controls.Add(Me.lblDateOut)
        Me.groupDates.Location = New System.Drawing.Point(17, 152)
        Me.groupDates.Name = "groupDates"
        Me.groupDates.Size = New System.Drawing.Size(329, 123)
        Me.groupDates.TabIndex = 28
        Me.groupDates.Text = "Date Information"
        '
        'dateReturned
        '
        Me.dateReturned.EditValue = Nothing
        Me.dateReturned.Location = New System.Drawing.Point(113, 88)
        Me.dateReturned.Name = "dateReturned"
        Me.dateReturned.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateReturned.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateReturned.Size = New System.Drawing.Size(100, 20)
        Me.dateReturned.TabIndex = 5
        '
        'lblReturned
        '
        Me.lblReturned.Location = New System.Drawing.Point(16, 91)
        Me.lblReturned.Name = "lblReturned"
        Me.lblReturned.Size = New System.Drawing.Size(71, 13)
        Me.lblReturned.TabIndex = 4
        Me.lblReturned.Text = "Date Returned"
        '
        'DueDate
        '
        Me.DueDate.EditValue = Nothing
        Me.DueDate.Location = New System.Drawing.Point(113, 60)
        Me.DueDate.Name = "DueDate"
        Me.DueDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DueDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DueDate.Size = New System.Drawing.Size(100, 20)
        Me.DueDate.TabIndex = 3
        '
        'lblDueDate
        '
        Me.lblDueDate.Location = New System.Drawing.Point(16, 63)
        Me.lblDueDate.Name = "lblDueDate"
        Me.lblDueDate.Size = New System.Drawing.Size(45, 13)
        Me.lblDueDate.TabIndex = 2
        Me.lblDueDate.Text = "Due Date"
        '
        'dateOut
        '
        Me.dateOut.EditValue = Nothing
        Me.dateOut.Location = New System.Drawing.Point(113, 31)
        Me.dateOut.Name = "dateOut"
        Me.dateOut.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOut.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOut.Size = New System.Drawing.Size(100, 20)
        Me.dateOut.TabIndex = 1
        '
        'lblDateOut
        '
        Me.lblDateOut.Location = New System.Drawing.Point(16, 34)
        Me.lblDateOut.Name = "lblDateOut"
        Me.lblDateOut.Size = New System.Drawing.Size(88, 13)
        Me.lblDateOut.TabIndex = 0
        Me.lblDateOut.Text = "Checked Out Date"
        '
        'groupCondition
        '
        Me.groupCondition.Controls.Add(Me.txtComments)
        Me.groupCondition.Controls.Add(Me.lblComments)
        Me.groupCondition.Controls.Add(Me.cboCondition)
        Me.groupCondition.Controls.Add(Me.lblCondition)
        Me.groupCondition.Location = New System.Drawing.Point(17, 286)
        Me.groupCondition.Name = "groupCondition"
        Me.groupCondition.Size = New System.Drawing.Size(329, 119)
        Me.groupCondition.TabIndex = 29
        Me.groupCondition.Text = "Tool Condition"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(113, 67)
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Properties.MaxLength = 100
        Me.txtComments.Size = New System.Drawing.Size(155, 37)
        Me.txtComments.TabIndex = 3
        '
        'lblComments
        '
        Me.lblComments.Location = New System.Drawing.Point(16, 67)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(50, 13)
        Me.lblComments.TabIndex = 2
        Me.lblComments.Text = "Comments"
        '
        'cboCondition
        '
        Me.cboCondition.Location = New System.Drawing.Point(113, 29)
        Me.cboCondition.Name = "cboCondition"
        Me.cboCondition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCondition.Properties.Items.AddRange(New Object() {"Poor", "Fair", "Good", "Very Good", "Excellent"})
        Me.cboCondition.Properties.MaxLength = 30
        Me.cboCondition.Size = New System.Drawing.Size(157, 20)
        Me.cboCondition.TabIndex = 1
        '
        'lblCondition
        '
        Me.lblCondition.Location = New System.Drawing.Point(16, 32)
        Me.lblCondition.Name = "lblCondition"
        Me.lblCondition.Size = New System.Drawing.Size(68, 13)
        Me.lblCondition.TabIndex = 0
        Me.lblCondition.Text = "Tool Condition"
        '
        'frmToolCheckout
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(364, 465)
        Me.Controls.Add(Me.groupCondition)
        Me.Controls.Add(Me.groupDates)
        Me.Controls.Add(Me.groupEmployee)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmToolCheckout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tool Check Out-In"
        CType(Me.groupEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupEmployee.ResumeLayout(False)
        Me.groupEmployee.PerformLayout()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupDates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDates.ResumeLayout(False)
        Me.groupDates.PerformLayout()
        CType(Me.dateReturned.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateReturned.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DueDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOut.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupCondition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupCondition.ResumeLayout(False)
        Me.groupCondition.PerformLayout()
        CType(Me.txtComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents groupEmployee As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSelectEmployee As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtReference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblReference As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupDates As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dateReturned As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblReturned As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DueDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDueDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateOut As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDateOut As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupCondition As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtComments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblComments As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCondition As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCondition As DevExpress.XtraEditors.LabelControl
End Class
