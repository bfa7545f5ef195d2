Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBackup
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBackup))
        Me.btnBackupNow = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBackupPath = New DevExpress.XtraEditors.MemoEdit()
        Me.btnBrowsePath = New DevExpress.XtraEditors.SimpleButton()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtBackupPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBackupNow
        '
        Me.btnBackupNow.ImageIndex = 3
        Me.btnBackupNow.ImageList = Me.LargeImages
        Me.btnBackupNow.Location = New System.Drawing.Point(164, 140)
        Me.btnBackupNow.Name = "btnBackupNow"
        Me.btnBackupNow.Size = New System.Drawing.Size(129, 52)
        Me.btnBackupNow.TabIndex = 0
        Me.btnBackupNow.Text = "Backup Now"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(32, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Backup Folder Path:"
        '
        'txtBackupPath
        '
        Me.txtBackupPath.Location = New System.Drawing.Point(32, 41)
        Me.txtBackupPath.Name = "txtBackupPath"
        Me.txtBackupPath.Properties.ReadOnly = True
        Me.txtBackupPath.Size = New System.Drawing.Size(404, 44)
        Me.txtBackupPath.TabIndex = 2
        Me.txtBackupPath.UseOptimizedRendering = True
        '
        'btnBrowsePath
        '
        Me.btnBrowsePath.Location = New System.Drawing.Point(32, 91)
        Me.btnBrowsePath.Name = "btnBrowsePath"
        Me.btnBrowsePath.Size = New System.Drawing.Size(138, 28)
        Me.btnBrowsePath.TabIndex = 3
        Me.btnBrowsePath.Text = "Set Backup Path"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Database Connection 32h.png")
        Me.LargeImages.Images.SetKeyName(1, "Close 32h.png")
        Me.LargeImages.Images.SetKeyName(2, "arrow_u_turn32h.png")
        Me.LargeImages.Images.SetKeyName(3, "Copy Database32x32.png")
        Me.LargeImages.Images.SetKeyName(4, "CompleteOK2_32.png")
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImageIndex = 1
        Me.btnClose.ImageList = Me.LargeImages
        Me.btnClose.Location = New System.Drawing.Point(338, 237)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(82, 34)
        Me.btnClose.TabIndex = 27
        Me.btnClose.Text = "End"
        '
        'btnAccept
        '
        Me.btnAccept.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAccept.ImageIndex = 2
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(56, 237)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(82, 34)
        Me.btnAccept.TabIndex = 26
        Me.btnAccept.Text = "Return"
        '
        'frmBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(461, 296)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnBrowsePath)
        Me.Controls.Add(Me.txtBackupPath)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnBackupNow)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBackup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Backup"
        CType(Me.txtBackupPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBackupNow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBackupPath As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnBrowsePath As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
End Class
