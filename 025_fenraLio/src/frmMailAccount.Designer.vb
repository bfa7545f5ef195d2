<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMailAccount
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
        Me.btnTestMessage2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ckUseOutlook = New DevExpress.XtraEditors.CheckEdit()
        Me.tabMoreSettings = New DevExpress.XtraTab.XtraTabPage()
        Me.btnTestMessage = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cboEncryption = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSMTPPort = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.ckPOPUseSSL = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPopPort = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.coServiceType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tabMain = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.ckUseSPA = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUserName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOutgoingServer = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIncomingServer = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cboAccountType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmailAddress = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtYourName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.tabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.ckUseOutlook.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMoreSettings.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboEncryption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPOPUseSSL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coServiceType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMain.SuspendLayout()
        CType(Me.ckUseSPA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOutgoingServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomingServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAccountType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYourName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnTestMessage2
        '
        Me.btnTestMessage2.Location = New System.Drawing.Point(257, 40)
        Me.btnTestMessage2.Name = "btnTestMessage2"
        Me.btnTestMessage2.Size = New System.Drawing.Size(142, 23)
        Me.btnTestMessage2.TabIndex = 15
        Me.btnTestMessage2.Text = "Send Test Message"
        Me.btnTestMessage2.Visible = False
        '
        'ckUseOutlook
        '
        Me.ckUseOutlook.Location = New System.Drawing.Point(18, 44)
        Me.ckUseOutlook.Name = "ckUseOutlook"
        Me.ckUseOutlook.Properties.Caption = "Use Outlook Email"
        Me.ckUseOutlook.Size = New System.Drawing.Size(154, 15)
        Me.ckUseOutlook.TabIndex = 14
        '
        'tabMoreSettings
        '
        Me.tabMoreSettings.Controls.Add(Me.btnTestMessage)
        Me.tabMoreSettings.Controls.Add(Me.GroupControl1)
        Me.tabMoreSettings.Name = "tabMoreSettings"
        Me.tabMoreSettings.Size = New System.Drawing.Size(387, 355)
        Me.tabMoreSettings.Text = "More Settings"
        '
        'btnTestMessage
        '
        Me.btnTestMessage.Location = New System.Drawing.Point(24, 295)
        Me.btnTestMessage.Name = "btnTestMessage"
        Me.btnTestMessage.Size = New System.Drawing.Size(141, 23)
        Me.btnTestMessage.TabIndex = 1
        Me.btnTestMessage.Text = "Send Test Message"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cboEncryption)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.txtSMTPPort)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.ckPOPUseSSL)
        Me.GroupControl1.Controls.Add(Me.txtPopPort)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Location = New System.Drawing.Point(14, 16)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(354, 176)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Advanced Settings (Server Port Numbers)"
        '
        'cboEncryption
        '
        Me.cboEncryption.EditValue = "None"
        Me.cboEncryption.Location = New System.Drawing.Point(272, 138)
        Me.cboEncryption.Name = "cboEncryption"
        Me.cboEncryption.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEncryption.Properties.Items.AddRange(New Object() {"None", "SSL", "TLS", "Auto"})
        Me.cboEncryption.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboEncryption.Size = New System.Drawing.Size(58, 20)
        Me.cboEncryption.TabIndex = 8
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(33, 141)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(231, 13)
        Me.LabelControl14.TabIndex = 7
        Me.LabelControl14.Text = "Use the following type of encrypted connection:"
        '
        'txtSMTPPort
        '
        Me.txtSMTPPort.Location = New System.Drawing.Point(173, 107)
        Me.txtSMTPPort.Name = "txtSMTPPort"
        Me.txtSMTPPort.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort.TabIndex = 6
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(17, 110)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(119, 13)
        Me.LabelControl13.TabIndex = 5
        Me.LabelControl13.Text = "&Outgoing server (SMTP):"
        '
        'ckPOPUseSSL
        '
        Me.ckPOPUseSSL.Enabled = False
        Me.ckPOPUseSSL.Location = New System.Drawing.Point(33, 76)
        Me.ckPOPUseSSL.Name = "ckPOPUseSSL"
        Me.ckPOPUseSSL.Properties.Caption = "This server requires an encrypted connection (SSL)"
        Me.ckPOPUseSSL.Size = New System.Drawing.Size(287, 15)
        Me.ckPOPUseSSL.TabIndex = 4
        '
        'txtPopPort
        '
        Me.txtPopPort.EditValue = "N/A"
        Me.txtPopPort.Enabled = False
        Me.txtPopPort.Location = New System.Drawing.Point(173, 50)
        Me.txtPopPort.Name = "txtPopPort"
        Me.txtPopPort.Size = New System.Drawing.Size(39, 20)
        Me.txtPopPort.TabIndex = 3
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(17, 53)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(118, 13)
        Me.LabelControl12.TabIndex = 2
        Me.LabelControl12.Text = "&Incoming server (POP3):"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(17, 33)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(118, 13)
        Me.LabelControl11.TabIndex = 1
        Me.LabelControl11.Text = "Server Port Numbers"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(272, 461)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 25)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        '
        'coServiceType
        '
        Me.coServiceType.EditValue = "Normal"
        Me.coServiceType.Location = New System.Drawing.Point(177, 326)
        Me.coServiceType.Name = "coServiceType"
        Me.coServiceType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.coServiceType.Properties.Items.AddRange(New Object() {"Normal", "Exchange Server - Advanced"})
        Me.coServiceType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.coServiceType.Size = New System.Drawing.Size(179, 20)
        Me.coServiceType.TabIndex = 19
        Me.coServiceType.Visible = False
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.coServiceType)
        Me.tabMain.Controls.Add(Me.LabelControl16)
        Me.tabMain.Controls.Add(Me.ckUseSPA)
        Me.tabMain.Controls.Add(Me.txtPassword)
        Me.tabMain.Controls.Add(Me.LabelControl10)
        Me.tabMain.Controls.Add(Me.txtUserName)
        Me.tabMain.Controls.Add(Me.LabelControl9)
        Me.tabMain.Controls.Add(Me.LabelControl8)
        Me.tabMain.Controls.Add(Me.txtOutgoingServer)
        Me.tabMain.Controls.Add(Me.LabelControl7)
        Me.tabMain.Controls.Add(Me.txtIncomingServer)
        Me.tabMain.Controls.Add(Me.LabelControl6)
        Me.tabMain.Controls.Add(Me.cboAccountType)
        Me.tabMain.Controls.Add(Me.LabelControl5)
        Me.tabMain.Controls.Add(Me.LabelControl4)
        Me.tabMain.Controls.Add(Me.txtEmailAddress)
        Me.tabMain.Controls.Add(Me.LabelControl3)
        Me.tabMain.Controls.Add(Me.txtYourName)
        Me.tabMain.Controls.Add(Me.LabelControl2)
        Me.tabMain.Controls.Add(Me.LabelControl1)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Size = New System.Drawing.Size(387, 355)
        Me.tabMain.Text = "Main"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(20, 329)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl16.TabIndex = 18
        Me.LabelControl16.Text = "Service Type:"
        Me.LabelControl16.Visible = False
        '
        'ckUseSPA
        '
        Me.ckUseSPA.Location = New System.Drawing.Point(20, 298)
        Me.ckUseSPA.Name = "ckUseSPA"
        Me.ckUseSPA.Properties.Caption = "Re&quire logon using Secure Password Authentication (SPA)"
        Me.ckUseSPA.Size = New System.Drawing.Size(336, 15)
        Me.ckUseSPA.TabIndex = 17
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(177, 267)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(179, 20)
        Me.txtPassword.TabIndex = 16
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(19, 270)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl10.TabIndex = 15
        Me.LabelControl10.Text = "&Password:"
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(177, 241)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(179, 20)
        Me.txtUserName.TabIndex = 14
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(19, 244)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl9.TabIndex = 13
        Me.LabelControl9.Text = "&User Name:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(105, 13)
        Me.LabelControl8.TabIndex = 12
        Me.LabelControl8.Text = "Logon Information"
        '
        'txtOutgoingServer
        '
        Me.txtOutgoingServer.Location = New System.Drawing.Point(177, 182)
        Me.txtOutgoingServer.Name = "txtOutgoingServer"
        Me.txtOutgoingServer.Size = New System.Drawing.Size(179, 20)
        Me.txtOutgoingServer.TabIndex = 11
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(19, 185)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl7.TabIndex = 10
        Me.LabelControl7.Text = "&Outgoing mail server (SMTP):"
        '
        'txtIncomingServer
        '
        Me.txtIncomingServer.EditValue = "currently not supported"
        Me.txtIncomingServer.Enabled = False
        Me.txtIncomingServer.Location = New System.Drawing.Point(177, 156)
        Me.txtIncomingServer.Name = "txtIncomingServer"
        Me.txtIncomingServer.Size = New System.Drawing.Size(179, 20)
        Me.txtIncomingServer.TabIndex = 9
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(19, 159)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl6.TabIndex = 8
        Me.LabelControl6.Text = "&Incoming mail server:"
        '
        'cboAccountType
        '
        Me.cboAccountType.EditValue = "POP3"
        Me.cboAccountType.Enabled = False
        Me.cboAccountType.Location = New System.Drawing.Point(177, 130)
        Me.cboAccountType.Name = "cboAccountType"
        Me.cboAccountType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAccountType.Size = New System.Drawing.Size(179, 20)
        Me.cboAccountType.TabIndex = 7
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(19, 133)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "&Account Type:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(19, 105)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Server Information"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.Location = New System.Drawing.Point(177, 74)
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.Size = New System.Drawing.Size(179, 20)
        Me.txtEmailAddress.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(19, 77)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "&Email Address:"
        '
        'txtYourName
        '
        Me.txtYourName.Location = New System.Drawing.Point(177, 48)
        Me.txtYourName.Name = "txtYourName"
        Me.txtYourName.Size = New System.Drawing.Size(179, 20)
        Me.txtYourName.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "&Your Name:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(19, 21)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(97, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "User Information"
        '
        'btnAccept
        '
        Me.btnAccept.Location = New System.Drawing.Point(44, 461)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(97, 25)
        Me.btnAccept.TabIndex = 12
        Me.btnAccept.Text = "Accept"
        '
        'tabControl
        '
        Me.tabControl.Location = New System.Drawing.Point(12, 72)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedTabPage = Me.tabMain
        Me.tabControl.Size = New System.Drawing.Size(393, 383)
        Me.tabControl.TabIndex = 10
        Me.tabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabMain, Me.tabMoreSettings})
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(240, 25)
        Me.LabelControl15.TabIndex = 11
        Me.LabelControl15.Text = "Email Account Settings"
        '
        'frmMailAccount
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(411, 497)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnTestMessage2)
        Me.Controls.Add(Me.ckUseOutlook)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.LabelControl15)
        Me.Name = "frmMailAccount"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Email Account Settings"
        CType(Me.ckUseOutlook.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMoreSettings.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cboEncryption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMTPPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPOPUseSSL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coServiceType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMain.ResumeLayout(False)
        Me.tabMain.PerformLayout()
        CType(Me.ckUseSPA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOutgoingServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomingServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAccountType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYourName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTestMessage2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ckUseOutlook As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tabMoreSettings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnTestMessage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboEncryption As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSMTPPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckPOPUseSSL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtPopPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents coServiceType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents tabMain As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckUseSPA As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUserName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOutgoingServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIncomingServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAccountType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmailAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtYourName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
End Class
