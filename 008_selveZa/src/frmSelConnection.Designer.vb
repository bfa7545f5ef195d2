<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelConnection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelConnection))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboConnections = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ckUseCustom = New DevExpress.XtraEditors.CheckEdit()
        Me.grpCustom = New DevExpress.XtraEditors.GroupControl()
        Me.btnSetConnection = New DevExpress.XtraEditors.SimpleButton()
        Me.txtConnection = New DevExpress.XtraEditors.MemoEdit()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.cboConnections.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckUseCustom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCustom.SuspendLayout()
        CType(Me.txtConnection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(21, 61)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(207, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Existing Application Database Connections:"
        '
        'cboConnections
        '
        Me.cboConnections.EditValue = "Main Database"
        Me.cboConnections.Location = New System.Drawing.Point(251, 58)
        Me.cboConnections.Name = "cboConnections"
        Me.cboConnections.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboConnections.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboConnections.Size = New System.Drawing.Size(190, 20)
        Me.cboConnections.TabIndex = 1
        '
        'ckUseCustom
        '
        Me.ckUseCustom.Location = New System.Drawing.Point(21, 89)
        Me.ckUseCustom.Name = "ckUseCustom"
        Me.ckUseCustom.Properties.Caption = "Use Custom Connection"
        Me.ckUseCustom.Size = New System.Drawing.Size(277, 19)
        Me.ckUseCustom.TabIndex = 2
        '
        'grpCustom
        '
        Me.grpCustom.Controls.Add(Me.btnSetConnection)
        Me.grpCustom.Controls.Add(Me.txtConnection)
        Me.grpCustom.Location = New System.Drawing.Point(21, 119)
        Me.grpCustom.Name = "grpCustom"
        Me.grpCustom.Size = New System.Drawing.Size(420, 113)
        Me.grpCustom.TabIndex = 3
        Me.grpCustom.Text = "Custom Connection"
        '
        'btnSetConnection
        '
        Me.btnSetConnection.Enabled = False
        Me.btnSetConnection.Location = New System.Drawing.Point(312, 83)
        Me.btnSetConnection.Name = "btnSetConnection"
        Me.btnSetConnection.Size = New System.Drawing.Size(103, 23)
        Me.btnSetConnection.TabIndex = 1
        Me.btnSetConnection.Text = "Set Connection"
        '
        'txtConnection
        '
        Me.txtConnection.Enabled = False
        Me.txtConnection.Location = New System.Drawing.Point(5, 24)
        Me.txtConnection.Name = "txtConnection"
        Me.txtConnection.Size = New System.Drawing.Size(410, 53)
        Me.txtConnection.TabIndex = 0
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Database Connection 32h.png")
        Me.LargeImages.Images.SetKeyName(1, "Close 32h.png")
        Me.LargeImages.Images.SetKeyName(2, "CompleteOK2_32.png")
        Me.LargeImages.Images.SetKeyName(3, "data.png")
        '
        'btnAccept
        '
        Me.btnAccept.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAccept.ImageIndex = 2
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(26, 238)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(82, 34)
        Me.btnAccept.TabIndex = 25
        Me.btnAccept.Text = "Accept"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImageIndex = 1
        Me.btnClose.ImageList = Me.LargeImages
        Me.btnClose.Location = New System.Drawing.Point(354, 238)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(82, 34)
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "Close"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(21, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(427, 47)
        Me.Panel1.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 0
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(325, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "     Choose Your Data Connection"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmSelConnection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 279)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpCustom)
        Me.Controls.Add(Me.ckUseCustom)
        Me.Controls.Add(Me.cboConnections)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSelConnection"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Set or Select Database Connection"
        CType(Me.cboConnections.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckUseCustom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCustom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCustom.ResumeLayout(False)
        CType(Me.txtConnection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboConnections As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ckUseCustom As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grpCustom As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSetConnection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtConnection As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
