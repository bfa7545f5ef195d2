<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConnections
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConnections))
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.txtIssuesDB = New DevExpress.XtraEditors.MemoEdit()
        Me.btnIssuesDB = New DevExpress.XtraEditors.SimpleButton()
        Me.grpIssuesDB = New DevExpress.XtraEditors.GroupControl()
        Me.txtPersonalDB = New DevExpress.XtraEditors.MemoEdit()
        Me.btnPersonalDB = New DevExpress.XtraEditors.SimpleButton()
        Me.grpPersonalDB = New DevExpress.XtraEditors.GroupControl()
        Me.txtBuyDB = New DevExpress.XtraEditors.MemoEdit()
        Me.btnBuyDB = New DevExpress.XtraEditors.SimpleButton()
        Me.grpBuyDB = New DevExpress.XtraEditors.GroupControl()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.txtWorkDB = New DevExpress.XtraEditors.MemoEdit()
        Me.grpMainDB = New DevExpress.XtraEditors.GroupControl()
        Me.txtMainDB = New DevExpress.XtraEditors.MemoEdit()
        Me.btnMainDB = New DevExpress.XtraEditors.SimpleButton()
        Me.grpWorkDB = New DevExpress.XtraEditors.GroupControl()
        Me.btnWorkDB = New DevExpress.XtraEditors.SimpleButton()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuSetDefaultPaths = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuSaveCustomSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuOpenCustomSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.lblUserMode = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.grpSafetyDB = New DevExpress.XtraEditors.GroupControl()
        Me.txtSafetyDB = New DevExpress.XtraEditors.MemoEdit()
        Me.btnSafetyDB = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.txtIssuesDB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpIssuesDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIssuesDB.SuspendLayout()
        CType(Me.txtPersonalDB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpPersonalDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPersonalDB.SuspendLayout()
        CType(Me.txtBuyDB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBuyDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBuyDB.SuspendLayout()
        CType(Me.txtWorkDB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpMainDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMainDB.SuspendLayout()
        CType(Me.txtMainDB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpWorkDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpWorkDB.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.grpSafetyDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSafetyDB.SuspendLayout()
        CType(Me.txtSafetyDB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAccept
        '
        Me.btnAccept.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAccept.ImageIndex = 2
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(108, 410)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(82, 34)
        Me.btnAccept.TabIndex = 23
        Me.btnAccept.Text = "Accept"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 0
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(12, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(276, 25)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "     Database Connections"
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = "OpenFileDialog1"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImageIndex = 1
        Me.btnClose.ImageList = Me.LargeImages
        Me.btnClose.Location = New System.Drawing.Point(608, 410)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(82, 34)
        Me.btnClose.TabIndex = 21
        Me.btnClose.Text = "Close"
        '
        'txtIssuesDB
        '
        Me.txtIssuesDB.Location = New System.Drawing.Point(21, 30)
        Me.txtIssuesDB.Name = "txtIssuesDB"
        Me.txtIssuesDB.Size = New System.Drawing.Size(543, 35)
        Me.txtIssuesDB.TabIndex = 7
        Me.txtIssuesDB.UseOptimizedRendering = True
        '
        'btnIssuesDB
        '
        Me.btnIssuesDB.Location = New System.Drawing.Point(590, 31)
        Me.btnIssuesDB.Name = "btnIssuesDB"
        Me.btnIssuesDB.Size = New System.Drawing.Size(93, 34)
        Me.btnIssuesDB.TabIndex = 2
        Me.btnIssuesDB.Text = "Set Connection"
        '
        'grpIssuesDB
        '
        Me.grpIssuesDB.Controls.Add(Me.txtIssuesDB)
        Me.grpIssuesDB.Controls.Add(Me.btnIssuesDB)
        Me.grpIssuesDB.Location = New System.Drawing.Point(26, 118)
        Me.grpIssuesDB.Name = "grpIssuesDB"
        Me.grpIssuesDB.Size = New System.Drawing.Size(707, 75)
        Me.grpIssuesDB.TabIndex = 20
        Me.grpIssuesDB.Text = "Professional Add-Ons Database ( Issues Tracking)"
        '
        'txtPersonalDB
        '
        Me.txtPersonalDB.Location = New System.Drawing.Point(21, 30)
        Me.txtPersonalDB.Name = "txtPersonalDB"
        Me.txtPersonalDB.Size = New System.Drawing.Size(543, 35)
        Me.txtPersonalDB.TabIndex = 6
        Me.txtPersonalDB.UseOptimizedRendering = True
        '
        'btnPersonalDB
        '
        Me.btnPersonalDB.Location = New System.Drawing.Point(590, 31)
        Me.btnPersonalDB.Name = "btnPersonalDB"
        Me.btnPersonalDB.Size = New System.Drawing.Size(93, 34)
        Me.btnPersonalDB.TabIndex = 2
        Me.btnPersonalDB.Text = "Set Connection"
        '
        'grpPersonalDB
        '
        Me.grpPersonalDB.Controls.Add(Me.txtPersonalDB)
        Me.grpPersonalDB.Controls.Add(Me.btnPersonalDB)
        Me.grpPersonalDB.Location = New System.Drawing.Point(26, 23)
        Me.grpPersonalDB.Name = "grpPersonalDB"
        Me.grpPersonalDB.Size = New System.Drawing.Size(707, 75)
        Me.grpPersonalDB.TabIndex = 19
        Me.grpPersonalDB.Text = "Personal Manager Database (Personal Scheduler, Documents, Contacts, Etc.)"
        '
        'txtBuyDB
        '
        Me.txtBuyDB.Location = New System.Drawing.Point(21, 30)
        Me.txtBuyDB.Name = "txtBuyDB"
        Me.txtBuyDB.Size = New System.Drawing.Size(544, 35)
        Me.txtBuyDB.TabIndex = 5
        Me.txtBuyDB.UseOptimizedRendering = True
        '
        'btnBuyDB
        '
        Me.btnBuyDB.Location = New System.Drawing.Point(601, 31)
        Me.btnBuyDB.Name = "btnBuyDB"
        Me.btnBuyDB.Size = New System.Drawing.Size(93, 34)
        Me.btnBuyDB.TabIndex = 2
        Me.btnBuyDB.Text = "Set Connection"
        '
        'grpBuyDB
        '
        Me.grpBuyDB.Controls.Add(Me.txtBuyDB)
        Me.grpBuyDB.Controls.Add(Me.btnBuyDB)
        Me.grpBuyDB.Location = New System.Drawing.Point(26, 210)
        Me.grpBuyDB.Name = "grpBuyDB"
        Me.grpBuyDB.Size = New System.Drawing.Size(713, 75)
        Me.grpBuyDB.TabIndex = 18
        Me.grpBuyDB.Text = "Purchasing and Receiving Database (Requsitions, POs, Blanket POs)"
        '
        'txtWorkDB
        '
        Me.txtWorkDB.Location = New System.Drawing.Point(21, 30)
        Me.txtWorkDB.Name = "txtWorkDB"
        Me.txtWorkDB.Size = New System.Drawing.Size(544, 35)
        Me.txtWorkDB.TabIndex = 4
        Me.txtWorkDB.UseOptimizedRendering = True
        '
        'grpMainDB
        '
        Me.grpMainDB.Controls.Add(Me.txtMainDB)
        Me.grpMainDB.Controls.Add(Me.btnMainDB)
        Me.grpMainDB.Location = New System.Drawing.Point(26, 24)
        Me.grpMainDB.Name = "grpMainDB"
        Me.grpMainDB.Size = New System.Drawing.Size(708, 75)
        Me.grpMainDB.TabIndex = 16
        Me.grpMainDB.Text = "Main Database (Assets, Inventory, HR, Tools, Precedures, Etc.)"
        '
        'txtMainDB
        '
        Me.txtMainDB.Location = New System.Drawing.Point(21, 30)
        Me.txtMainDB.Name = "txtMainDB"
        Me.txtMainDB.Size = New System.Drawing.Size(539, 35)
        Me.txtMainDB.TabIndex = 3
        Me.txtMainDB.UseOptimizedRendering = True
        '
        'btnMainDB
        '
        Me.btnMainDB.Location = New System.Drawing.Point(596, 32)
        Me.btnMainDB.Name = "btnMainDB"
        Me.btnMainDB.Size = New System.Drawing.Size(93, 34)
        Me.btnMainDB.TabIndex = 2
        Me.btnMainDB.Text = "Set Connection"
        '
        'grpWorkDB
        '
        Me.grpWorkDB.Controls.Add(Me.txtWorkDB)
        Me.grpWorkDB.Controls.Add(Me.btnWorkDB)
        Me.grpWorkDB.Location = New System.Drawing.Point(26, 117)
        Me.grpWorkDB.Name = "grpWorkDB"
        Me.grpWorkDB.Size = New System.Drawing.Size(713, 75)
        Me.grpWorkDB.TabIndex = 17
        Me.grpWorkDB.Text = "Work Orders Database (Work Orders, Work Requests, Work Instructions, Etc.)"
        '
        'btnWorkDB
        '
        Me.btnWorkDB.Location = New System.Drawing.Point(601, 31)
        Me.btnWorkDB.Name = "btnWorkDB"
        Me.btnWorkDB.Size = New System.Drawing.Size(93, 34)
        Me.btnWorkDB.TabIndex = 2
        Me.btnWorkDB.Text = "Set Connection"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "data_connection.png")
        Me.smallImages.Images.SetKeyName(1, "FolderOpened16.png")
        Me.smallImages.Images.SetKeyName(2, "SaveAs16.png")
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.smallImages
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.mnuSetDefaultPaths, Me.mnuSaveCustomSettings, Me.mnuOpenCustomSetup, Me.lblUserMode})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 5
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1)})
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "&File"
        Me.BarSubItem1.Id = 0
        Me.BarSubItem1.ImageIndex = 0
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSetDefaultPaths), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSaveCustomSettings, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuOpenCustomSetup)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'mnuSetDefaultPaths
        '
        Me.mnuSetDefaultPaths.Caption = "Set Default Paths"
        Me.mnuSetDefaultPaths.Id = 1
        Me.mnuSetDefaultPaths.ImageIndex = 0
        Me.mnuSetDefaultPaths.Name = "mnuSetDefaultPaths"
        '
        'mnuSaveCustomSettings
        '
        Me.mnuSaveCustomSettings.Caption = "Save Custom Setup"
        Me.mnuSaveCustomSettings.Id = 2
        Me.mnuSaveCustomSettings.ImageIndex = 2
        Me.mnuSaveCustomSettings.Name = "mnuSaveCustomSettings"
        '
        'mnuOpenCustomSetup
        '
        Me.mnuOpenCustomSetup.Caption = "Open Custom Setup"
        Me.mnuOpenCustomSetup.Id = 3
        Me.mnuOpenCustomSetup.ImageIndex = 1
        Me.mnuOpenCustomSetup.Name = "mnuOpenCustomSetup"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.lblUserMode)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'lblUserMode
        '
        Me.lblUserMode.Id = 4
        Me.lblUserMode.Name = "lblUserMode"
        Me.lblUserMode.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(794, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 452)
        Me.barDockControlBottom.Size = New System.Drawing.Size(794, 27)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 428)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(794, 24)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 428)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 69)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(765, 335)
        Me.XtraTabControl1.TabIndex = 33
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.grpMainDB)
        Me.XtraTabPage1.Controls.Add(Me.grpWorkDB)
        Me.XtraTabPage1.Controls.Add(Me.grpBuyDB)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(759, 307)
        Me.XtraTabPage1.Text = "Main Databases"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.grpSafetyDB)
        Me.XtraTabPage2.Controls.Add(Me.grpIssuesDB)
        Me.XtraTabPage2.Controls.Add(Me.grpPersonalDB)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(759, 307)
        Me.XtraTabPage2.Text = "Special Databases"
        '
        'grpSafetyDB
        '
        Me.grpSafetyDB.Controls.Add(Me.txtSafetyDB)
        Me.grpSafetyDB.Controls.Add(Me.btnSafetyDB)
        Me.grpSafetyDB.Location = New System.Drawing.Point(26, 212)
        Me.grpSafetyDB.Name = "grpSafetyDB"
        Me.grpSafetyDB.Size = New System.Drawing.Size(707, 75)
        Me.grpSafetyDB.TabIndex = 21
        Me.grpSafetyDB.Text = "Professional Add-Ons Database ( Safety Management)"
        '
        'txtSafetyDB
        '
        Me.txtSafetyDB.Location = New System.Drawing.Point(21, 30)
        Me.txtSafetyDB.Name = "txtSafetyDB"
        Me.txtSafetyDB.Size = New System.Drawing.Size(543, 35)
        Me.txtSafetyDB.TabIndex = 7
        Me.txtSafetyDB.UseOptimizedRendering = True
        '
        'btnSafetyDB
        '
        Me.btnSafetyDB.Location = New System.Drawing.Point(590, 31)
        Me.btnSafetyDB.Name = "btnSafetyDB"
        Me.btnSafetyDB.Size = New System.Drawing.Size(93, 34)
        Me.btnSafetyDB.TabIndex = 2
        Me.btnSafetyDB.Text = "Set Connection"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmConnections
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(794, 479)
        Me.ControlBox = False
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmConnections"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Connections Settings"
        CType(Me.txtIssuesDB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpIssuesDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIssuesDB.ResumeLayout(False)
        CType(Me.txtPersonalDB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpPersonalDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPersonalDB.ResumeLayout(False)
        CType(Me.txtBuyDB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBuyDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBuyDB.ResumeLayout(False)
        CType(Me.txtWorkDB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpMainDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMainDB.ResumeLayout(False)
        CType(Me.txtMainDB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpWorkDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpWorkDB.ResumeLayout(False)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.grpSafetyDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSafetyDB.ResumeLayout(False)
        CType(Me.txtSafetyDB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtIssuesDB As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnIssuesDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpIssuesDB As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPersonalDB As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnPersonalDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpPersonalDB As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtBuyDB As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnBuyDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpBuyDB As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtWorkDB As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents grpMainDB As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtMainDB As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnMainDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpWorkDB As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnWorkDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuSetDefaultPaths As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSaveCustomSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuOpenCustomSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblUserMode As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grpSafetyDB As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSafetyDB As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnSafetyDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
