<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDemo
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.lblDemo = New DevExpress.XtraEditors.LabelControl()
        Me.lblDaysLeft = New DevExpress.XtraEditors.LabelControl()
        Me.btnStandard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProfessional = New DevExpress.XtraEditors.SimpleButton()
        Me.btnActivate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(20, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Maintenance Coordinator ACC"
        '
        'lblDemo
        '
        Me.lblDemo.AutoSize = False
        Me.lblDemo.Location = New System.Drawing.Point(20, 50)
        Me.lblDemo.Name = "lblDemo"
        Me.lblDemo.Size = New System.Drawing.Size(420, 48)
        Me.lblDemo.TabIndex = 1
        Me.lblDemo.Text = "You are running a demonstration version of Maintenance Coordinator. Choose the demonstration to run, or install the license activation file you were supplied."
        '
        'lblDaysLeft
        '
        Me.lblDaysLeft.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDaysLeft.Location = New System.Drawing.Point(20, 104)
        Me.lblDaysLeft.Name = "lblDaysLeft"
        Me.lblDaysLeft.Size = New System.Drawing.Size(300, 13)
        Me.lblDaysLeft.TabIndex = 2
        '
        'btnStandard
        '
        Me.btnStandard.Location = New System.Drawing.Point(20, 134)
        Me.btnStandard.Name = "btnStandard"
        Me.btnStandard.Size = New System.Drawing.Size(200, 30)
        Me.btnStandard.TabIndex = 3
        Me.btnStandard.Text = "Run the Standard Demo"
        '
        'btnProfessional
        '
        Me.btnProfessional.Location = New System.Drawing.Point(240, 134)
        Me.btnProfessional.Name = "btnProfessional"
        Me.btnProfessional.Size = New System.Drawing.Size(200, 30)
        Me.btnProfessional.TabIndex = 4
        Me.btnProfessional.Text = "Run the Professional Demo"
        '
        'btnActivate
        '
        Me.btnActivate.Location = New System.Drawing.Point(20, 174)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(200, 30)
        Me.btnActivate.TabIndex = 5
        Me.btnActivate.Text = "Install License Activation File"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(240, 174)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(200, 30)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "Exit"
        '
        'OpenDialog
        '
        Me.OpenDialog.Filter = "License Activation File (*.lic)|*.lic|All Files|*.*"
        Me.OpenDialog.Title = "Install License Activation File"
        '
        'frmDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 222)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.btnProfessional)
        Me.Controls.Add(Me.btnStandard)
        Me.Controls.Add(Me.lblDaysLeft)
        Me.Controls.Add(Me.lblDemo)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmDemo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Demo Version"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDemo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDaysLeft As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnStandard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProfessional As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnActivate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
End Class
