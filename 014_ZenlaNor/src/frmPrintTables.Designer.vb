<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintTables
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOpen = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDatabase = New DevExpress.XtraEditors.TextEdit()
        Me.lstTables = New System.Windows.Forms.CheckedListBox()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        CType(Me.txtDatabase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Text = "Print Database Fields"
        Me.Label1.Location = New System.Drawing.Point(20, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 25)
        Me.Label1.TabIndex = 0
        '
        'btnOpen
        '
        Me.btnOpen.Text = "Open Database..."
        Me.btnOpen.Location = New System.Drawing.Point(20, 52)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(160, 23)
        Me.btnOpen.TabIndex = 1
        '
        'txtDatabase
        '
        Me.txtDatabase.Properties.ReadOnly = True
        Me.txtDatabase.Location = New System.Drawing.Point(190, 54)
        Me.txtDatabase.Name = "txtDatabase"
        Me.txtDatabase.Size = New System.Drawing.Size(420, 20)
        Me.txtDatabase.TabIndex = 2
        '
        'lstTables
        '
        Me.lstTables.CheckOnClick = True
        Me.lstTables.Location = New System.Drawing.Point(20, 86)
        Me.lstTables.Name = "lstTables"
        Me.lstTables.Size = New System.Drawing.Size(590, 380)
        Me.lstTables.TabIndex = 3
        '
        'btnPrint
        '
        Me.btnPrint.Text = "Print"
        Me.btnPrint.Location = New System.Drawing.Point(20, 480)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(100, 30)
        Me.btnPrint.TabIndex = 4
        '
        'btnClose
        '
        Me.btnClose.Text = "Close"
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(510, 480)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 30)
        Me.btnClose.TabIndex = 5
        '
        'OpenDialog
        '
        Me.OpenDialog.Filter = "Access Database (*.mdb;*.accdb)|*.mdb;*.accdb|All Files|*.*"
        '
        'frmPrintTables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 525)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lstTables)
        Me.Controls.Add(Me.txtDatabase)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.Label1)
        Me.CancelButton = Me.btnClose
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "frmPrintTables"
        Me.Text = "Print Database Fields"
        CType(Me.txtDatabase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOpen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDatabase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lstTables As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
End Class
