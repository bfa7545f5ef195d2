<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBellaVel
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
        Dim splashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(SplashScreen1), True, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBellaVel))
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.barIncidents = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbIncidents = New DevExpress.XtraNavBar.NavBarItem()
        Me.rbAssociate = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbWitness = New DevExpress.XtraNavBar.NavBarItem()
        Me.barCompensation = New DevExpress.XtraNavBar.NavBarGroup()
        Me.barInspections = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbInspectPreview = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbInspectFilter = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbInspectDefault = New DevExpress.XtraNavBar.NavBarItem()
        Me.barTaskList = New DevExpress.XtraNavBar.NavBarGroup()
        Me.largeImages = New System.Windows.Forms.ImageList()
        Me.mediumImages = New System.Windows.Forms.ImageList()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.NavBarControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1259, 682)
        Me.SplitContainerControl1.SplitterPosition = 223
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.barIncidents
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.barIncidents, Me.barCompensation, Me.barInspections, Me.barTaskList})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbInspectPreview, Me.nbInspectFilter, Me.nbInspectDefault, Me.nbIncidents, Me.rbAssociate, Me.nbWitness})
        Me.NavBarControl1.LargeImages = Me.largeImages
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 223
        Me.NavBarControl1.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.NavBarControl1.Size = New System.Drawing.Size(223, 682)
        Me.NavBarControl1.SmallImages = Me.mediumImages
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'barIncidents
        '
        Me.barIncidents.Caption = "Incident Reports"
        Me.barIncidents.Expanded = True
        Me.barIncidents.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbIncidents), New DevExpress.XtraNavBar.NavBarItemLink(Me.rbAssociate), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbWitness)})
        Me.barIncidents.LargeImageIndex = 1
        Me.barIncidents.Name = "barIncidents"
        '
        'nbIncidents
        '
        Me.nbIncidents.Caption = "View Incident Reports"
        Me.nbIncidents.Name = "nbIncidents"
        Me.nbIncidents.SmallImageIndex = 0
        '
        'rbAssociate
        '
        Me.rbAssociate.Caption = "View Associate Report"
        Me.rbAssociate.Name = "rbAssociate"
        Me.rbAssociate.SmallImageIndex = 1
        '
        'nbWitness
        '
        Me.nbWitness.Caption = "View Witness Report"
        Me.nbWitness.Name = "nbWitness"
        Me.nbWitness.SmallImageIndex = 2
        '
        'barCompensation
        '
        Me.barCompensation.Caption = "Workers Compensation"
        Me.barCompensation.LargeImageIndex = 2
        Me.barCompensation.Name = "barCompensation"
        '
        'barInspections
        '
        Me.barInspections.Caption = "Safety Inspections"
        Me.barInspections.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbInspectPreview), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbInspectFilter), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbInspectDefault)})
        Me.barInspections.LargeImageIndex = 0
        Me.barInspections.Name = "barInspections"
        '
        'nbInspectPreview
        '
        Me.nbInspectPreview.Caption = "Print Preview"
        Me.nbInspectPreview.Name = "nbInspectPreview"
        Me.nbInspectPreview.SmallImageIndex = 3
        '
        'nbInspectFilter
        '
        Me.nbInspectFilter.Caption = "Inspections Filter Wizard"
        Me.nbInspectFilter.Name = "nbInspectFilter"
        Me.nbInspectFilter.SmallImageIndex = 4
        '
        'nbInspectDefault
        '
        Me.nbInspectDefault.Caption = "Inspections Default Filter"
        Me.nbInspectDefault.Name = "nbInspectDefault"
        Me.nbInspectDefault.SmallImageIndex = 5
        '
        'barTaskList
        '
        Me.barTaskList.Caption = "Safety Tasks List"
        Me.barTaskList.LargeImageIndex = 3
        Me.barTaskList.Name = "barTaskList"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "seven_inspection_mag_32h.png")
        Me.largeImages.Images.SetKeyName(1, "2Safety_incident_32h.png")
        Me.largeImages.Images.SetKeyName(2, "Doctor_Report_32h.png")
        Me.largeImages.Images.SetKeyName(3, "Task32h.png")
        '
        'mediumImages
        '
        Me.mediumImages.ImageStream = CType(resources.GetObject("mediumImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.mediumImages.TransparentColor = System.Drawing.Color.Transparent
        Me.mediumImages.Images.SetKeyName(0, "2Safety_Incident_24h.png")
        Me.mediumImages.Images.SetKeyName(1, "2Safety_Associate_24h.png")
        Me.mediumImages.Images.SetKeyName(2, "2Safety_Witness_24h.png")
        Me.mediumImages.Images.SetKeyName(3, "Preview_24x24h.png")
        Me.mediumImages.Images.SetKeyName(4, "2Work_Filter_Wizard_24h.png")
        Me.mediumImages.Images.SetKeyName(5, "SortAndFilter24h.png")
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1030, 682)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Safety Management"
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'frmBellaVel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 682)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBellaVel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Safety Management"
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents barIncidents As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbIncidents As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents rbAssociate As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbWitness As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents barCompensation As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents barInspections As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbInspectPreview As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbInspectFilter As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbInspectDefault As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents mediumImages As System.Windows.Forms.ImageList
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents barTaskList As DevExpress.XtraNavBar.NavBarGroup

End Class
