<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportAccess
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
        Me.btnSource = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSource = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboSourceTables = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnDatabase = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDatabase = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboTables = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        Me.grdData = New System.Windows.Forms.DataGridView()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        CType(Me.txtSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSourceTables.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatabase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTables.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Text = "Import Access Database"
        Me.Label1.Location = New System.Drawing.Point(20, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 25)
        Me.Label1.TabIndex = 0
        '
        'btnSource
        '
        Me.btnSource.Text = "Source Database..."
        Me.btnSource.Location = New System.Drawing.Point(20, 52)
        Me.btnSource.Name = "btnSource"
        Me.btnSource.Size = New System.Drawing.Size(160, 23)
        Me.btnSource.TabIndex = 1
        '
        'txtSource
        '
        Me.txtSource.Properties.ReadOnly = True
        Me.txtSource.Location = New System.Drawing.Point(190, 54)
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(420, 20)
        Me.txtSource.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Source Table:"
        Me.Label2.Location = New System.Drawing.Point(20, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 3
        '
        'cboSourceTables
        '
        Me.cboSourceTables.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSourceTables.Location = New System.Drawing.Point(190, 84)
        Me.cboSourceTables.Name = "cboSourceTables"
        Me.cboSourceTables.Size = New System.Drawing.Size(200, 20)
        Me.cboSourceTables.TabIndex = 4
        '
        'btnDatabase
        '
        Me.btnDatabase.Text = "Destination Database..."
        Me.btnDatabase.Location = New System.Drawing.Point(20, 116)
        Me.btnDatabase.Name = "btnDatabase"
        Me.btnDatabase.Size = New System.Drawing.Size(160, 23)
        Me.btnDatabase.TabIndex = 5
        '
        'txtDatabase
        '
        Me.txtDatabase.Properties.ReadOnly = True
        Me.txtDatabase.Location = New System.Drawing.Point(190, 118)
        Me.txtDatabase.Name = "txtDatabase"
        Me.txtDatabase.Size = New System.Drawing.Size(420, 20)
        Me.txtDatabase.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Table:"
        Me.Label3.Location = New System.Drawing.Point(20, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 7
        '
        'cboTables
        '
        Me.cboTables.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTables.Location = New System.Drawing.Point(190, 148)
        Me.cboTables.Name = "cboTables"
        Me.cboTables.Size = New System.Drawing.Size(200, 20)
        Me.cboTables.TabIndex = 8
        '
        'btnImport
        '
        Me.btnImport.Text = "Import"
        Me.btnImport.Location = New System.Drawing.Point(410, 146)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(100, 23)
        Me.btnImport.TabIndex = 9
        '
        'grdData
        '
        Me.grdData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdData.AllowUserToAddRows = False
        Me.grdData.AllowUserToDeleteRows = False
        Me.grdData.ReadOnly = True
        Me.grdData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdData.Location = New System.Drawing.Point(20, 182)
        Me.grdData.Name = "grdData"
        Me.grdData.Size = New System.Drawing.Size(760, 358)
        Me.grdData.TabIndex = 10
        '
        'OpenDialog
        '
        Me.OpenDialog.Filter = "Access Database (*.mdb;*.accdb)|*.mdb;*.accdb|All Files|*.*"
        '
        'SaveDialog
        '
        '
        'frmImportAccess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.grdData)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.cboTables)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtDatabase)
        Me.Controls.Add(Me.btnDatabase)
        Me.Controls.Add(Me.cboSourceTables)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSource)
        Me.Controls.Add(Me.btnSource)
        Me.Controls.Add(Me.Label1)
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Name = "frmImportAccess"
        Me.Text = "Import Access Database"
        CType(Me.txtSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSourceTables.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatabase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTables.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSource As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSource As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboSourceTables As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnDatabase As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDatabase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboTables As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdData As System.Windows.Forms.DataGridView
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
End Class
