<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccUpgrade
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccUpgrade))
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.btnDestinationConnection = New System.Windows.Forms.Button()
        Me.txtDestinationConnection = New System.Windows.Forms.TextBox()
        Me.tabImport = New System.Windows.Forms.TabPage()
        Me.lblErrors = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnImportRTF = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ckDocs = New System.Windows.Forms.CheckBox()
        Me.ckIncidents = New System.Windows.Forms.CheckBox()
        Me.ckIssues = New System.Windows.Forms.CheckBox()
        Me.ckToolsDB = New System.Windows.Forms.CheckBox()
        Me.ckPurchasing = New System.Windows.Forms.CheckBox()
        Me.ckWorkOrders = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.lblImportingTable = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.btnUpgrade = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ckIsPMCoordintor = New System.Windows.Forms.CheckBox()
        Me.btnDestinationWOConnection = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.pageConnection = New System.Windows.Forms.TabPage()
        Me.btnOpenSource = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpImportSafety = New System.Windows.Forms.GroupBox()
        Me.btnBrowseSafetySource = New System.Windows.Forms.Button()
        Me.txtSourceSafeConnection = New System.Windows.Forms.TextBox()
        Me.grpImportIssues = New System.Windows.Forms.GroupBox()
        Me.btnBrowseIssuesSource = New System.Windows.Forms.Button()
        Me.txtSourceIssuesConnection = New System.Windows.Forms.TextBox()
        Me.grpImportBuy = New System.Windows.Forms.GroupBox()
        Me.btnBrowsePOSource = New System.Windows.Forms.Button()
        Me.txtSourcePOConnection = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnBrowseSource = New System.Windows.Forms.Button()
        Me.txtSourceConnection = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnDesinationSafety = New System.Windows.Forms.Button()
        Me.txtDestinationSafetyConnection = New System.Windows.Forms.TextBox()
        Me.btnOpenDestination = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grpDestPro = New System.Windows.Forms.GroupBox()
        Me.btnDesinationIssues = New System.Windows.Forms.Button()
        Me.txtDestinationIssuesConnection = New System.Windows.Forms.TextBox()
        Me.grpDestBuy = New System.Windows.Forms.GroupBox()
        Me.btnDestinationPOConnection = New System.Windows.Forms.Button()
        Me.txtDestinationPOConnection = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtDestinationWOConnection = New System.Windows.Forms.TextBox()
        Me.tabImport.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.pageConnection.SuspendLayout()
        Me.grpImportSafety.SuspendLayout()
        Me.grpImportIssues.SuspendLayout()
        Me.grpImportBuy.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpDestPro.SuspendLayout()
        Me.grpDestBuy.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnDestinationConnection
        '
        Me.btnDestinationConnection.Location = New System.Drawing.Point(627, 19)
        Me.btnDestinationConnection.Name = "btnDestinationConnection"
        Me.btnDestinationConnection.Size = New System.Drawing.Size(129, 32)
        Me.btnDestinationConnection.TabIndex = 2
        Me.btnDestinationConnection.Text = "Connect to Database"
        Me.btnDestinationConnection.UseVisualStyleBackColor = True
        '
        'txtDestinationConnection
        '
        Me.txtDestinationConnection.Location = New System.Drawing.Point(40, 19)
        Me.txtDestinationConnection.Multiline = True
        Me.txtDestinationConnection.Name = "txtDestinationConnection"
        Me.txtDestinationConnection.ReadOnly = True
        Me.txtDestinationConnection.Size = New System.Drawing.Size(571, 32)
        Me.txtDestinationConnection.TabIndex = 1
        '
        'tabImport
        '
        Me.tabImport.Controls.Add(Me.lblErrors)
        Me.tabImport.Controls.Add(Me.ProgressBar2)
        Me.tabImport.Controls.Add(Me.PictureBox1)
        Me.tabImport.Controls.Add(Me.btnImportRTF)
        Me.tabImport.Controls.Add(Me.Button1)
        Me.tabImport.Controls.Add(Me.GroupBox10)
        Me.tabImport.Controls.Add(Me.GroupBox9)
        Me.tabImport.Controls.Add(Me.lblImportingTable)
        Me.tabImport.Controls.Add(Me.ProgressBar)
        Me.tabImport.Controls.Add(Me.btnUpgrade)
        Me.tabImport.Location = New System.Drawing.Point(4, 22)
        Me.tabImport.Name = "tabImport"
        Me.tabImport.Padding = New System.Windows.Forms.Padding(3)
        Me.tabImport.Size = New System.Drawing.Size(812, 465)
        Me.tabImport.TabIndex = 2
        Me.tabImport.Text = "Import - Upgrade"
        Me.tabImport.UseVisualStyleBackColor = True
        '
        'lblErrors
        '
        Me.lblErrors.AutoSize = True
        Me.lblErrors.Location = New System.Drawing.Point(94, 438)
        Me.lblErrors.Name = "lblErrors"
        Me.lblErrors.Size = New System.Drawing.Size(16, 13)
        Me.lblErrors.TabIndex = 10
        Me.lblErrors.Text = "---"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(94, 404)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(390, 23)
        Me.ProgressBar2.TabIndex = 9
        Me.ProgressBar2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(634, 241)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(115, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'btnImportRTF
        '
        Me.btnImportRTF.Location = New System.Drawing.Point(60, 249)
        Me.btnImportRTF.Name = "btnImportRTF"
        Me.btnImportRTF.Size = New System.Drawing.Size(147, 60)
        Me.btnImportRTF.TabIndex = 7
        Me.btnImportRTF.Text = "Prepare Import DB For RTF Document Imports"
        Me.btnImportRTF.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 365)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ckDocs)
        Me.GroupBox10.Controls.Add(Me.ckIncidents)
        Me.GroupBox10.Controls.Add(Me.ckIssues)
        Me.GroupBox10.Controls.Add(Me.ckToolsDB)
        Me.GroupBox10.Controls.Add(Me.ckPurchasing)
        Me.GroupBox10.Controls.Add(Me.ckWorkOrders)
        Me.GroupBox10.Location = New System.Drawing.Point(451, 34)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(299, 182)
        Me.GroupBox10.TabIndex = 6
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Optional Upgrade Options"
        '
        'ckDocs
        '
        Me.ckDocs.AutoSize = True
        Me.ckDocs.Checked = True
        Me.ckDocs.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckDocs.Location = New System.Drawing.Point(24, 145)
        Me.ckDocs.Name = "ckDocs"
        Me.ckDocs.Size = New System.Drawing.Size(158, 17)
        Me.ckDocs.TabIndex = 5
        Me.ckDocs.Text = "Documents and Procedures"
        Me.ckDocs.UseVisualStyleBackColor = True
        '
        'ckIncidents
        '
        Me.ckIncidents.AutoSize = True
        Me.ckIncidents.Checked = True
        Me.ckIncidents.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckIncidents.Location = New System.Drawing.Point(24, 122)
        Me.ckIncidents.Name = "ckIncidents"
        Me.ckIncidents.Size = New System.Drawing.Size(102, 17)
        Me.ckIncidents.TabIndex = 4
        Me.ckIncidents.Text = "Safety Incidents"
        Me.ckIncidents.UseVisualStyleBackColor = True
        '
        'ckIssues
        '
        Me.ckIssues.AutoSize = True
        Me.ckIssues.Checked = True
        Me.ckIssues.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckIssues.Location = New System.Drawing.Point(24, 99)
        Me.ckIssues.Name = "ckIssues"
        Me.ckIssues.Size = New System.Drawing.Size(101, 17)
        Me.ckIssues.TabIndex = 3
        Me.ckIssues.Text = "Issues Tracking"
        Me.ckIssues.UseVisualStyleBackColor = True
        '
        'ckToolsDB
        '
        Me.ckToolsDB.AutoSize = True
        Me.ckToolsDB.Checked = True
        Me.ckToolsDB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckToolsDB.Location = New System.Drawing.Point(24, 76)
        Me.ckToolsDB.Name = "ckToolsDB"
        Me.ckToolsDB.Size = New System.Drawing.Size(101, 17)
        Me.ckToolsDB.TabIndex = 2
        Me.ckToolsDB.Text = "Tools Database"
        Me.ckToolsDB.UseVisualStyleBackColor = True
        '
        'ckPurchasing
        '
        Me.ckPurchasing.AutoSize = True
        Me.ckPurchasing.Checked = True
        Me.ckPurchasing.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckPurchasing.Location = New System.Drawing.Point(24, 52)
        Me.ckPurchasing.Name = "ckPurchasing"
        Me.ckPurchasing.Size = New System.Drawing.Size(200, 17)
        Me.ckPurchasing.TabIndex = 1
        Me.ckPurchasing.Text = "Purchasing and Receiving Database"
        Me.ckPurchasing.UseVisualStyleBackColor = True
        '
        'ckWorkOrders
        '
        Me.ckWorkOrders.AutoSize = True
        Me.ckWorkOrders.Checked = True
        Me.ckWorkOrders.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckWorkOrders.Location = New System.Drawing.Point(24, 29)
        Me.ckWorkOrders.Name = "ckWorkOrders"
        Me.ckWorkOrders.Size = New System.Drawing.Size(135, 17)
        Me.ckWorkOrders.TabIndex = 0
        Me.ckWorkOrders.Text = "Work Orders Database"
        Me.ckWorkOrders.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox5)
        Me.GroupBox9.Controls.Add(Me.CheckBox4)
        Me.GroupBox9.Controls.Add(Me.CheckBox3)
        Me.GroupBox9.Controls.Add(Me.CheckBox2)
        Me.GroupBox9.Controls.Add(Me.CheckBox1)
        Me.GroupBox9.Location = New System.Drawing.Point(55, 34)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(299, 182)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Non-Optional Upgrade Options"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Location = New System.Drawing.Point(39, 122)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Employees Database"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(39, 98)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(122, 17)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "Properties Database"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.Location = New System.Drawing.Point(39, 75)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(131, 17)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Contacts and Vendors"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(39, 52)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(131, 17)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Equipment and Assets"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(39, 29)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(113, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Inventory Records"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'lblImportingTable
        '
        Me.lblImportingTable.AutoSize = True
        Me.lblImportingTable.Location = New System.Drawing.Point(91, 349)
        Me.lblImportingTable.Name = "lblImportingTable"
        Me.lblImportingTable.Size = New System.Drawing.Size(16, 13)
        Me.lblImportingTable.TabIndex = 4
        Me.lblImportingTable.Text = "..."
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(94, 365)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(634, 23)
        Me.ProgressBar.TabIndex = 3
        '
        'btnUpgrade
        '
        Me.btnUpgrade.Enabled = False
        Me.btnUpgrade.Location = New System.Drawing.Point(456, 249)
        Me.btnUpgrade.Name = "btnUpgrade"
        Me.btnUpgrade.Size = New System.Drawing.Size(147, 60)
        Me.btnUpgrade.TabIndex = 1
        Me.btnUpgrade.Text = "Import - Upgrade"
        Me.btnUpgrade.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(730, 509)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(102, 23)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Exit"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnDestinationConnection)
        Me.GroupBox2.Controls.Add(Me.txtDestinationConnection)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(775, 58)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Destination Database   (Main Database)"
        '
        'ckIsPMCoordintor
        '
        Me.ckIsPMCoordintor.AutoSize = True
        Me.ckIsPMCoordintor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckIsPMCoordintor.Location = New System.Drawing.Point(34, 509)
        Me.ckIsPMCoordintor.Name = "ckIsPMCoordintor"
        Me.ckIsPMCoordintor.Size = New System.Drawing.Size(253, 20)
        Me.ckIsPMCoordintor.TabIndex = 7
        Me.ckIsPMCoordintor.Text = "This import is for PM Coordinator"
        Me.ckIsPMCoordintor.UseVisualStyleBackColor = True
        '
        'btnDestinationWOConnection
        '
        Me.btnDestinationWOConnection.Location = New System.Drawing.Point(627, 19)
        Me.btnDestinationWOConnection.Name = "btnDestinationWOConnection"
        Me.btnDestinationWOConnection.Size = New System.Drawing.Size(129, 32)
        Me.btnDestinationWOConnection.TabIndex = 2
        Me.btnDestinationWOConnection.Text = "Connect to Database"
        Me.btnDestinationWOConnection.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.pageConnection)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.tabImport)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(820, 491)
        Me.TabControl1.TabIndex = 5
        '
        'pageConnection
        '
        Me.pageConnection.Controls.Add(Me.btnOpenSource)
        Me.pageConnection.Controls.Add(Me.Label1)
        Me.pageConnection.Controls.Add(Me.grpImportSafety)
        Me.pageConnection.Controls.Add(Me.grpImportIssues)
        Me.pageConnection.Controls.Add(Me.grpImportBuy)
        Me.pageConnection.Controls.Add(Me.GroupBox1)
        Me.pageConnection.Location = New System.Drawing.Point(4, 22)
        Me.pageConnection.Name = "pageConnection"
        Me.pageConnection.Padding = New System.Windows.Forms.Padding(3)
        Me.pageConnection.Size = New System.Drawing.Size(812, 465)
        Me.pageConnection.TabIndex = 0
        Me.pageConnection.Text = "Source Database Connections"
        Me.pageConnection.UseVisualStyleBackColor = True
        '
        'btnOpenSource
        '
        Me.btnOpenSource.Location = New System.Drawing.Point(607, 12)
        Me.btnOpenSource.Name = "btnOpenSource"
        Me.btnOpenSource.Size = New System.Drawing.Size(164, 27)
        Me.btnOpenSource.TabIndex = 5
        Me.btnOpenSource.Text = "Browse Source Settings File"
        Me.btnOpenSource.UseVisualStyleBackColor = True
        Me.btnOpenSource.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(512, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "SOURCE DATABASES (Access DBs Upgrading From)"
        '
        'grpImportSafety
        '
        Me.grpImportSafety.Controls.Add(Me.btnBrowseSafetySource)
        Me.grpImportSafety.Controls.Add(Me.txtSourceSafeConnection)
        Me.grpImportSafety.Location = New System.Drawing.Point(32, 316)
        Me.grpImportSafety.Name = "grpImportSafety"
        Me.grpImportSafety.Size = New System.Drawing.Size(751, 79)
        Me.grpImportSafety.TabIndex = 3
        Me.grpImportSafety.TabStop = False
        Me.grpImportSafety.Text = "Maintenance Coordinator Safety Management Database (Access Database)"
        '
        'btnBrowseSafetySource
        '
        Me.btnBrowseSafetySource.Location = New System.Drawing.Point(599, 30)
        Me.btnBrowseSafetySource.Name = "btnBrowseSafetySource"
        Me.btnBrowseSafetySource.Size = New System.Drawing.Size(141, 32)
        Me.btnBrowseSafetySource.TabIndex = 1
        Me.btnBrowseSafetySource.Text = "Browse Source Database"
        Me.btnBrowseSafetySource.UseVisualStyleBackColor = True
        '
        'txtSourceSafeConnection
        '
        Me.txtSourceSafeConnection.Location = New System.Drawing.Point(22, 30)
        Me.txtSourceSafeConnection.Multiline = True
        Me.txtSourceSafeConnection.Name = "txtSourceSafeConnection"
        Me.txtSourceSafeConnection.ReadOnly = True
        Me.txtSourceSafeConnection.Size = New System.Drawing.Size(562, 35)
        Me.txtSourceSafeConnection.TabIndex = 0
        '
        'grpImportIssues
        '
        Me.grpImportIssues.Controls.Add(Me.btnBrowseIssuesSource)
        Me.grpImportIssues.Controls.Add(Me.txtSourceIssuesConnection)
        Me.grpImportIssues.Location = New System.Drawing.Point(31, 223)
        Me.grpImportIssues.Name = "grpImportIssues"
        Me.grpImportIssues.Size = New System.Drawing.Size(751, 77)
        Me.grpImportIssues.TabIndex = 2
        Me.grpImportIssues.TabStop = False
        Me.grpImportIssues.Text = "Maintenance Coordinator - Issues Tracking Database (Access Database)"
        '
        'btnBrowseIssuesSource
        '
        Me.btnBrowseIssuesSource.Location = New System.Drawing.Point(599, 30)
        Me.btnBrowseIssuesSource.Name = "btnBrowseIssuesSource"
        Me.btnBrowseIssuesSource.Size = New System.Drawing.Size(146, 32)
        Me.btnBrowseIssuesSource.TabIndex = 1
        Me.btnBrowseIssuesSource.Text = "Browse Source Database"
        Me.btnBrowseIssuesSource.UseVisualStyleBackColor = True
        '
        'txtSourceIssuesConnection
        '
        Me.txtSourceIssuesConnection.Location = New System.Drawing.Point(22, 30)
        Me.txtSourceIssuesConnection.Multiline = True
        Me.txtSourceIssuesConnection.Name = "txtSourceIssuesConnection"
        Me.txtSourceIssuesConnection.ReadOnly = True
        Me.txtSourceIssuesConnection.Size = New System.Drawing.Size(562, 35)
        Me.txtSourceIssuesConnection.TabIndex = 0
        '
        'grpImportBuy
        '
        Me.grpImportBuy.Controls.Add(Me.btnBrowsePOSource)
        Me.grpImportBuy.Controls.Add(Me.txtSourcePOConnection)
        Me.grpImportBuy.Location = New System.Drawing.Point(31, 132)
        Me.grpImportBuy.Name = "grpImportBuy"
        Me.grpImportBuy.Size = New System.Drawing.Size(751, 75)
        Me.grpImportBuy.TabIndex = 1
        Me.grpImportBuy.TabStop = False
        Me.grpImportBuy.Text = "Maintenance Coordinator Purchasing Database (Access Database)"
        '
        'btnBrowsePOSource
        '
        Me.btnBrowsePOSource.Location = New System.Drawing.Point(599, 19)
        Me.btnBrowsePOSource.Name = "btnBrowsePOSource"
        Me.btnBrowsePOSource.Size = New System.Drawing.Size(146, 32)
        Me.btnBrowsePOSource.TabIndex = 1
        Me.btnBrowsePOSource.Text = "Browse Source Database"
        Me.btnBrowsePOSource.UseVisualStyleBackColor = True
        '
        'txtSourcePOConnection
        '
        Me.txtSourcePOConnection.Location = New System.Drawing.Point(22, 19)
        Me.txtSourcePOConnection.Multiline = True
        Me.txtSourcePOConnection.Name = "txtSourcePOConnection"
        Me.txtSourcePOConnection.ReadOnly = True
        Me.txtSourcePOConnection.Size = New System.Drawing.Size(562, 35)
        Me.txtSourcePOConnection.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnBrowseSource)
        Me.GroupBox1.Controls.Add(Me.txtSourceConnection)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(751, 69)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Maintenance Coordinator Main Database (Access Database)"
        '
        'btnBrowseSource
        '
        Me.btnBrowseSource.Location = New System.Drawing.Point(599, 21)
        Me.btnBrowseSource.Name = "btnBrowseSource"
        Me.btnBrowseSource.Size = New System.Drawing.Size(146, 32)
        Me.btnBrowseSource.TabIndex = 1
        Me.btnBrowseSource.Text = "Browse Source Database"
        Me.btnBrowseSource.UseVisualStyleBackColor = True
        '
        'txtSourceConnection
        '
        Me.txtSourceConnection.Location = New System.Drawing.Point(22, 19)
        Me.txtSourceConnection.Multiline = True
        Me.txtSourceConnection.Name = "txtSourceConnection"
        Me.txtSourceConnection.ReadOnly = True
        Me.txtSourceConnection.Size = New System.Drawing.Size(562, 34)
        Me.txtSourceConnection.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.btnOpenDestination)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.grpDestPro)
        Me.TabPage2.Controls.Add(Me.grpDestBuy)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(812, 465)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Destination Database Connections"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnDesinationSafety)
        Me.GroupBox3.Controls.Add(Me.txtDestinationSafetyConnection)
        Me.GroupBox3.Location = New System.Drawing.Point(18, 372)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(775, 77)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Destination Database  (Safety Management) "
        '
        'btnDesinationSafety
        '
        Me.btnDesinationSafety.Location = New System.Drawing.Point(627, 33)
        Me.btnDesinationSafety.Name = "btnDesinationSafety"
        Me.btnDesinationSafety.Size = New System.Drawing.Size(129, 32)
        Me.btnDesinationSafety.TabIndex = 2
        Me.btnDesinationSafety.Text = "Connect to Database"
        Me.btnDesinationSafety.UseVisualStyleBackColor = True
        '
        'txtDestinationSafetyConnection
        '
        Me.txtDestinationSafetyConnection.Location = New System.Drawing.Point(40, 33)
        Me.txtDestinationSafetyConnection.Multiline = True
        Me.txtDestinationSafetyConnection.Name = "txtDestinationSafetyConnection"
        Me.txtDestinationSafetyConnection.ReadOnly = True
        Me.txtDestinationSafetyConnection.Size = New System.Drawing.Size(571, 33)
        Me.txtDestinationSafetyConnection.TabIndex = 1
        '
        'btnOpenDestination
        '
        Me.btnOpenDestination.Location = New System.Drawing.Point(598, 17)
        Me.btnOpenDestination.Name = "btnOpenDestination"
        Me.btnOpenDestination.Size = New System.Drawing.Size(172, 27)
        Me.btnOpenDestination.TabIndex = 7
        Me.btnOpenDestination.Text = "Browse Destination Settings File"
        Me.btnOpenDestination.UseVisualStyleBackColor = True
        Me.btnOpenDestination.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(540, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "DESTINATION DATABASES (Access DBs Upgrading To)"
        '
        'grpDestPro
        '
        Me.grpDestPro.Controls.Add(Me.btnDesinationIssues)
        Me.grpDestPro.Controls.Add(Me.txtDestinationIssuesConnection)
        Me.grpDestPro.Location = New System.Drawing.Point(18, 281)
        Me.grpDestPro.Name = "grpDestPro"
        Me.grpDestPro.Size = New System.Drawing.Size(775, 75)
        Me.grpDestPro.TabIndex = 5
        Me.grpDestPro.TabStop = False
        Me.grpDestPro.Text = "Destination Database  (Issues Tracking) "
        '
        'btnDesinationIssues
        '
        Me.btnDesinationIssues.Location = New System.Drawing.Point(627, 33)
        Me.btnDesinationIssues.Name = "btnDesinationIssues"
        Me.btnDesinationIssues.Size = New System.Drawing.Size(129, 32)
        Me.btnDesinationIssues.TabIndex = 2
        Me.btnDesinationIssues.Text = "Connect to Database"
        Me.btnDesinationIssues.UseVisualStyleBackColor = True
        '
        'txtDestinationIssuesConnection
        '
        Me.txtDestinationIssuesConnection.Location = New System.Drawing.Point(40, 33)
        Me.txtDestinationIssuesConnection.Multiline = True
        Me.txtDestinationIssuesConnection.Name = "txtDestinationIssuesConnection"
        Me.txtDestinationIssuesConnection.ReadOnly = True
        Me.txtDestinationIssuesConnection.Size = New System.Drawing.Size(571, 33)
        Me.txtDestinationIssuesConnection.TabIndex = 1
        '
        'grpDestBuy
        '
        Me.grpDestBuy.Controls.Add(Me.btnDestinationPOConnection)
        Me.grpDestBuy.Controls.Add(Me.txtDestinationPOConnection)
        Me.grpDestBuy.Location = New System.Drawing.Point(18, 195)
        Me.grpDestBuy.Name = "grpDestBuy"
        Me.grpDestBuy.Size = New System.Drawing.Size(775, 80)
        Me.grpDestBuy.TabIndex = 4
        Me.grpDestBuy.TabStop = False
        Me.grpDestBuy.Text = "Destination Database   Purchasing Database)"
        '
        'btnDestinationPOConnection
        '
        Me.btnDestinationPOConnection.Location = New System.Drawing.Point(627, 33)
        Me.btnDestinationPOConnection.Name = "btnDestinationPOConnection"
        Me.btnDestinationPOConnection.Size = New System.Drawing.Size(129, 32)
        Me.btnDestinationPOConnection.TabIndex = 2
        Me.btnDestinationPOConnection.Text = "Connect to Database"
        Me.btnDestinationPOConnection.UseVisualStyleBackColor = True
        '
        'txtDestinationPOConnection
        '
        Me.txtDestinationPOConnection.Location = New System.Drawing.Point(40, 33)
        Me.txtDestinationPOConnection.Multiline = True
        Me.txtDestinationPOConnection.Name = "txtDestinationPOConnection"
        Me.txtDestinationPOConnection.ReadOnly = True
        Me.txtDestinationPOConnection.Size = New System.Drawing.Size(571, 33)
        Me.txtDestinationPOConnection.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnDestinationWOConnection)
        Me.GroupBox4.Controls.Add(Me.txtDestinationWOConnection)
        Me.GroupBox4.Location = New System.Drawing.Point(18, 120)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(775, 69)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Destination Database   (Work Orders Database)"
        '
        'txtDestinationWOConnection
        '
        Me.txtDestinationWOConnection.Location = New System.Drawing.Point(40, 19)
        Me.txtDestinationWOConnection.Multiline = True
        Me.txtDestinationWOConnection.Name = "txtDestinationWOConnection"
        Me.txtDestinationWOConnection.ReadOnly = True
        Me.txtDestinationWOConnection.Size = New System.Drawing.Size(571, 36)
        Me.txtDestinationWOConnection.TabIndex = 1
        '
        'frmAccUpgrade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(882, 541)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.ckIsPMCoordintor)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAccUpgrade"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Import - Upgrade Utility (ACCESS VERSION)"
        Me.tabImport.ResumeLayout(False)
        Me.tabImport.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.pageConnection.ResumeLayout(False)
        Me.pageConnection.PerformLayout()
        Me.grpImportSafety.ResumeLayout(False)
        Me.grpImportSafety.PerformLayout()
        Me.grpImportIssues.ResumeLayout(False)
        Me.grpImportIssues.PerformLayout()
        Me.grpImportBuy.ResumeLayout(False)
        Me.grpImportBuy.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpDestPro.ResumeLayout(False)
        Me.grpDestPro.PerformLayout()
        Me.grpDestBuy.ResumeLayout(False)
        Me.grpDestBuy.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnDestinationConnection As System.Windows.Forms.Button
    Friend WithEvents txtDestinationConnection As System.Windows.Forms.TextBox
    Friend WithEvents tabImport As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnImportRTF As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ckDocs As System.Windows.Forms.CheckBox
    Friend WithEvents ckIncidents As System.Windows.Forms.CheckBox
    Friend WithEvents ckIssues As System.Windows.Forms.CheckBox
    Friend WithEvents ckToolsDB As System.Windows.Forms.CheckBox
    Friend WithEvents ckPurchasing As System.Windows.Forms.CheckBox
    Friend WithEvents ckWorkOrders As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblImportingTable As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents btnUpgrade As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ckIsPMCoordintor As System.Windows.Forms.CheckBox
    Friend WithEvents btnDestinationWOConnection As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents pageConnection As System.Windows.Forms.TabPage
    Friend WithEvents btnOpenSource As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpImportSafety As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseSafetySource As System.Windows.Forms.Button
    Friend WithEvents txtSourceSafeConnection As System.Windows.Forms.TextBox
    Friend WithEvents grpImportIssues As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseIssuesSource As System.Windows.Forms.Button
    Friend WithEvents txtSourceIssuesConnection As System.Windows.Forms.TextBox
    Friend WithEvents grpImportBuy As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowsePOSource As System.Windows.Forms.Button
    Friend WithEvents txtSourcePOConnection As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseSource As System.Windows.Forms.Button
    Friend WithEvents txtSourceConnection As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDesinationSafety As System.Windows.Forms.Button
    Friend WithEvents txtDestinationSafetyConnection As System.Windows.Forms.TextBox
    Friend WithEvents btnOpenDestination As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grpDestPro As System.Windows.Forms.GroupBox
    Friend WithEvents btnDesinationIssues As System.Windows.Forms.Button
    Friend WithEvents txtDestinationIssuesConnection As System.Windows.Forms.TextBox
    Friend WithEvents grpDestBuy As System.Windows.Forms.GroupBox
    Friend WithEvents btnDestinationPOConnection As System.Windows.Forms.Button
    Friend WithEvents txtDestinationPOConnection As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDestinationWOConnection As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblErrors As System.Windows.Forms.Label

End Class
