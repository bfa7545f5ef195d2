<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserFields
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUserFields))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.components = New System.ComponentModel.Container()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtUser3 = New DevExpress.XtraEditors.TextEdit()
        Me.bsSpecial = New System.Windows.Forms.BindingSource()
        Me.lblUser8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser7 = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser6 = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser5 = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser4 = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser8 = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGroupTitle = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.MCMainDataSet = New MCMainDataSet()
        Me.taSpecial = New MCMainDataSetTableAdapters.SpecialTableAdapter()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ImageIndex = 2
        Me.Label2.ImageList = Me.LargeImages
        Me.Label2.Location = New System.Drawing.Point(20, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(435, 29)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "     User Defined Fields Assignments"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "FormsDesigner32h.png")
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtUser3)
        Me.GroupControl1.Controls.Add(Me.lblUser8)
        Me.GroupControl1.Controls.Add(Me.txtUser7)
        Me.GroupControl1.Controls.Add(Me.lblUser7)
        Me.GroupControl1.Controls.Add(Me.txtUser6)
        Me.GroupControl1.Controls.Add(Me.lblUser6)
        Me.GroupControl1.Controls.Add(Me.txtUser5)
        Me.GroupControl1.Controls.Add(Me.lblUser5)
        Me.GroupControl1.Controls.Add(Me.txtUser4)
        Me.GroupControl1.Controls.Add(Me.lblUser4)
        Me.GroupControl1.Controls.Add(Me.txtUser8)
        Me.GroupControl1.Controls.Add(Me.lblUser3)
        Me.GroupControl1.Controls.Add(Me.txtUser2)
        Me.GroupControl1.Controls.Add(Me.lblUser2)
        Me.GroupControl1.Controls.Add(Me.txtUser1)
        Me.GroupControl1.Controls.Add(Me.lblUser1)
        Me.GroupControl1.Controls.Add(Me.txtGroupTitle)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(21, 78)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(512, 194)
        Me.GroupControl1.TabIndex = 15
        Me.GroupControl1.Text = "User Defined Fields"
        '
        'txtUser3
        '
        Me.txtUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title3", True))
        Me.txtUser3.Location = New System.Drawing.Point(106, 123)
        Me.txtUser3.Name = "txtUser3"
        Me.txtUser3.Size = New System.Drawing.Size(140, 20)
        Me.txtUser3.TabIndex = 17
        '
        'bsSpecial
        '
        Me.bsSpecial.DataMember = "Special"
        Me.bsSpecial.DataSource = Me.MCMainDataSet
        '
        'lblUser8
        '
        Me.lblUser8.Location = New System.Drawing.Point(265, 150)
        Me.lblUser8.Name = "lblUser8"
        Me.lblUser8.Size = New System.Drawing.Size(60, 13)
        Me.lblUser8.TabIndex = 16
        Me.lblUser8.Text = "User Field 8:"
        '
        'txtUser7
        '
        Me.txtUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title7", True))
        Me.txtUser7.Location = New System.Drawing.Point(349, 123)
        Me.txtUser7.Name = "txtUser7"
        Me.txtUser7.Size = New System.Drawing.Size(140, 20)
        Me.txtUser7.TabIndex = 15
        '
        'lblUser7
        '
        Me.lblUser7.Location = New System.Drawing.Point(265, 124)
        Me.lblUser7.Name = "lblUser7"
        Me.lblUser7.Size = New System.Drawing.Size(60, 13)
        Me.lblUser7.TabIndex = 14
        Me.lblUser7.Text = "User Field 7:"
        '
        'txtUser6
        '
        Me.txtUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title6", True))
        Me.txtUser6.Location = New System.Drawing.Point(349, 97)
        Me.txtUser6.Name = "txtUser6"
        Me.txtUser6.Size = New System.Drawing.Size(140, 20)
        Me.txtUser6.TabIndex = 13
        '
        'lblUser6
        '
        Me.lblUser6.Location = New System.Drawing.Point(265, 98)
        Me.lblUser6.Name = "lblUser6"
        Me.lblUser6.Size = New System.Drawing.Size(60, 13)
        Me.lblUser6.TabIndex = 12
        Me.lblUser6.Text = "User Field 6:"
        '
        'txtUser5
        '
        Me.txtUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title5", True))
        Me.txtUser5.Location = New System.Drawing.Point(349, 71)
        Me.txtUser5.Name = "txtUser5"
        Me.txtUser5.Size = New System.Drawing.Size(140, 20)
        Me.txtUser5.TabIndex = 11
        '
        'lblUser5
        '
        Me.lblUser5.Location = New System.Drawing.Point(265, 72)
        Me.lblUser5.Name = "lblUser5"
        Me.lblUser5.Size = New System.Drawing.Size(60, 13)
        Me.lblUser5.TabIndex = 10
        Me.lblUser5.Text = "User Field 5:"
        '
        'txtUser4
        '
        Me.txtUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title4", True))
        Me.txtUser4.Location = New System.Drawing.Point(106, 149)
        Me.txtUser4.Name = "txtUser4"
        Me.txtUser4.Size = New System.Drawing.Size(140, 20)
        Me.txtUser4.TabIndex = 9
        '
        'lblUser4
        '
        Me.lblUser4.Location = New System.Drawing.Point(22, 150)
        Me.lblUser4.Name = "lblUser4"
        Me.lblUser4.Size = New System.Drawing.Size(60, 13)
        Me.lblUser4.TabIndex = 8
        Me.lblUser4.Text = "User Field 4:"
        '
        'txtUser8
        '
        Me.txtUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title8", True))
        Me.txtUser8.Location = New System.Drawing.Point(349, 149)
        Me.txtUser8.Name = "txtUser8"
        Me.txtUser8.Size = New System.Drawing.Size(140, 20)
        Me.txtUser8.TabIndex = 7
        '
        'lblUser3
        '
        Me.lblUser3.Location = New System.Drawing.Point(22, 124)
        Me.lblUser3.Name = "lblUser3"
        Me.lblUser3.Size = New System.Drawing.Size(60, 13)
        Me.lblUser3.TabIndex = 6
        Me.lblUser3.Text = "User Field 3:"
        '
        'txtUser2
        '
        Me.txtUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title2", True))
        Me.txtUser2.Location = New System.Drawing.Point(106, 97)
        Me.txtUser2.Name = "txtUser2"
        Me.txtUser2.Size = New System.Drawing.Size(140, 20)
        Me.txtUser2.TabIndex = 5
        '
        'lblUser2
        '
        Me.lblUser2.Location = New System.Drawing.Point(22, 98)
        Me.lblUser2.Name = "lblUser2"
        Me.lblUser2.Size = New System.Drawing.Size(60, 13)
        Me.lblUser2.TabIndex = 4
        Me.lblUser2.Text = "User Field 2:"
        '
        'txtUser1
        '
        Me.txtUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title1", True))
        Me.txtUser1.Location = New System.Drawing.Point(106, 71)
        Me.txtUser1.Name = "txtUser1"
        Me.txtUser1.Size = New System.Drawing.Size(140, 20)
        Me.txtUser1.TabIndex = 3
        '
        'lblUser1
        '
        Me.lblUser1.Location = New System.Drawing.Point(22, 72)
        Me.lblUser1.Name = "lblUser1"
        Me.lblUser1.Size = New System.Drawing.Size(60, 13)
        Me.lblUser1.TabIndex = 2
        Me.lblUser1.Text = "User Field 1:"
        '
        'txtGroupTitle
        '
        Me.txtGroupTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "GroupName", True))
        Me.txtGroupTitle.Location = New System.Drawing.Point(106, 34)
        Me.txtGroupTitle.Name = "txtGroupTitle"
        Me.txtGroupTitle.Size = New System.Drawing.Size(140, 20)
        Me.txtGroupTitle.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(22, 35)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Group's Title"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(398, 288)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImageIndex = 1
        Me.btnOK.ImageList = Me.LargeImages
        Me.btnOK.Location = New System.Drawing.Point(77, 289)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 38)
        Me.btnOK.TabIndex = 13
        Me.btnOK.Text = "OK"
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSpecial
        '
        Me.taSpecial.ClearBeforeFill = True
        '
        'frmUserFields
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 353)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "frmUserFields"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Defined Fields"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtUser3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bsSpecial As System.Windows.Forms.BindingSource
    Friend WithEvents lblUser8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGroupTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MCMainDataSet As MCMainDataSet
    Friend WithEvents taSpecial As MCMainDataSetTableAdapters.SpecialTableAdapter
End Class
