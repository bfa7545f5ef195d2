<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintSetup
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ckLandscrape = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPortrait = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.spinWide = New DevExpress.XtraEditors.SpinEdit()
        Me.spinHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ckFitToPage = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ckPrintHeaders = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPrintGrid = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPrintBlackWhite = New DevExpress.XtraEditors.CheckEdit()
        Me.btnPreview = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRptTitle = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ckLandscrape.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPortrait.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.spinWide.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFitToPage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.ckPrintHeaders.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPrintGrid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPrintBlackWhite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRptTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ckLandscrape)
        Me.GroupControl1.Controls.Add(Me.ckPortrait)
        Me.GroupControl1.Location = New System.Drawing.Point(37, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(240, 71)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Page Orientation"
        '
        'ckLandscrape
        '
        Me.ckLandscrape.Location = New System.Drawing.Point(126, 34)
        Me.ckLandscrape.Name = "ckLandscrape"
        Me.ckLandscrape.Properties.Caption = "Landscape"
        Me.ckLandscrape.Size = New System.Drawing.Size(75, 15)
        Me.ckLandscrape.TabIndex = 1
        '
        'ckPortrait
        '
        Me.ckPortrait.Location = New System.Drawing.Point(23, 34)
        Me.ckPortrait.Name = "ckPortrait"
        Me.ckPortrait.Properties.Caption = "Portrait"
        Me.ckPortrait.Size = New System.Drawing.Size(75, 15)
        Me.ckPortrait.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.spinWide)
        Me.GroupControl2.Controls.Add(Me.spinHeight)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.ckFitToPage)
        Me.GroupControl2.Location = New System.Drawing.Point(37, 89)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(240, 127)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Page Scaling"
        '
        'spinWide
        '
        Me.spinWide.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinWide.Location = New System.Drawing.Point(115, 86)
        Me.spinWide.Name = "spinWide"
        Me.spinWide.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinWide.Properties.MaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinWide.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinWide.Size = New System.Drawing.Size(57, 20)
        Me.spinWide.TabIndex = 3
        '
        'spinHeight
        '
        Me.spinHeight.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinHeight.Location = New System.Drawing.Point(23, 86)
        Me.spinHeight.Name = "spinHeight"
        Me.spinHeight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinHeight.Properties.MaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinHeight.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinHeight.Size = New System.Drawing.Size(57, 20)
        Me.spinHeight.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(23, 67)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(149, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Pages Height   BY   Pages Wide"
        '
        'ckFitToPage
        '
        Me.ckFitToPage.Location = New System.Drawing.Point(23, 34)
        Me.ckFitToPage.Name = "ckFitToPage"
        Me.ckFitToPage.Properties.Caption = "Use Fit to page"
        Me.ckFitToPage.Size = New System.Drawing.Size(178, 15)
        Me.ckFitToPage.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.ckPrintHeaders)
        Me.GroupControl3.Controls.Add(Me.ckPrintGrid)
        Me.GroupControl3.Controls.Add(Me.ckPrintBlackWhite)
        Me.GroupControl3.Location = New System.Drawing.Point(295, 12)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(216, 135)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Other Options"
        '
        'ckPrintHeaders
        '
        Me.ckPrintHeaders.Location = New System.Drawing.Point(20, 98)
        Me.ckPrintHeaders.Name = "ckPrintHeaders"
        Me.ckPrintHeaders.Properties.Caption = "Print Headers"
        Me.ckPrintHeaders.Size = New System.Drawing.Size(165, 15)
        Me.ckPrintHeaders.TabIndex = 2
        '
        'ckPrintGrid
        '
        Me.ckPrintGrid.Location = New System.Drawing.Point(20, 66)
        Me.ckPrintGrid.Name = "ckPrintGrid"
        Me.ckPrintGrid.Properties.Caption = "Print Grid Lines"
        Me.ckPrintGrid.Size = New System.Drawing.Size(165, 15)
        Me.ckPrintGrid.TabIndex = 1
        '
        'ckPrintBlackWhite
        '
        Me.ckPrintBlackWhite.Location = New System.Drawing.Point(20, 35)
        Me.ckPrintBlackWhite.Name = "ckPrintBlackWhite"
        Me.ckPrintBlackWhite.Properties.Caption = "Print in Black and White"
        Me.ckPrintBlackWhite.Size = New System.Drawing.Size(165, 15)
        Me.ckPrintBlackWhite.TabIndex = 0
        '
        'btnPreview
        '
        Me.btnPreview.Location = New System.Drawing.Point(343, 168)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(126, 27)
        Me.btnPreview.TabIndex = 3
        Me.btnPreview.Text = "Print Preview"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(229, 232)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(217, 290)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Report Title:"
        '
        'txtRptTitle
        '
        Me.txtRptTitle.Location = New System.Drawing.Point(309, 290)
        Me.txtRptTitle.Name = "txtRptTitle"
        Me.txtRptTitle.Size = New System.Drawing.Size(267, 20)
        Me.txtRptTitle.TabIndex = 6
        '
        'frmPrintSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(538, 260)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtRptTitle)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPreview)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPrintSetup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Setup"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.ckLandscrape.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPortrait.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.spinWide.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFitToPage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.ckPrintHeaders.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPrintGrid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPrintBlackWhite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRptTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckLandscrape As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPortrait As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckFitToPage As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinWide As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spinHeight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckPrintHeaders As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPrintGrid As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPrintBlackWhite As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnPreview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRptTitle As DevExpress.XtraEditors.TextEdit
End Class
