<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrjReport
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrjReport))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.components = New System.ComponentModel.Container()
        Me.ImagesSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.rbPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rmExport = New DevExpress.XtraBars.BarSubItem()
        Me.rbExportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExportHTML = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExportPDF = New DevExpress.XtraBars.BarButtonItem()
        Me.ImagesLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.fp1 = New FarPoint.Win.Spread.FpSpread()
        Me.fp1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        CType(Me.fp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fp1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl.ApplicationButtonText = "File"
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Images = Me.ImagesSmall
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.rbPrint, Me.rmExport, Me.rbClose, Me.rbExportExcel, Me.rbExportHTML, Me.rbExportPDF})
        Me.RibbonControl.LargeImages = Me.ImagesLarge
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 6
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.Size = New System.Drawing.Size(717, 147)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbClose)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        '
        'rbClose
        '
        Me.rbClose.Caption = "Close Report"
        Me.rbClose.Id = 2
        Me.rbClose.LargeImageIndex = 0
        Me.rbClose.Name = "rbClose"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'ImagesSmall
        '
        Me.ImagesSmall.ImageStream = CType(resources.GetObject("ImagesSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagesSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagesSmall.Images.SetKeyName(0, "ExportToXLS_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(1, "ExportToHTML_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(2, "ExportToPDF_16x16h.png")
        '
        'rbPrint
        '
        Me.rbPrint.Caption = "Print Report"
        Me.rbPrint.Id = 0
        Me.rbPrint.LargeImageIndex = 2
        Me.rbPrint.Name = "rbPrint"
        '
        'rmExport
        '
        Me.rmExport.Caption = "Export Options"
        Me.rmExport.Id = 1
        Me.rmExport.LargeImageIndex = 1
        Me.rmExport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbExportExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.rbExportHTML), New DevExpress.XtraBars.LinkPersistInfo(Me.rbExportPDF)})
        Me.rmExport.Name = "rmExport"
        '
        'rbExportExcel
        '
        Me.rbExportExcel.Caption = "Export to Excel"
        Me.rbExportExcel.Id = 3
        Me.rbExportExcel.ImageIndex = 0
        Me.rbExportExcel.Name = "rbExportExcel"
        '
        'rbExportHTML
        '
        Me.rbExportHTML.Caption = "Export to HTML Table"
        Me.rbExportHTML.Id = 4
        Me.rbExportHTML.ImageIndex = 1
        Me.rbExportHTML.Name = "rbExportHTML"
        '
        'rbExportPDF
        '
        Me.rbExportPDF.Caption = "Export to PDF"
        Me.rbExportPDF.Id = 5
        Me.rbExportPDF.ImageIndex = 2
        Me.rbExportPDF.Name = "rbExportPDF"
        '
        'ImagesLarge
        '
        Me.ImagesLarge.ImageStream = CType(resources.GetObject("ImagesLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagesLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagesLarge.Images.SetKeyName(0, "CloseHeaderAndFooter_32x32h.png")
        Me.ImagesLarge.Images.SetKeyName(1, "export1_32h.png")
        Me.ImagesLarge.Images.SetKeyName(2, "Print32h.png")
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Report"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.rbPrint)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Print"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.rmExport)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        Me.RibbonPageGroup2.Text = "Export"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.rbClose)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Exit"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 695)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(717, 23)
        '
        'ClientPanel
        '
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.fp1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Location = New System.Drawing.Point(0, 147)
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.Size = New System.Drawing.Size(717, 548)
        Me.ClientPanel.TabIndex = 2
        '
        'fp1
        '
        Me.fp1.AccessibleDescription = ""
        Me.fp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fp1.Location = New System.Drawing.Point(0, 0)
        Me.fp1.Name = "fp1"
        Me.fp1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.fp1_Sheet1})
        Me.fp1.Size = New System.Drawing.Size(717, 548)
        Me.fp1.TabIndex = 0
        '
        'fp1_Sheet1
        '
        Me.fp1_Sheet1.Reset()
        Me.fp1_Sheet1.SheetName = "Sheet1"
        Me.fp1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.fp1_Sheet1.AllowNoteEdit = True
        Me.fp1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PrjReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(717, 718)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PrjReport"
        Me.Ribbon = Me.RibbonControl
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Project Report"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        CType(Me.fp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fp1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fp1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents fp1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents ImagesSmall As System.Windows.Forms.ImageList
    Friend WithEvents ImagesLarge As System.Windows.Forms.ImageList
    Friend WithEvents rbPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmExport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbExportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExportHTML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExportPDF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu

End Class
