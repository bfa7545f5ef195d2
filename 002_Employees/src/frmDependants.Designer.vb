<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDependants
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDependants))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtEmployeeName = New DevExpress.XtraEditors.TextEdit()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.txtDepName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dateDOB = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnRelationsShip = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.components = New System.ComponentModel.Container()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboGender = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboRelationship = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateDOB.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateDOB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGender.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRelationship.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.txtEmployeeName)
        Me.PanelControl1.Location = New System.Drawing.Point(16, 11)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(317, 54)
        Me.PanelControl1.TabIndex = 0
        '
        'txtEmployeeName
        '
        Me.txtEmployeeName.Location = New System.Drawing.Point(15, 19)
        Me.txtEmployeeName.Name = "txtEmployeeName"
        Me.txtEmployeeName.Properties.ReadOnly = True
        Me.txtEmployeeName.Size = New System.Drawing.Size(280, 20)
        Me.txtEmployeeName.TabIndex = 0
        Me.txtEmployeeName.TabStop = False
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(16, 89)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(94, 13)
        Me.lblName.TabIndex = 1
        Me.lblName.Text = "Dependent's Name:"
        '
        'txtDepName
        '
        Me.txtDepName.Location = New System.Drawing.Point(119, 86)
        Me.txtDepName.Name = "txtDepName"
        Me.txtDepName.Size = New System.Drawing.Size(214, 20)
        Me.txtDepName.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 122)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Date of Birth:"
        '
        'dateDOB
        '
        Me.dateDOB.EditValue = Nothing
        Me.dateDOB.Location = New System.Drawing.Point(119, 119)
        Me.dateDOB.Name = "dateDOB"
        Me.dateDOB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateDOB.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateDOB.Size = New System.Drawing.Size(100, 20)
        Me.dateDOB.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 151)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Relation:"
        '
        'btnRelationsShip
        '
        Me.btnRelationsShip.Location = New System.Drawing.Point(285, 149)
        Me.btnRelationsShip.Name = "btnRelationsShip"
        Me.btnRelationsShip.Size = New System.Drawing.Size(48, 18)
        Me.btnRelationsShip.TabIndex = 7
        Me.btnRelationsShip.Text = "Manage"
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(31, 229)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 29
        Me.btnAccept.Text = "Accept"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(234, 229)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 30
        Me.btnCancel.Text = "Cancel"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(16, 181)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl3.TabIndex = 31
        Me.LabelControl3.Text = "Gender:"
        '
        'cboGender
        '
        Me.cboGender.EditValue = "Male"
        Me.cboGender.Location = New System.Drawing.Point(119, 178)
        Me.cboGender.Name = "cboGender"
        Me.cboGender.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGender.Properties.Items.AddRange(New Object() {"Male", "Female"})
        Me.cboGender.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboGender.Size = New System.Drawing.Size(100, 20)
        Me.cboGender.TabIndex = 32
        '
        'cboRelationship
        '
        Me.cboRelationship.Location = New System.Drawing.Point(119, 148)
        Me.cboRelationship.Name = "cboRelationship"
        Me.cboRelationship.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRelationship.Size = New System.Drawing.Size(160, 20)
        Me.cboRelationship.TabIndex = 6
        '
        'frmDependants
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(358, 273)
        Me.Controls.Add(Me.cboGender)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnRelationsShip)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.dateDOB)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtDepName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.cboRelationship)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDependants"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dependent"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateDOB.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateDOB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGender.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRelationship.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtEmployeeName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDepName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateDOB As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRelationsShip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboGender As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboRelationship As DevExpress.XtraEditors.ComboBoxEdit
End Class
