<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDoctoFolder
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDoctoFolder))
        Me.grpFolders = New DevExpress.XtraEditors.GroupControl()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.treeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnMovetoFolder = New DevExpress.XtraEditors.SimpleButton()
        Me.medImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grpFolders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFolders.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpFolders
        '
        Me.grpFolders.Controls.Add(Me.TreeView1)
        Me.grpFolders.Location = New System.Drawing.Point(15, 7)
        Me.grpFolders.Name = "grpFolders"
        Me.grpFolders.Size = New System.Drawing.Size(248, 502)
        Me.grpFolders.TabIndex = 5
        Me.grpFolders.Text = "Select Folder to Move To"
        '
        'TreeView1
        '
        Me.TreeView1.AllowDrop = True
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.treeImages
        Me.TreeView1.Location = New System.Drawing.Point(2, 21)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(244, 479)
        Me.TreeView1.TabIndex = 2
        '
        'treeImages
        '
        Me.treeImages.ImageStream = CType(resources.GetObject("treeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.treeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.treeImages.Images.SetKeyName(0, "Closed folder 16h.png")
        Me.treeImages.Images.SetKeyName(1, "Open file 16h.png")
        Me.treeImages.Images.SetKeyName(2, "text_16h.png")
        Me.treeImages.Images.SetKeyName(3, "arrow_right_green16h.ico")
        '
        'btnMovetoFolder
        '
        Me.btnMovetoFolder.ImageIndex = 1
        Me.btnMovetoFolder.ImageList = Me.medImages
        Me.btnMovetoFolder.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnMovetoFolder.Location = New System.Drawing.Point(287, 7)
        Me.btnMovetoFolder.Name = "btnMovetoFolder"
        Me.btnMovetoFolder.Size = New System.Drawing.Size(106, 53)
        Me.btnMovetoFolder.TabIndex = 6
        Me.btnMovetoFolder.Text = "Move To Folder"
        '
        'medImages
        '
        Me.medImages.ImageStream = CType(resources.GetObject("medImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.medImages.TransparentColor = System.Drawing.Color.Transparent
        Me.medImages.Images.SetKeyName(0, "Close24h.png")
        Me.medImages.Images.SetKeyName(1, "MoveToFolder24h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.medImages
        Me.btnCancel.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCancel.Location = New System.Drawing.Point(289, 79)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(104, 54)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'frmDoctoFolder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 516)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpFolders)
        Me.Controls.Add(Me.btnMovetoFolder)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmDoctoFolder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Move Document"
        CType(Me.grpFolders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFolders.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpFolders As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents treeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnMovetoFolder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents medImages As ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
