<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mdiImports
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mdiImports))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navMainOptions = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbImportExcel = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbImportAccess = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbOpenDatabase = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbPrintFields = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcel = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbExcelSaveExcel = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAccess = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbAccessSaveExcel = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDatabase = New DevExpress.XtraNavBar.NavBarGroup()
        Me.components = New System.ComponentModel.Container()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel()
        Me.DefaultToolTipController1 = New DevExpress.Utils.DefaultToolTipController()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navMainOptions
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navMainOptions, Me.navExcel, Me.navAccess, Me.navDatabase})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbAccessSaveExcel, Me.nbExcelSaveExcel, Me.nbImportExcel, Me.nbImportAccess, Me.nbOpenDatabase, Me.nbPrintFields})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 253
        Me.NavBarControl1.Size = New System.Drawing.Size(223, 682)
        Me.NavBarControl1.SmallImages = Me.smallImages
        Me.NavBarControl1.TabIndex = 1
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator()
        '
        'navMainOptions
        '
        Me.navMainOptions.Caption = "Main Options"
        Me.navMainOptions.Expanded = True
        Me.navMainOptions.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbImportExcel), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbImportAccess), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbOpenDatabase), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPrintFields)})
        Me.navMainOptions.Name = "navMainOptions"
        '
        'nbImportExcel
        '
        Me.nbImportExcel.Caption = "Import Excel Spreadsheet"
        Me.nbImportExcel.Name = "nbImportExcel"
        Me.nbImportExcel.SmallImageIndex = 1
        '
        'nbImportAccess
        '
        Me.nbImportAccess.Caption = "Import Access Database"
        Me.nbImportAccess.Name = "nbImportAccess"
        Me.nbImportAccess.SmallImageIndex = 2
        '
        'nbOpenDatabase
        '
        Me.nbOpenDatabase.Caption = "Open SQL Database"
        Me.nbOpenDatabase.Name = "nbOpenDatabase"
        Me.nbOpenDatabase.SmallImageIndex = 3
        '
        'nbPrintFields
        '
        Me.nbPrintFields.Caption = "Print Database Fields"
        Me.nbPrintFields.Name = "nbPrintFields"
        Me.nbPrintFields.SmallImageIndex = 4
        '
        'navExcel
        '
        Me.navExcel.Caption = "Import Excel"
        Me.navExcel.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbExcelSaveExcel)})
        Me.navExcel.Name = "navExcel"
        '
        'nbExcelSaveExcel
        '
        Me.nbExcelSaveExcel.Caption = "Save to Excel File"
        Me.nbExcelSaveExcel.Name = "nbExcelSaveExcel"
        Me.nbExcelSaveExcel.SmallImageIndex = 0
        '
        'navAccess
        '
        Me.navAccess.Caption = "Import Access Database"
        Me.navAccess.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbAccessSaveExcel)})
        Me.navAccess.Name = "navAccess"
        '
        'nbAccessSaveExcel
        '
        Me.nbAccessSaveExcel.Caption = "Save to Excel File"
        Me.nbAccessSaveExcel.Name = "nbAccessSaveExcel"
        Me.nbAccessSaveExcel.SmallImageIndex = 0
        '
        'navDatabase
        '
        Me.navDatabase.Caption = "Open Database"
        Me.navDatabase.Name = "navDatabase"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "excel24h.png")
        Me.smallImages.Images.SetKeyName(1, "Import-excel24h.png")
        Me.smallImages.Images.SetKeyName(2, "ImportAccess24h.png")
        Me.smallImages.Images.SetKeyName(3, "ViewData24h.png")
        Me.smallImages.Images.SetKeyName(4, "table-print24h.png")
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'DefaultToolTipController1
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.MenuStrip1, DevExpress.Utils.DefaultBoolean.[Default])
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(223, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1036, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'mdiImports
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me, DevExpress.Utils.DefaultBoolean.[Default])
        Me.AllowMdiBar = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 682)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.Name = "mdiImports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import - Export Module"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navExcel As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navAccess As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents DefaultToolTipController1 As DevExpress.Utils.DefaultToolTipController
    Friend WithEvents navDatabase As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navMainOptions As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbAccessSaveExcel As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbExcelSaveExcel As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents nbImportExcel As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbImportAccess As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbOpenDatabase As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbPrintFields As DevExpress.XtraNavBar.NavBarItem
End Class
