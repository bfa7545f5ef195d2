<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDSConnection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDSConnection))
        TabControl1 = New DevExpress.XtraTab.XtraTabControl()
        tabConnection = New DevExpress.XtraTab.XtraTabPage()
        grpCustom = New DevExpress.XtraEditors.GroupControl()
        btnSetConnection = New DevExpress.XtraEditors.SimpleButton()
        txtConnection = New DevExpress.XtraEditors.MemoEdit()
        ckUseCustom = New DevExpress.XtraEditors.CheckEdit()
        cboConnections = New DevExpress.XtraEditors.ComboBoxEdit()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Panel1 = New System.Windows.Forms.Panel()
        Label1 = New System.Windows.Forms.Label()
        largeImages = New System.Windows.Forms.ImageList(Me.components)
        tabDataObjects = New DevExpress.XtraTab.XtraTabPage()
        txtDSName = New DevExpress.XtraEditors.TextEdit()
        LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        lstObjects = New DevExpress.XtraEditors.CheckedListBoxControl()
        Panel2 = New System.Windows.Forms.Panel()
        Label2 = New System.Windows.Forms.Label()
        btnFinish = New DevExpress.XtraEditors.SimpleButton()
        btnCance = New DevExpress.XtraEditors.SimpleButton()
        OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabConnection.SuspendLayout()
        CType(Me.grpCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCustom.SuspendLayout()
        CType(Me.txtConnection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckUseCustom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboConnections.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.tabDataObjects.SuspendLayout()
        CType(Me.txtDSName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstObjects, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(1, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabConnection
        Me.TabControl1.Size = New System.Drawing.Size(647, 336)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabConnection, Me.tabDataObjects})
        '
        'tabConnection
        '
        Me.tabConnection.Controls.Add(Me.grpCustom)
        Me.tabConnection.Controls.Add(Me.ckUseCustom)
        Me.tabConnection.Controls.Add(Me.cboConnections)
        Me.tabConnection.Controls.Add(Me.LabelControl1)
        Me.tabConnection.Controls.Add(Me.Panel1)
        Me.tabConnection.Name = "tabConnection"
        Me.tabConnection.Size = New System.Drawing.Size(641, 308)
        Me.tabConnection.Text = "Data Connection"
        '
        'grpCustom
        '
        Me.grpCustom.Controls.Add(Me.btnSetConnection)
        Me.grpCustom.Controls.Add(Me.txtConnection)
        Me.grpCustom.Enabled = False
        Me.grpCustom.Location = New System.Drawing.Point(111, 164)
        Me.grpCustom.Name = "grpCustom"
        Me.grpCustom.Size = New System.Drawing.Size(420, 113)
        Me.grpCustom.TabIndex = 7
        Me.grpCustom.Text = "Custom Connection"
        '
        'btnSetConnection
        '
        Me.btnSetConnection.Location = New System.Drawing.Point(312, 83)
        Me.btnSetConnection.Name = "btnSetConnection"
        Me.btnSetConnection.Size = New System.Drawing.Size(103, 23)
        Me.btnSetConnection.TabIndex = 1
        Me.btnSetConnection.Text = "Set Connection"
        '
        'txtConnection
        '
        Me.txtConnection.Location = New System.Drawing.Point(5, 24)
        Me.txtConnection.Name = "txtConnection"
        Me.txtConnection.Size = New System.Drawing.Size(410, 53)
        Me.txtConnection.TabIndex = 0
        Me.txtConnection.UseOptimizedRendering = True
        '
        'ckUseCustom
        '
        Me.ckUseCustom.Location = New System.Drawing.Point(111, 134)
        Me.ckUseCustom.Name = "ckUseCustom"
        Me.ckUseCustom.Properties.Caption = "Use Custom Connection"
        Me.ckUseCustom.Size = New System.Drawing.Size(277, 15)
        Me.ckUseCustom.TabIndex = 6
        '
        'cboConnections
        '
        Me.cboConnections.EditValue = "Main Database"
        Me.cboConnections.Location = New System.Drawing.Point(340, 79)
        Me.cboConnections.Name = "cboConnections"
        Me.cboConnections.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboConnections.Properties.Items.AddRange(New Object() {"Main Database", "Work Orders Database", "Purchasing and Receiving", "Issues Tracking", "Safety Management"})
        Me.cboConnections.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboConnections.Size = New System.Drawing.Size(190, 20)
        Me.cboConnections.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(116, 82)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(207, 13)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Existing Application Database Connections:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(27, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(593, 47)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 0
        Me.Label1.ImageList = Me.largeImages
        Me.Label1.Location = New System.Drawing.Point(14, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(325, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "     Choose Your Data Connection"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Connect database32h.png")
        '
        'tabDataObjects
        '
        Me.tabDataObjects.Controls.Add(Me.txtDSName)
        Me.tabDataObjects.Controls.Add(Me.LabelControl2)
        Me.tabDataObjects.Controls.Add(Me.lstObjects)
        Me.tabDataObjects.Controls.Add(Me.Panel2)
        Me.tabDataObjects.Name = "tabDataObjects"
        Me.tabDataObjects.Size = New System.Drawing.Size(641, 308)
        Me.tabDataObjects.Text = "Data Objects"
        '
        'txtDSName
        '
        Me.txtDSName.Location = New System.Drawing.Point(311, 269)
        Me.txtDSName.Name = "txtDSName"
        Me.txtDSName.Size = New System.Drawing.Size(195, 20)
        Me.txtDSName.TabIndex = 4
        Me.txtDSName.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(299, 67)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(258, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Select the database objects you want in your dataset"
        '
        'lstObjects
        '
        Me.lstObjects.Location = New System.Drawing.Point(27, 67)
        Me.lstObjects.Name = "lstObjects"
        Me.lstObjects.Size = New System.Drawing.Size(252, 234)
        Me.lstObjects.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.lstObjects.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(27, 14)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(593, 47)
        Me.Panel2.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ImageIndex = 0
        Me.Label2.ImageList = Me.largeImages
        Me.Label2.Location = New System.Drawing.Point(14, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(334, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "     Choose Your Database Objects"
        '
        'btnFinish
        '
        Me.btnFinish.Location = New System.Drawing.Point(526, 342)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Size = New System.Drawing.Size(96, 23)
        Me.btnFinish.TabIndex = 1
        Me.btnFinish.Text = "Finish"
        '
        'btnCance
        '
        Me.btnCance.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCance.Location = New System.Drawing.Point(29, 342)
        Me.btnCance.Name = "btnCance"
        Me.btnCance.Size = New System.Drawing.Size(80, 23)
        Me.btnCance.TabIndex = 2
        Me.btnCance.Text = "Cancel"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmDSConnection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCance
        Me.ClientSize = New System.Drawing.Size(648, 367)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCance)
        Me.Controls.Add(Me.btnFinish)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmDSConnection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data Source Connection"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabConnection.ResumeLayout(False)
        Me.tabConnection.PerformLayout()
        CType(Me.grpCustom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCustom.ResumeLayout(False)
        CType(Me.txtConnection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckUseCustom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboConnections.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.tabDataObjects.ResumeLayout(False)
        Me.tabDataObjects.PerformLayout()
        CType(Me.txtDSName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstObjects, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabConnection As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDataObjects As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents grpCustom As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSetConnection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtConnection As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ckUseCustom As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboConnections As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lstObjects As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnFinish As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDSName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCance As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
