<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFaxCover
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFaxCover))
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.components = New System.ComponentModel.Container()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTo = New DevExpress.XtraEditors.TextEdit()
        Me.btnSelectVendor = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFrom = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCompany = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.dateDate = New DevExpress.XtraEditors.DateEdit()
        Me.txtFaxNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.spinPages = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.memoRegarding = New DevExpress.XtraEditors.MemoEdit()
        Me.memoComments = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPreview = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaxNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinPages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoRegarding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.ImageIndex = 1
        Me.btnPrint.ImageList = Me.LargeImages
        Me.btnPrint.Location = New System.Drawing.Point(30, 336)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(99, 44)
        Me.btnPrint.TabIndex = 24
        Me.btnPrint.Text = "Print"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "Print32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Fax32h.png")
        Me.LargeImages.Images.SetKeyName(3, "PrintPreview32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(494, 336)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 44)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(317, 29)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "      Facsimile Cover Sheet"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(17, 63)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl1.TabIndex = 27
        Me.LabelControl1.Text = "To:"
        '
        'txtTo
        '
        Me.txtTo.Location = New System.Drawing.Point(104, 60)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(165, 20)
        Me.txtTo.TabIndex = 28
        '
        'btnSelectVendor
        '
        Me.btnSelectVendor.Location = New System.Drawing.Point(275, 63)
        Me.btnSelectVendor.Name = "btnSelectVendor"
        Me.btnSelectVendor.Size = New System.Drawing.Size(45, 18)
        Me.btnSelectVendor.TabIndex = 29
        Me.btnSelectVendor.Text = "Select"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(340, 63)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl2.TabIndex = 30
        Me.LabelControl2.Text = "From:"
        '
        'txtFrom
        '
        Me.txtFrom.Location = New System.Drawing.Point(429, 61)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(165, 20)
        Me.txtFrom.TabIndex = 31
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(17, 92)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl3.TabIndex = 32
        Me.LabelControl3.Text = "Organization:"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(104, 89)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(165, 20)
        Me.txtCompany.TabIndex = 33
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(340, 92)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl4.TabIndex = 34
        Me.LabelControl4.Text = "Date:"
        '
        'dateDate
        '
        Me.dateDate.EditValue = Nothing
        Me.dateDate.Location = New System.Drawing.Point(429, 89)
        Me.dateDate.Name = "dateDate"
        Me.dateDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dateDate.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.dateDate.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.dateDate.Size = New System.Drawing.Size(100, 20)
        Me.dateDate.TabIndex = 35
        '
        'txtFaxNumber
        '
        Me.txtFaxNumber.Location = New System.Drawing.Point(104, 123)
        Me.txtFaxNumber.Name = "txtFaxNumber"
        Me.txtFaxNumber.Size = New System.Drawing.Size(165, 20)
        Me.txtFaxNumber.TabIndex = 37
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(17, 126)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl5.TabIndex = 36
        Me.LabelControl5.Text = "Fax Number:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(340, 126)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl6.TabIndex = 38
        Me.LabelControl6.Text = "# of Pages:"
        '
        'spinPages
        '
        Me.spinPages.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinPages.Location = New System.Drawing.Point(429, 123)
        Me.spinPages.Name = "spinPages"
        Me.spinPages.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.spinPages.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spinPages.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinPages.Size = New System.Drawing.Size(100, 20)
        Me.spinPages.TabIndex = 39
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(17, 161)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl7.TabIndex = 40
        Me.LabelControl7.Text = "Regarding:"
        '
        'memoRegarding
        '
        Me.memoRegarding.Location = New System.Drawing.Point(102, 160)
        Me.memoRegarding.Name = "memoRegarding"
        Me.memoRegarding.Size = New System.Drawing.Size(491, 72)
        Me.memoRegarding.TabIndex = 41
        '
        'memoComments
        '
        Me.memoComments.Location = New System.Drawing.Point(104, 248)
        Me.memoComments.Name = "memoComments"
        Me.memoComments.Size = New System.Drawing.Size(491, 72)
        Me.memoComments.TabIndex = 43
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(19, 249)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl8.TabIndex = 42
        Me.LabelControl8.Text = "Comments:"
        '
        'btnPreview
        '
        Me.btnPreview.ImageIndex = 3
        Me.btnPreview.ImageList = Me.LargeImages
        Me.btnPreview.Location = New System.Drawing.Point(149, 336)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(99, 44)
        Me.btnPreview.TabIndex = 44
        Me.btnPreview.Text = "Preview"
        '
        'frmFaxCover
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(611, 394)
        Me.Controls.Add(Me.btnPreview)
        Me.Controls.Add(Me.memoComments)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.memoRegarding)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.spinPages)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtFaxNumber)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.dateDate)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtFrom)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnSelectVendor)
        Me.Controls.Add(Me.txtTo)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFaxCover"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fax Cover Sheet"
        CType(Me.txtTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaxNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinPages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoRegarding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSelectVendor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCompany As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtFaxNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinPages As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memoRegarding As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents memoComments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPreview As DevExpress.XtraEditors.SimpleButton
End Class
