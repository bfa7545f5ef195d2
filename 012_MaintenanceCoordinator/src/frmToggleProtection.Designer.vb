<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToggleProtection
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToggleProtection))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ckProtectionON = New DevExpress.XtraEditors.CheckEdit()
        Me.bsSettings = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New Maintenance_Coordinator.MCMainDataSet()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboProtectionType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.components = New System.ComponentModel.Container()
        Me.medImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.taMainSettings = New Maintenance_Coordinator.MCMainDataSetTableAdapters.MainSettingsTableAdapter()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ckProtectionON.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboProtectionType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ckProtectionON)
        Me.GroupControl1.Location = New System.Drawing.Point(14, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(315, 79)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Toggle Password Protection "
        '
        'ckProtectionON
        '
        Me.ckProtectionON.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsSettings, "PWOn", True))
        Me.ckProtectionON.Location = New System.Drawing.Point(23, 38)
        Me.ckProtectionON.Name = "ckProtectionON"
        Me.ckProtectionON.Properties.Caption = "Password Protection On"
        Me.ckProtectionON.Size = New System.Drawing.Size(248, 15)
        Me.ckProtectionON.TabIndex = 0
        '
        'bsSettings
        '
        Me.bsSettings.DataMember = "MainSettings"
        Me.bsSettings.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboProtectionType)
        Me.GroupControl2.Location = New System.Drawing.Point(14, 97)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(315, 86)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Password Protection Mode"
        '
        'cboProtectionType
        '
        Me.cboProtectionType.EditValue = "Use Maintenance Coordinator Accounts"
        Me.cboProtectionType.Location = New System.Drawing.Point(23, 40)
        Me.cboProtectionType.Name = "cboProtectionType"
        Me.cboProtectionType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProtectionType.Properties.Items.AddRange(New Object() {"Use Maintenance Coordinator User Accounts", "Use Windows Login Information (User Names)"})
        Me.cboProtectionType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboProtectionType.Size = New System.Drawing.Size(269, 20)
        Me.cboProtectionType.TabIndex = 0
        '
        'medImages
        '
        Me.medImages.ImageStream = CType(resources.GetObject("medImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.medImages.TransparentColor = System.Drawing.Color.Transparent
        Me.medImages.Images.SetKeyName(0, "Apply 24h.png")
        Me.medImages.Images.SetKeyName(1, "Close24h.png")
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 0
        Me.btnAccept.ImageList = Me.medImages
        Me.btnAccept.Location = New System.Drawing.Point(27, 196)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(89, 38)
        Me.btnAccept.TabIndex = 2
        Me.btnAccept.Text = "Accept"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 1
        Me.btnCancel.ImageList = Me.medImages
        Me.btnCancel.Location = New System.Drawing.Point(226, 196)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(89, 38)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'taMainSettings
        '
        Me.taMainSettings.ClearBeforeFill = True
        '
        'frmToggleProtection
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(344, 246)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmToggleProtection"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Password Protection"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.ckProtectionON.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboProtectionType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckProtectionON As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboProtectionType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents medImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsSettings As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As Maintenance_Coordinator.MCMainDataSet
    Friend WithEvents taMainSettings As Maintenance_Coordinator.MCMainDataSetTableAdapters.MainSettingsTableAdapter
End Class
