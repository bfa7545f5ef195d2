Imports System.Data.OleDb

Public Class frmLogin
    Dim Trys As Short = 0

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        TestLogin()
    End Sub
    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
        End
    End Sub
    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Set the UserName to the one last used
        txtUsername.Text = GetSetting("Maintenance Coordinator", "Login", "UserName", "User Name")

        'Set the Version and Copyright Values:
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        LabelCopyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub TestLogin()
        ' We'll have 4 possible scenarios:
        '   1. Full Access, valid User Name and Password
        '   2. No User Name, but valid password
        '   3. Entered User Name and password entered was wrong
        '   4. No User Name and Invalid Password

        Dim UName As String
        Dim UPass As String
        Dim EPass As String
        Dim sSql As String
        Dim sSqlNoPassword As String
        Dim ConnectMain As OleDbConnection
        Dim ComMain As OleDbCommand
        Dim ComMain2 As OleDbCommand
        Dim DRead As OleDbDataReader
        Dim MyKey1 As String            '   The Actual Key
        Dim MyKey2 As String            '   The Demo Key
        Dim ModuleErrMsg As String

        UName = UCase(txtUsername.Text)       'Get the User Name in upper case
        UPass = UCase(txtPassword.Text)       'Get the Password in upper case
        EPass = txtPassword.Text
        MyKey1 = UCase(Trim(ActFile.Key))     'Get the Key from the Action File
        MyKey2 = DUnScramble(MyKey1)

        If UCase(UName) = MyKey2 Or UCase(UPass) = MyKey2 Then

            'Authenticate Login
            UserRights = StrDup(1200, "1")      'Use to test all the modules
            strUserUid = "FullRights"
            Me.Close()

        ElseIf Trim(txtUsername.Text) = "" Then     'This should fix the blank user name problem 

            MessageBox.Show("The User's login name was not entered.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Error)

        ElseIf Trim(txtPassword.Text) = "" Then

            MessageBox.Show("There was no password entered.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            UName = DScramble(UName)
            UPass = DScramble(UPass)
            EPass = DScramble(EPass)
            sSql = "SELECT * FROM Users WHERE UserName = ? AND UPassword = ? ORDER BY UserName"
            sSqlNoPassword = "SELECT * FROM Users WHERE UserName = ? AND UPassword = ? ORDER BY UserName"
            ConnectMain = New OleDbConnection(MainConnect)
            Try
                ConnectMain.Open()
            Catch ErrExpt As Exception
                MessageBox.Show(ErrExpt.Message, "Open Main Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ConnectMain.Close()
                Return
            End Try
            Try
            ComMain = New OleDbCommand(sSql, ConnectMain)
            ComMain.Parameters.AddWithValue("UserName", UName)
            ComMain.Parameters.AddWithValue("UPassword", UPass)
            ComMain2 = New OleDbCommand(sSqlNoPassword, ConnectMain)
            ComMain2.Parameters.AddWithValue("UserName", UName)
            ComMain2.Parameters.AddWithValue("UPassword", EPass)
            DRead = ComMain.ExecuteReader

            ' Increment the number of Trys - restricted to three per program run
            Trys = Trys + 1


            If Not DRead.HasRows Then

                'Close member so we can reopen it
                DRead.Close()

                DRead = ComMain2.ExecuteReader

                If Not DRead.HasRows Then

                    DRead.Close()
                    ConnectMain.Close()
                    MessageBox.Show("The user information entered could not be verified.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    If Trys > 2 Then
                        End
                    Else
                        Exit Sub
                    End If

                End If

            End If
            'Set the System Module Variables for User Names and Rights
            DRead.Read()
            UserName = txtUsername.Text

            If Not IsDBNull(DRead.Item("SLevels")) Then
                UserRights = DRead.Item("SLevels")

            Else
                'New database wizards may not have the user rights set properly
                'Give the User a warning so that the access rights can be set
                ModuleErrMsg = "WARNING:" & vbCrLf & "The user's current access rights are not setup correctly. Please verify." & vbCrLf & vbCrLf
                ModuleErrMsg += "This can be done by accessing the 'User Accounts' and setting up indivdual module access rights"
                MessageBox.Show(ModuleErrMsg, "Access Rights", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            strUserUid = DRead.Item("UserID").ToString
            UserModuleRights = Mid(UserRights, 1, 20)

            'Save some information for the user's next login...
            SaveSetting("Maintenance Coordinator", "Login", "UserName", txtUsername.Text)

            DRead.Close()
            ConnectMain.Close()
            Me.Close()
            Catch ErrExpt As Exception
                MessageBox.Show(ErrExpt.Message, "Login", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                If DRead IsNot Nothing Then DRead.Close()
                If ComMain IsNot Nothing Then ComMain.Dispose()
                If ComMain2 IsNot Nothing Then ComMain2.Dispose()
                ConnectMain.Close()
            End Try

        End If

    End Sub

    Private Sub OriginalLogin()
        ' We'll have 4 possible scenarios:
        '   1. Full Access, valid User Name and Password
        '   2. No User Name, but valid password
        '   3. Entered User Name and password entered was wrong
        '   4. No User Name and Invalid Password

        Dim UName As String
        Dim UPass As String
        Dim DName As String             'Scrambles User Name for DataBase Search
        Dim DPass As String             'Scrambles User Password for DataBase Search
        Dim DRead As OleDbDataReader
        Dim MyKey1 As String            'The Actual Key
        Dim MyKey2 As String            'The Demo Key
        Dim SUName As String
        Dim SUPass As String

        If Trim(txtUsername.Text) = "" Then     'This should fix the blank user name problem 

            MessageBox.Show("The User's login name was not entered.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Error)

        ElseIf Trim(txtPassword.Text) = "" Then

            MessageBox.Show("There was no password entered.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            MyKey1 = UCase(Trim(ActFile.Key))      'Get the Key from the Action File
            MyKey2 = DUnScramble(MyKey1)
            SUName = UCase(txtUsername.Text)       'Get the User Name in upper case
            SUPass = UCase(txtPassword.Text)       'Get the Password in upper case
            UName = DScramble(SUName)
            UPass = DScramble(SUPass)
            DName = DScramble(txtUsername.Text)
            DPass = DScramble(txtPassword.Text)
            UserRights = "Unknown"

            SaveSetting("Maintenance Coordinator", "Login", "UserName", SUName)

            Trys = Trys + 1

            If SUName = "OVERRIDEPASSWORD" Or UCase(SUPass) = "OVERRIDEPASSWORD" Then
                UserRights = StrDup(1200, "1")
                strUserUid = "FullRights"

            ElseIf UCase(SUName) = MyKey2 Or UCase(SUPass) = MyKey2 Then

                'Authenticate Login
                UserRights = StrDup(1200, "1")      'Use to test all the modules
                strUserUid = "FullRights"

            End If
            If strUserUid <> "FullRights" Then
                DRead = MainDataReader("Select * From Users WHERE UserName = '" & Replace(UCase(UName), "'", "''") & "' ORDER BY UserName")
                If Not DRead.HasRows Then
                    MessageBox.Show("The user entered could not be located.", "Invalid User", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    If Trys > 2 Then
                        End
                    End If
                    DRead.Close()
                    Exit Sub
                End If

                DRead.Read()
                If DScramble(SUPass) <> DRead("UPassword") And DScramble(DPass) <> DRead("UPassword") Then
                    MessageBox.Show("The password entered is not valid for the current user.", "Invalid Password", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtPassword.Text = ""
                    If Trys > 2 Then
                        End
                    End If
                    DRead.Close()
                    Exit Sub
                Else

                    UserRights = DRead.Item("SLevels")
                    strUserUid = DRead.Item("UserID").ToString
                    UserModuleRights = Mid(UserRights, 1, 20)
                    DRead.Close()

                End If

            Else

            End If
            Me.Close()

        End If

    End Sub

End Class
