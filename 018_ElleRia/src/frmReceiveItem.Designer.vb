<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReceiveItem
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReceiveItem))
        Me.txtItemDescription = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.calNewCosts = New DevExpress.XtraEditors.CalcEdit()
        Me.ckAverageCosts = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPOCosts = New DevExpress.XtraEditors.TextEdit()
        Me.txtPartsDBCost = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOrdered = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtPreviouslyReceived = New DevExpress.XtraEditors.TextEdit()
        Me.txtOrdered = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.spinReceiving = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ckUpdateCosts = New DevExpress.XtraEditors.CheckEdit()
        Me.components = New System.ComponentModel.Container()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtItemDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.calNewCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAverageCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartsDBCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtPreviouslyReceived.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrdered.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.spinReceiving.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckUpdateCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtItemDescription
        '
        Me.txtItemDescription.Location = New System.Drawing.Point(12, 12)
        Me.txtItemDescription.Name = "txtItemDescription"
        Me.txtItemDescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItemDescription.Properties.Appearance.Options.UseFont = True
        Me.txtItemDescription.Properties.Appearance.Options.UseTextOptions = True
        Me.txtItemDescription.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtItemDescription.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtItemDescription.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtItemDescription.Properties.ReadOnly = True
        Me.txtItemDescription.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtItemDescription.Size = New System.Drawing.Size(336, 46)
        Me.txtItemDescription.TabIndex = 0
        Me.txtItemDescription.TabStop = False
        Me.txtItemDescription.UseOptimizedRendering = True
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.PanelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.txtPOCosts)
        Me.GroupControl2.Controls.Add(Me.txtPartsDBCost)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Enabled = False
        Me.GroupControl2.Location = New System.Drawing.Point(12, 239)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(336, 184)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Unit Cost Information"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.calNewCosts)
        Me.PanelControl2.Controls.Add(Me.ckAverageCosts)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Location = New System.Drawing.Point(24, 83)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(290, 80)
        Me.PanelControl2.TabIndex = 7
        '
        'calNewCosts
        '
        Me.calNewCosts.Location = New System.Drawing.Point(199, 12)
        Me.calNewCosts.Name = "calNewCosts"
        Me.calNewCosts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calNewCosts.Size = New System.Drawing.Size(70, 20)
        Me.calNewCosts.TabIndex = 10
        '
        'ckAverageCosts
        '
        Me.ckAverageCosts.Location = New System.Drawing.Point(17, 38)
        Me.ckAverageCosts.Name = "ckAverageCosts"
        Me.ckAverageCosts.Properties.Appearance.Options.UseTextOptions = True
        Me.ckAverageCosts.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.ckAverageCosts.Properties.Caption = "Average the Parts Database Cost with the New Unit Cost shown above."
        Me.ckAverageCosts.Size = New System.Drawing.Size(252, 26)
        Me.ckAverageCosts.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(17, 15)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(101, 13)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Enter New Unit Cost:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(41, 60)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(114, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Unit Cost shown on PO:"
        '
        'txtPOCosts
        '
        Me.txtPOCosts.Location = New System.Drawing.Point(223, 57)
        Me.txtPOCosts.Name = "txtPOCosts"
        Me.txtPOCosts.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPOCosts.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPOCosts.Properties.ReadOnly = True
        Me.txtPOCosts.Size = New System.Drawing.Size(70, 20)
        Me.txtPOCosts.TabIndex = 5
        '
        'txtPartsDBCost
        '
        Me.txtPartsDBCost.Location = New System.Drawing.Point(223, 31)
        Me.txtPartsDBCost.Name = "txtPartsDBCost"
        Me.txtPartsDBCost.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPartsDBCost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPartsDBCost.Properties.ReadOnly = True
        Me.txtPartsDBCost.Size = New System.Drawing.Size(70, 20)
        Me.txtPartsDBCost.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(41, 34)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(125, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Parts Database Unit Cost:"
        '
        'lblOrdered
        '
        Me.lblOrdered.Location = New System.Drawing.Point(41, 39)
        Me.lblOrdered.Name = "lblOrdered"
        Me.lblOrdered.Size = New System.Drawing.Size(89, 13)
        Me.lblOrdered.TabIndex = 0
        Me.lblOrdered.Text = "Quantity Ordered:"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtPreviouslyReceived)
        Me.GroupControl1.Controls.Add(Me.txtOrdered)
        Me.GroupControl1.Controls.Add(Me.PanelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.lblOrdered)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 64)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(336, 145)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Receiving Information"
        '
        'txtPreviouslyReceived
        '
        Me.txtPreviouslyReceived.Location = New System.Drawing.Point(223, 62)
        Me.txtPreviouslyReceived.Name = "txtPreviouslyReceived"
        Me.txtPreviouslyReceived.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPreviouslyReceived.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPreviouslyReceived.Properties.ReadOnly = True
        Me.txtPreviouslyReceived.Size = New System.Drawing.Size(70, 20)
        Me.txtPreviouslyReceived.TabIndex = 4
        '
        'txtOrdered
        '
        Me.txtOrdered.Location = New System.Drawing.Point(223, 36)
        Me.txtOrdered.Name = "txtOrdered"
        Me.txtOrdered.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOrdered.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOrdered.Properties.ReadOnly = True
        Me.txtOrdered.Size = New System.Drawing.Size(70, 20)
        Me.txtOrdered.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.spinReceiving)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(24, 88)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(290, 46)
        Me.PanelControl1.TabIndex = 2
        '
        'spinReceiving
        '
        Me.spinReceiving.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinReceiving.Location = New System.Drawing.Point(199, 14)
        Me.spinReceiving.Name = "spinReceiving"
        Me.spinReceiving.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinReceiving.Properties.IsFloatValue = False
        Me.spinReceiving.Properties.Mask.EditMask = "N00"
        Me.spinReceiving.Size = New System.Drawing.Size(70, 20)
        Me.spinReceiving.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(17, 14)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(124, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Enter Quantity Receiving:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(41, 65)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(145, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Quantity Previously Received:"
        '
        'ckUpdateCosts
        '
        Me.ckUpdateCosts.Location = New System.Drawing.Point(34, 215)
        Me.ckUpdateCosts.Name = "ckUpdateCosts"
        Me.ckUpdateCosts.Properties.Caption = "Update Unit Cost Information"
        Me.ckUpdateCosts.Size = New System.Drawing.Size(283, 15)
        Me.ckUpdateCosts.TabIndex = 3
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "nav_right_green32h.png")
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(29, 435)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(91, 43)
        Me.btnAccept.TabIndex = 4
        Me.btnAccept.Text = "Accept"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(235, 435)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(91, 43)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'frmReceiveItem
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(366, 485)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.ckUpdateCosts)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.txtItemDescription)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReceiveItem"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Receiving Wizard"
        CType(Me.txtItemDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.calNewCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAverageCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartsDBCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtPreviouslyReceived.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrdered.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.spinReceiving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckUpdateCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtItemDescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ckAverageCosts As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPOCosts As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPartsDBCost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOrdered As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPreviouslyReceived As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOrdered As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents spinReceiving As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckUpdateCosts As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents calNewCosts As DevExpress.XtraEditors.CalcEdit
End Class
