<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptWizard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptWizard))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.components = New System.ComponentModel.Container()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrevious = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabDatabase = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnDBBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtConnection = New DevExpress.XtraEditors.MemoEdit()
        Me.tabTables = New DevExpress.XtraTab.XtraTabPage()
        Me.groupJoin = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cboJoin2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboJoin1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTables2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ckJoinTables = New DevExpress.XtraEditors.CheckEdit()
        Me.cboTables1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.tabSelectFields = New DevExpress.XtraTab.XtraTabPage()
        Me.btnRemoveAllFields = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemoveField = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAllFields = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectOneField = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.listSelected = New DevExpress.XtraEditors.ListBoxControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.listAvailable = New DevExpress.XtraEditors.ListBoxControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.tabCriteria = New DevExpress.XtraTab.XtraTabPage()
        Me.cboValue4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboOp4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboFields4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboValue3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboOp3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboFields3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboValue2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboOp2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboFields2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboValue1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboOp1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboFields1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.tabSorts = New DevExpress.XtraTab.XtraTabPage()
        Me.ckSortDes3 = New DevExpress.XtraEditors.CheckEdit()
        Me.cboSort3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ckSortDes2 = New DevExpress.XtraEditors.CheckEdit()
        Me.cboSort2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ckSortDes1 = New DevExpress.XtraEditors.CheckEdit()
        Me.cboSort1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabDatabase.SuspendLayout()
        CType(Me.txtConnection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTables.SuspendLayout()
        CType(Me.groupJoin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupJoin.SuspendLayout()
        CType(Me.cboJoin2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJoin1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTables2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckJoinTables.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTables1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSelectFields.SuspendLayout()
        CType(Me.listSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.listAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCriteria.SuspendLayout()
        CType(Me.cboValue4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOp4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFields4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboValue3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOp3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFields3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboValue2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOp2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFields2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboValue1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOp1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFields1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSorts.SuspendLayout()
        CType(Me.ckSortDes3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSort3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckSortDes2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSort2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckSortDes1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSort1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.ImageIndex = 4
        Me.Label14.ImageList = Me.LargeImages
        Me.Label14.Location = New System.Drawing.Point(12, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(359, 29)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "     Report Generation Wizard"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "nav_left_green32h.png")
        Me.LargeImages.Images.SetKeyName(1, "nav_right_green32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(3, "Save32h.png")
        Me.LargeImages.Images.SetKeyName(4, "brilliant_general_wizard_32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(475, 333)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem1.Text = "Cancel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Closes this Wizard without saving any changes"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCancel.SuperTip = SuperToolTip1
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        '
        'btnAccept
        '
        Me.btnAccept.Appearance.Options.UseTextOptions = True
        Me.btnAccept.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnAccept.Enabled = False
        Me.btnAccept.ImageIndex = 3
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(223, 333)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem2.Text = "Save and Close"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save changes to the database and closes this Wizard."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAccept.SuperTip = SuperToolTip2
        Me.btnAccept.TabIndex = 15
        Me.btnAccept.Text = "Save and Close"
        '
        'btnPrevious
        '
        Me.btnPrevious.ImageIndex = 0
        Me.btnPrevious.ImageList = Me.LargeImages
        Me.btnPrevious.Location = New System.Drawing.Point(17, 333)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem3.Text = "Move Previous"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selects the previous tab."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnPrevious.SuperTip = SuperToolTip3
        Me.btnPrevious.TabIndex = 13
        Me.btnPrevious.Text = "Previous"
        '
        'btnNext
        '
        Me.btnNext.ImageIndex = 1
        Me.btnNext.ImageList = Me.LargeImages
        Me.btnNext.Location = New System.Drawing.Point(120, 333)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem4.Text = "Move Next"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Selects the next tab."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnNext.SuperTip = SuperToolTip4
        Me.btnNext.TabIndex = 14
        Me.btnNext.Text = "Next"
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(12, 53)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabDatabase
        Me.TabControl.Size = New System.Drawing.Size(571, 270)
        Me.TabControl.TabIndex = 18
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDatabase, Me.tabTables, Me.tabSelectFields, Me.tabCriteria, Me.tabSorts})
        '
        'tabDatabase
        '
        Me.tabDatabase.Controls.Add(Me.LabelControl6)
        Me.tabDatabase.Controls.Add(Me.btnDBBrowse)
        Me.tabDatabase.Controls.Add(Me.txtConnection)
        Me.tabDatabase.Name = "tabDatabase"
        Me.tabDatabase.Size = New System.Drawing.Size(565, 242)
        Me.tabDatabase.Text = "Database"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(54, 58)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(134, 13)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Database Connection String"
        '
        'btnDBBrowse
        '
        Me.btnDBBrowse.Location = New System.Drawing.Point(389, 151)
        Me.btnDBBrowse.Name = "btnDBBrowse"
        Me.btnDBBrowse.Size = New System.Drawing.Size(125, 18)
        Me.btnDBBrowse.TabIndex = 1
        Me.btnDBBrowse.Text = " Connect to Database"
        '
        'txtConnection
        '
        Me.txtConnection.Location = New System.Drawing.Point(54, 78)
        Me.txtConnection.Name = "txtConnection"
        Me.txtConnection.Size = New System.Drawing.Size(460, 56)
        Me.txtConnection.TabIndex = 0
        Me.txtConnection.UseOptimizedRendering = True
        '
        'tabTables
        '
        Me.tabTables.Controls.Add(Me.groupJoin)
        Me.tabTables.Controls.Add(Me.ckJoinTables)
        Me.tabTables.Controls.Add(Me.cboTables1)
        Me.tabTables.Controls.Add(Me.LabelControl1)
        Me.tabTables.Name = "tabTables"
        Me.tabTables.PageEnabled = False
        Me.tabTables.Size = New System.Drawing.Size(565, 242)
        Me.tabTables.Text = "Select Table"
        '
        'groupJoin
        '
        Me.groupJoin.Controls.Add(Me.LabelControl5)
        Me.groupJoin.Controls.Add(Me.cboJoin2)
        Me.groupJoin.Controls.Add(Me.LabelControl4)
        Me.groupJoin.Controls.Add(Me.cboJoin1)
        Me.groupJoin.Controls.Add(Me.LabelControl3)
        Me.groupJoin.Controls.Add(Me.LabelControl2)
        Me.groupJoin.Controls.Add(Me.cboTables2)
        Me.groupJoin.Enabled = False
        Me.groupJoin.Location = New System.Drawing.Point(18, 84)
        Me.groupJoin.Name = "groupJoin"
        Me.groupJoin.Size = New System.Drawing.Size(529, 137)
        Me.groupJoin.TabIndex = 3
        Me.groupJoin.Text = "Joined Table Information"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(272, 105)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(8, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "="
        '
        'cboJoin2
        '
        Me.cboJoin2.Location = New System.Drawing.Point(298, 102)
        Me.cboJoin2.Name = "cboJoin2"
        Me.cboJoin2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboJoin2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboJoin2.Size = New System.Drawing.Size(168, 20)
        Me.cboJoin2.TabIndex = 7
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(41, 105)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Where"
        '
        'cboJoin1
        '
        Me.cboJoin1.Location = New System.Drawing.Point(92, 102)
        Me.cboJoin1.Name = "cboJoin1"
        Me.cboJoin1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboJoin1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboJoin1.Size = New System.Drawing.Size(168, 20)
        Me.cboJoin1.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(20, 72)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(223, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Joined Tables - Fields Matching Criteria:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(20, 44)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(240, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Choose the second table to be  joined to the first:"
        '
        'cboTables2
        '
        Me.cboTables2.Location = New System.Drawing.Point(344, 41)
        Me.cboTables2.Name = "cboTables2"
        Me.cboTables2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTables2.Properties.Sorted = True
        Me.cboTables2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTables2.Size = New System.Drawing.Size(148, 20)
        Me.cboTables2.TabIndex = 2
        '
        'ckJoinTables
        '
        Me.ckJoinTables.Location = New System.Drawing.Point(155, 57)
        Me.ckJoinTables.Name = "ckJoinTables"
        Me.ckJoinTables.Properties.Caption = "Select and join a second table"
        Me.ckJoinTables.Size = New System.Drawing.Size(203, 15)
        Me.ckJoinTables.TabIndex = 2
        '
        'cboTables1
        '
        Me.cboTables1.Location = New System.Drawing.Point(362, 17)
        Me.cboTables1.Name = "cboTables1"
        Me.cboTables1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTables1.Properties.Sorted = True
        Me.cboTables1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTables1.Size = New System.Drawing.Size(148, 20)
        Me.cboTables1.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(38, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(242, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Choose the Table the report's data will come from:"
        '
        'tabSelectFields
        '
        Me.tabSelectFields.Controls.Add(Me.btnRemoveAllFields)
        Me.tabSelectFields.Controls.Add(Me.btnRemoveField)
        Me.tabSelectFields.Controls.Add(Me.btnSelectAllFields)
        Me.tabSelectFields.Controls.Add(Me.btnSelectOneField)
        Me.tabSelectFields.Controls.Add(Me.LabelControl9)
        Me.tabSelectFields.Controls.Add(Me.listSelected)
        Me.tabSelectFields.Controls.Add(Me.LabelControl8)
        Me.tabSelectFields.Controls.Add(Me.listAvailable)
        Me.tabSelectFields.Controls.Add(Me.LabelControl7)
        Me.tabSelectFields.Name = "tabSelectFields"
        Me.tabSelectFields.PageEnabled = False
        Me.tabSelectFields.Size = New System.Drawing.Size(565, 242)
        Me.tabSelectFields.Text = "Select Fields"
        '
        'btnRemoveAllFields
        '
        Me.btnRemoveAllFields.Location = New System.Drawing.Point(259, 196)
        Me.btnRemoveAllFields.Name = "btnRemoveAllFields"
        Me.btnRemoveAllFields.Size = New System.Drawing.Size(36, 23)
        Me.btnRemoveAllFields.TabIndex = 8
        Me.btnRemoveAllFields.Text = "<<"
        '
        'btnRemoveField
        '
        Me.btnRemoveField.Location = New System.Drawing.Point(259, 167)
        Me.btnRemoveField.Name = "btnRemoveField"
        Me.btnRemoveField.Size = New System.Drawing.Size(36, 23)
        Me.btnRemoveField.TabIndex = 7
        Me.btnRemoveField.Text = "<"
        '
        'btnSelectAllFields
        '
        Me.btnSelectAllFields.Location = New System.Drawing.Point(259, 84)
        Me.btnSelectAllFields.Name = "btnSelectAllFields"
        Me.btnSelectAllFields.Size = New System.Drawing.Size(36, 23)
        Me.btnSelectAllFields.TabIndex = 6
        Me.btnSelectAllFields.Text = ">>"
        '
        'btnSelectOneField
        '
        Me.btnSelectOneField.Location = New System.Drawing.Point(259, 55)
        Me.btnSelectOneField.Name = "btnSelectOneField"
        Me.btnSelectOneField.Size = New System.Drawing.Size(36, 23)
        Me.btnSelectOneField.TabIndex = 5
        Me.btnSelectOneField.Text = ">"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(322, 33)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(127, 13)
        Me.LabelControl9.TabIndex = 4
        Me.LabelControl9.Text = "Selected Fields or Columns"
        '
        'listSelected
        '
        Me.listSelected.Location = New System.Drawing.Point(322, 55)
        Me.listSelected.Name = "listSelected"
        Me.listSelected.Size = New System.Drawing.Size(214, 176)
        Me.listSelected.TabIndex = 3
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(23, 33)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(129, 13)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "Available Fields or Columns"
        '
        'listAvailable
        '
        Me.listAvailable.Location = New System.Drawing.Point(23, 55)
        Me.listAvailable.Name = "listAvailable"
        Me.listAvailable.Size = New System.Drawing.Size(214, 176)
        Me.listAvailable.TabIndex = 1
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(23, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(250, 13)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "Which fields do you to include on the report?"
        '
        'tabCriteria
        '
        Me.tabCriteria.Controls.Add(Me.cboValue4)
        Me.tabCriteria.Controls.Add(Me.cboOp4)
        Me.tabCriteria.Controls.Add(Me.cboFields4)
        Me.tabCriteria.Controls.Add(Me.cboValue3)
        Me.tabCriteria.Controls.Add(Me.cboOp3)
        Me.tabCriteria.Controls.Add(Me.cboFields3)
        Me.tabCriteria.Controls.Add(Me.cboValue2)
        Me.tabCriteria.Controls.Add(Me.cboOp2)
        Me.tabCriteria.Controls.Add(Me.cboFields2)
        Me.tabCriteria.Controls.Add(Me.cboValue1)
        Me.tabCriteria.Controls.Add(Me.LabelControl12)
        Me.tabCriteria.Controls.Add(Me.LabelControl11)
        Me.tabCriteria.Controls.Add(Me.cboOp1)
        Me.tabCriteria.Controls.Add(Me.cboFields1)
        Me.tabCriteria.Controls.Add(Me.LabelControl10)
        Me.tabCriteria.Name = "tabCriteria"
        Me.tabCriteria.PageEnabled = False
        Me.tabCriteria.Size = New System.Drawing.Size(565, 242)
        Me.tabCriteria.Text = "Report Criteria"
        '
        'cboValue4
        '
        Me.cboValue4.Enabled = False
        Me.cboValue4.Location = New System.Drawing.Point(361, 191)
        Me.cboValue4.Name = "cboValue4"
        Me.cboValue4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboValue4.Size = New System.Drawing.Size(156, 20)
        Me.cboValue4.TabIndex = 14
        '
        'cboOp4
        '
        Me.cboOp4.Location = New System.Drawing.Point(241, 191)
        Me.cboOp4.Name = "cboOp4"
        Me.cboOp4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOp4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboOp4.Size = New System.Drawing.Size(66, 20)
        Me.cboOp4.TabIndex = 13
        '
        'cboFields4
        '
        Me.cboFields4.Location = New System.Drawing.Point(23, 191)
        Me.cboFields4.Name = "cboFields4"
        Me.cboFields4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFields4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFields4.Size = New System.Drawing.Size(156, 20)
        Me.cboFields4.TabIndex = 12
        '
        'cboValue3
        '
        Me.cboValue3.Enabled = False
        Me.cboValue3.Location = New System.Drawing.Point(361, 146)
        Me.cboValue3.Name = "cboValue3"
        Me.cboValue3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboValue3.Size = New System.Drawing.Size(156, 20)
        Me.cboValue3.TabIndex = 11
        '
        'cboOp3
        '
        Me.cboOp3.Location = New System.Drawing.Point(241, 146)
        Me.cboOp3.Name = "cboOp3"
        Me.cboOp3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOp3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboOp3.Size = New System.Drawing.Size(66, 20)
        Me.cboOp3.TabIndex = 10
        '
        'cboFields3
        '
        Me.cboFields3.Location = New System.Drawing.Point(23, 146)
        Me.cboFields3.Name = "cboFields3"
        Me.cboFields3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFields3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFields3.Size = New System.Drawing.Size(156, 20)
        Me.cboFields3.TabIndex = 9
        '
        'cboValue2
        '
        Me.cboValue2.Enabled = False
        Me.cboValue2.Location = New System.Drawing.Point(361, 99)
        Me.cboValue2.Name = "cboValue2"
        Me.cboValue2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboValue2.Size = New System.Drawing.Size(156, 20)
        Me.cboValue2.TabIndex = 8
        '
        'cboOp2
        '
        Me.cboOp2.Location = New System.Drawing.Point(241, 99)
        Me.cboOp2.Name = "cboOp2"
        Me.cboOp2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOp2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboOp2.Size = New System.Drawing.Size(66, 20)
        Me.cboOp2.TabIndex = 7
        '
        'cboFields2
        '
        Me.cboFields2.Location = New System.Drawing.Point(23, 99)
        Me.cboFields2.Name = "cboFields2"
        Me.cboFields2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFields2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFields2.Size = New System.Drawing.Size(156, 20)
        Me.cboFields2.TabIndex = 6
        '
        'cboValue1
        '
        Me.cboValue1.Location = New System.Drawing.Point(361, 53)
        Me.cboValue1.Name = "cboValue1"
        Me.cboValue1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboValue1.Size = New System.Drawing.Size(156, 20)
        Me.cboValue1.TabIndex = 5
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(370, 24)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl12.TabIndex = 4
        Me.LabelControl12.Text = "Matching Criteria"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(241, 24)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl11.TabIndex = 3
        Me.LabelControl11.Text = "Operator"
        '
        'cboOp1
        '
        Me.cboOp1.Location = New System.Drawing.Point(241, 53)
        Me.cboOp1.Name = "cboOp1"
        Me.cboOp1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOp1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboOp1.Size = New System.Drawing.Size(66, 20)
        Me.cboOp1.TabIndex = 2
        '
        'cboFields1
        '
        Me.cboFields1.Location = New System.Drawing.Point(23, 53)
        Me.cboFields1.Name = "cboFields1"
        Me.cboFields1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFields1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFields1.Size = New System.Drawing.Size(156, 20)
        Me.cboFields1.TabIndex = 1
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(23, 24)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "Database Fields"
        '
        'tabSorts
        '
        Me.tabSorts.Controls.Add(Me.ckSortDes3)
        Me.tabSorts.Controls.Add(Me.cboSort3)
        Me.tabSorts.Controls.Add(Me.ckSortDes2)
        Me.tabSorts.Controls.Add(Me.cboSort2)
        Me.tabSorts.Controls.Add(Me.ckSortDes1)
        Me.tabSorts.Controls.Add(Me.cboSort1)
        Me.tabSorts.Controls.Add(Me.LabelControl13)
        Me.tabSorts.Name = "tabSorts"
        Me.tabSorts.PageEnabled = False
        Me.tabSorts.Size = New System.Drawing.Size(565, 242)
        Me.tabSorts.Text = "Sorting"
        '
        'ckSortDes3
        '
        Me.ckSortDes3.Location = New System.Drawing.Point(317, 163)
        Me.ckSortDes3.Name = "ckSortDes3"
        Me.ckSortDes3.Properties.Caption = "Descending Order"
        Me.ckSortDes3.Size = New System.Drawing.Size(126, 15)
        Me.ckSortDes3.TabIndex = 6
        '
        'cboSort3
        '
        Me.cboSort3.Enabled = False
        Me.cboSort3.Location = New System.Drawing.Point(126, 160)
        Me.cboSort3.Name = "cboSort3"
        Me.cboSort3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSort3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSort3.Size = New System.Drawing.Size(156, 20)
        Me.cboSort3.TabIndex = 5
        '
        'ckSortDes2
        '
        Me.ckSortDes2.Location = New System.Drawing.Point(316, 115)
        Me.ckSortDes2.Name = "ckSortDes2"
        Me.ckSortDes2.Properties.Caption = "Descending Order"
        Me.ckSortDes2.Size = New System.Drawing.Size(126, 15)
        Me.ckSortDes2.TabIndex = 4
        '
        'cboSort2
        '
        Me.cboSort2.Enabled = False
        Me.cboSort2.Location = New System.Drawing.Point(125, 112)
        Me.cboSort2.Name = "cboSort2"
        Me.cboSort2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSort2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSort2.Size = New System.Drawing.Size(156, 20)
        Me.cboSort2.TabIndex = 3
        '
        'ckSortDes1
        '
        Me.ckSortDes1.Location = New System.Drawing.Point(317, 65)
        Me.ckSortDes1.Name = "ckSortDes1"
        Me.ckSortDes1.Properties.Caption = "Descending Order"
        Me.ckSortDes1.Size = New System.Drawing.Size(126, 15)
        Me.ckSortDes1.TabIndex = 2
        '
        'cboSort1
        '
        Me.cboSort1.Location = New System.Drawing.Point(126, 62)
        Me.cboSort1.Name = "cboSort1"
        Me.cboSort1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSort1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSort1.Size = New System.Drawing.Size(156, 20)
        Me.cboSort1.TabIndex = 1
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(54, 23)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(416, 13)
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "You can sort the records for up to three fields in either ascending or descending " & _
    "order."
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = "OpenFileDialog1"
        '
        'frmRptWizard
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(603, 378)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnNext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRptWizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Report Wizard"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabDatabase.ResumeLayout(False)
        Me.tabDatabase.PerformLayout()
        CType(Me.txtConnection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTables.ResumeLayout(False)
        Me.tabTables.PerformLayout()
        CType(Me.groupJoin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupJoin.ResumeLayout(False)
        Me.groupJoin.PerformLayout()
        CType(Me.cboJoin2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJoin1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTables2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckJoinTables.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTables1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSelectFields.ResumeLayout(False)
        Me.tabSelectFields.PerformLayout()
        CType(Me.listSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.listAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCriteria.ResumeLayout(False)
        Me.tabCriteria.PerformLayout()
        CType(Me.cboValue4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOp4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFields4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboValue3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOp3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFields3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboValue2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOp2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFields2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboValue1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOp1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFields1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSorts.ResumeLayout(False)
        Me.tabSorts.PerformLayout()
        CType(Me.ckSortDes3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSort3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSortDes2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSort2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSortDes1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSort1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrevious As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabDatabase As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabTables As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnDBBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtConnection As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cboTables1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupJoin As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboJoin2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboJoin1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTables2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ckJoinTables As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tabSelectFields As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabCriteria As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSorts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnRemoveAllFields As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemoveField As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectAllFields As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectOneField As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents listSelected As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents listAvailable As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboValue4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboOp4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboFields4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboValue3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboOp3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboFields3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboValue2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboOp2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboFields2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboValue1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOp1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboFields1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckSortDes3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboSort3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ckSortDes2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboSort2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ckSortDes1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboSort1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
End Class
