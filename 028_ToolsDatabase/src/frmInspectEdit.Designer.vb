<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInspectEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInspectEdit))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.dateInspection = New DevExpress.XtraEditors.DateEdit()
        Me.lblInspectedBy = New DevExpress.XtraEditors.LabelControl()
        Me.txtInspectedBy = New DevExpress.XtraEditors.TextEdit()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.lblComments = New DevExpress.XtraEditors.LabelControl()
        Me.txtComments = New DevExpress.XtraEditors.MemoEdit()
        Me.btnComments = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dateInspection.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInspection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInspectedBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitle.ImageIndex = 2
        Me.lblTitle.ImageList = Me.LargeImages
        Me.lblTitle.Location = New System.Drawing.Point(12, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(242, 29)
        Me.lblTitle.TabIndex = 29
        Me.lblTitle.Text = "      Tool Inspection"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "CloseHeaderAndFooter_32x32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Tool_Inspection_Log_32x32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(245, 248)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "Cancel"
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(37, 248)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 27
        Me.btnAccept.Text = "Accept"
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(17, 75)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(76, 13)
        Me.lblDate.TabIndex = 30
        Me.lblDate.Text = "Inspection Date"
        '
        'dateInspection
        '
        Me.dateInspection.EditValue = Nothing
        Me.dateInspection.Location = New System.Drawing.Point(136, 72)
        Me.dateInspection.Name = "dateInspection"
        Me.dateInspection.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateInspection.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateInspection.Size = New System.Drawing.Size(100, 20)
        Me.dateInspection.TabIndex = 31
        '
        'lblInspectedBy
        '
        Me.lblInspectedBy.Location = New System.Drawing.Point(17, 107)
        Me.lblInspectedBy.Name = "lblInspectedBy"
        Me.lblInspectedBy.Size = New System.Drawing.Size(63, 13)
        Me.lblInspectedBy.TabIndex = 32
        Me.lblInspectedBy.Text = "Inspected By"
        '
        'txtInspectedBy
        '
        Me.txtInspectedBy.Location = New System.Drawing.Point(136, 104)
        Me.txtInspectedBy.Name = "txtInspectedBy"
        Me.txtInspectedBy.Size = New System.Drawing.Size(160, 20)
        Me.txtInspectedBy.TabIndex = 33
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(310, 105)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(55, 19)
        Me.btnSelect.TabIndex = 34
        Me.btnSelect.Text = "Select"
        '
        'lblComments
        '
        Me.lblComments.Location = New System.Drawing.Point(17, 143)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(50, 13)
        Me.lblComments.TabIndex = 35
        Me.lblComments.Text = "Comments"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(136, 143)
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(229, 83)
        Me.txtComments.TabIndex = 36
        Me.txtComments.UseOptimizedRendering = True
        '
        'btnComments
        '
        Me.btnComments.Location = New System.Drawing.Point(17, 162)
        Me.btnComments.Name = "btnComments"
        Me.btnComments.Size = New System.Drawing.Size(55, 19)
        Me.btnComments.TabIndex = 37
        Me.btnComments.Text = "Select"
        '
        'frmInspectEdit
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(381, 302)
        Me.Controls.Add(Me.btnComments)
        Me.Controls.Add(Me.txtComments)
        Me.Controls.Add(Me.lblComments)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.txtInspectedBy)
        Me.Controls.Add(Me.lblInspectedBy)
        Me.Controls.Add(Me.dateInspection)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInspectEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tool Inspection Editor"
        CType(Me.dateInspection.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInspection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInspectedBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateInspection As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblInspectedBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtInspectedBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblComments As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnComments As DevExpress.XtraEditors.SimpleButton
End Class
