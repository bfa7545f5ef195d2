<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditProcedure
   Inherits DevExpress.XtraEditors.XtraForm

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
      Me.components = New System.ComponentModel.Container()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditProcedure))
      Dim OptionsSpelling1 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
      Dim OptionsSpelling2 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
      Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
      Me.imagesLarge = New System.Windows.Forms.ImageList(Me.components)
      Me.txtTasks = New DevExpress.XtraEditors.MemoEdit()
      Me.lblTasks = New DevExpress.XtraEditors.LabelControl()
      Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
      Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
      Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
      Me.SpellChecker1 = New DevExpress.XtraSpellChecker.SpellChecker(Me.components)
      Me.btnCheckSpelling = New DevExpress.XtraEditors.SimpleButton()
      Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
      Me.Panel1 = New System.Windows.Forms.Panel()
      Me.Label1 = New System.Windows.Forms.Label()
      CType(Me.txtTasks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.Panel1.SuspendLayout()
      Me.SuspendLayout()
      '
      'btnAccept
      '
      Me.btnAccept.ImageIndex = 0
      Me.btnAccept.ImageList = Me.imagesLarge
      Me.btnAccept.Location = New System.Drawing.Point(53, 313)
      Me.btnAccept.Name = "btnAccept"
      Me.btnAccept.Size = New System.Drawing.Size(114, 45)
      Me.btnAccept.TabIndex = 18
      Me.btnAccept.Text = "Accept"
      '
      'imagesLarge
      '
      Me.imagesLarge.ImageStream = CType(resources.GetObject("imagesLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
      Me.imagesLarge.TransparentColor = System.Drawing.Color.Transparent
      Me.imagesLarge.Images.SetKeyName(0, "check2_32.png")
      Me.imagesLarge.Images.SetKeyName(1, "Close2_32.png")
      Me.imagesLarge.Images.SetKeyName(2, "pencil2.png")
      '
      'txtTasks
      '
      Me.txtTasks.Location = New System.Drawing.Point(153, 103)
      Me.txtTasks.Name = "txtTasks"
      Me.SpellChecker1.SetShowSpellCheckMenu(Me.txtTasks, True)
      Me.txtTasks.Size = New System.Drawing.Size(261, 166)
      Me.SpellChecker1.SetSpellCheckerOptions(Me.txtTasks, OptionsSpelling1)
      Me.txtTasks.TabIndex = 17
      Me.txtTasks.UseOptimizedRendering = True
      '
      'lblTasks
      '
      Me.lblTasks.Location = New System.Drawing.Point(41, 109)
      Me.lblTasks.Name = "lblTasks"
      Me.lblTasks.Size = New System.Drawing.Size(85, 13)
      Me.lblTasks.TabIndex = 16
      Me.lblTasks.Text = "Tasks to Perform:"
      '
      'txtDescription
      '
      Me.txtDescription.Location = New System.Drawing.Point(153, 66)
      Me.txtDescription.Name = "txtDescription"
      Me.SpellChecker1.SetShowSpellCheckMenu(Me.txtDescription, True)
      Me.txtDescription.Size = New System.Drawing.Size(254, 20)
      Me.SpellChecker1.SetSpellCheckerOptions(Me.txtDescription, OptionsSpelling2)
      Me.txtDescription.TabIndex = 15
      '
      'lblDescription
      '
      Me.lblDescription.Location = New System.Drawing.Point(41, 69)
      Me.lblDescription.Name = "lblDescription"
      Me.lblDescription.Size = New System.Drawing.Size(82, 13)
      Me.lblDescription.TabIndex = 14
      Me.lblDescription.Text = "Task Description:"
      '
      'btnCancel
      '
      Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
      Me.btnCancel.ImageIndex = 1
      Me.btnCancel.ImageList = Me.imagesLarge
      Me.btnCancel.Location = New System.Drawing.Point(285, 304)
      Me.btnCancel.Name = "btnCancel"
      Me.btnCancel.Size = New System.Drawing.Size(108, 45)
      Me.btnCancel.TabIndex = 19
      Me.btnCancel.Text = "Cancel"
      '
      'SpellChecker1
      '
      Me.SpellChecker1.CheckAsYouTypeOptions.CheckControlsInParentContainer = True
      Me.SpellChecker1.Culture = New System.Globalization.CultureInfo("en-US")
      Me.SpellChecker1.ParentContainer = Me
      Me.SpellChecker1.SpellCheckMode = DevExpress.XtraSpellChecker.SpellCheckMode.AsYouType
      '
      'btnCheckSpelling
      '
      Me.btnCheckSpelling.ImageIndex = 0
      Me.btnCheckSpelling.ImageList = Me.smallImages
      Me.btnCheckSpelling.Location = New System.Drawing.Point(316, 275)
      Me.btnCheckSpelling.Name = "btnCheckSpelling"
      Me.btnCheckSpelling.Size = New System.Drawing.Size(98, 23)
      Me.btnCheckSpelling.TabIndex = 20
      Me.btnCheckSpelling.Text = "Check Spelling"
      '
      'smallImages
      '
      Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
      Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
      Me.smallImages.Images.SetKeyName(0, "spellcheck16h.png")
      '
      'Panel1
      '
      Me.Panel1.BackColor = System.Drawing.Color.White
      Me.Panel1.Controls.Add(Me.Label1)
      Me.Panel1.Location = New System.Drawing.Point(40, 10)
      Me.Panel1.Name = "Panel1"
      Me.Panel1.Size = New System.Drawing.Size(374, 41)
      Me.Panel1.TabIndex = 21
      '
      'Label1
      '
      Me.Label1.AutoSize = True
      Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label1.ForeColor = System.Drawing.Color.Black
      Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.Label1.ImageIndex = 2
      Me.Label1.ImageList = Me.imagesLarge
      Me.Label1.Location = New System.Drawing.Point(15, 5)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(277, 29)
      Me.Label1.TabIndex = 0
      Me.Label1.Text = "         Procedure Editor"
      '
      'frmEditProcedure
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(455, 369)
      Me.ControlBox = False
      Me.Controls.Add(Me.btnAccept)
      Me.Controls.Add(Me.txtTasks)
      Me.Controls.Add(Me.lblTasks)
      Me.Controls.Add(Me.txtDescription)
      Me.Controls.Add(Me.lblDescription)
      Me.Controls.Add(Me.btnCancel)
      Me.Controls.Add(Me.btnCheckSpelling)
      Me.Controls.Add(Me.Panel1)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.Name = "frmEditProcedure"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "Edit Procedure"
      CType(Me.txtTasks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Panel1.ResumeLayout(False)
      Me.Panel1.PerformLayout()
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents imagesLarge As System.Windows.Forms.ImageList
   Friend WithEvents txtTasks As DevExpress.XtraEditors.MemoEdit
   Friend WithEvents SpellChecker1 As DevExpress.XtraSpellChecker.SpellChecker
   Friend WithEvents lblTasks As DevExpress.XtraEditors.LabelControl
   Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
   Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
   Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents btnCheckSpelling As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents smallImages As System.Windows.Forms.ImageList
   Friend WithEvents Panel1 As System.Windows.Forms.Panel
   Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
