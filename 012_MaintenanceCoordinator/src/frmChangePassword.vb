Imports System.Data.OleDb
''' <summary>
''' Lets a user change their password by checking a user name and old password against the Users
''' table and then writing the new password back. On load, the form fills its Users table and
''' filters its binding source. btnSelect_Click validates the text boxes and then calls
''' UpdatePassword. UpdatePassword runs a parameterised lookup, takes the matching UserID, points
''' the bsUsers filter at that row and saves the new value through taUsers. SaveNewPassword writes a
''' given password to one row through its own adapter and dataset.
''' </summary>
Public Class frmChangePassword

    Function UpdatePassword(Optional ByVal RowBack As Boolean = False) As Boolean
        Dim UserName As String
        Dim UPassword As String
        Dim SQL As String
        Dim CurrentRecNo As Integer
        Dim CurrentRow As DataRowView
        Dim MainReader As OleDbDataReader
        Dim MainConnection As OleDbConnection
        Dim MainCmd As OleDbCommand
        Dim errMessage As String
        Dim tmpResult As Boolean = False
        ' Both inputs are upper-cased and then passed through DScramble before the lookup, so they
        ' must match stored values made the same way. Typing "abc" or "ABC" gives the same search
        ' value.
        UserName = UCase(txtUserName.Text)
        UPassword = UCase(txtOldPassword.Text)
        UserName = DScramble(UserName)
        UPassword = DScramble(UPassword)
        SQL = "SELECT * FROM Users WHERE UserName = ? AND UPassword = ? ORDER BY UserName"
        MainConnection = New OleDbConnection(MainConnect)
        Try
            MainConnection.Open()
        Catch Excep As Exception
            MessageBox.Show(Excep.Message, "Open Main Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MainConnection.Close()
            ' Return Nothing from a Boolean function gives False, so the caller reports failure.
            Return Nothing
        End Try
        MainCmd = New OleDbCommand(SQL, MainConnection)
        MainCmd.Parameters.AddWithValue("?", UserName)
        MainCmd.Parameters.AddWithValue("?", UPassword)
        MainReader = MainCmd.ExecuteReader
        Try
            If MainReader.HasRows = False Then
                errMessage = "Either the user name or password is not correct, as the user account could not be located."
                MessageBox.Show(errMessage, "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                MainReader.Close()
                MainConnection.Close()
                ' Exit Function without an assignment returns the default False.
                Exit Function
            End If
        Catch Excep As Exception
            MessageBox.Show(Excep.Message, "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MainReader.Close()
            MainConnection.Close()
            Exit Function
        End Try
        ' Only the first matching row is read, and its UserID selects the row to edit.
        MainReader.Read()
        CurrentRecNo = MainReader("UserID")
        MainReader.Close()
        MainConnection.Close()

        ' With UserID 7 the filter becomes "UserID = 7", so bsUsers.Current is that user's row. If
        ' Count is 0, tmpResult stays False.
        bsUsers.Filter = "UserID = " & CurrentRecNo.ToString
        If bsUsers.Count > 0 Then
            CurrentRow = bsUsers.Current
            ' The new password goes through the same upper-case and DScramble steps as the lookup
            ' values, so a later login with it will match.
            UPassword = DScramble(UCase(txtNewPassword.Text))
            CurrentRow("UPassword") = UPassword
            bsUsers.EndEdit()
            ' The change is pending in MCMainDataSet until this Update sends it to the database.
            taUsers.Update(Me.MCMainDataSet.Users)
            tmpResult = True
        End If

        Return tmpResult
    End Function
    Function SaveNewPassword(ByVal RecNo As Integer, ByVal NewPassword As String) As Boolean
        Dim SQL As String
        Dim SecTableDa As OleDbDataAdapter
        Dim SecTableDr As DataRow
        Dim SecTableDs As MCMainDataSet
        Dim SecTableCb As OleDbCommandBuilder
        Dim tmpResult As Boolean = False

        ' The query selects the single row for RecNo, and Rows.Find then finds it by primary key.
        ' If no row is found, Find returns Nothing, BeginEdit throws, and the Catch shows the
        ' message and returns False.
        SQL = "SELECT * FROM Users WHERE UserID = " & RecNo.ToString
        SecTableDa = New OleDbDataAdapter(SQL, MainConnect)
        SecTableDs = New MCMainDataSet
        Try
            SecTableDa.Fill(SecTableDs, "Users")
            SecTableDr = SecTableDs.Tables("Users").Rows.Find(RecNo.ToString)
            SecTableDr.BeginEdit()
            ' NewPassword is stored exactly as passed, with no upper-casing or DScramble here.
            SecTableDr("UPassword") = NewPassword
            SecTableDr.EndEdit()
            ' The command builder attaches to SecTableDa so the adapter can generate the UPDATE
            ' statement needed when the dataset is saved.
            SecTableCb = New OleDbCommandBuilder(SecTableDa)
            tmpResult = ACCSave(SecTableDs, "Users", MainConnect)
        Catch Excep As Exception
            MessageBox.Show(Excep.Message, "Save New Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        Return tmpResult
    End Function

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        Dim ErrorMessage As String

        ' Each empty field stops with its own warning, checked in order: user name, old password,
        ' new password, then confirmation.
        If Trim(txtUserName.Text) = "" Then
            ErrorMessage = "The User Name field cannot be empty"
            MessageBox.Show(ErrorMessage, "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If Trim(txtOldPassword.Text) = "" Then
            ErrorMessage = "The Old Password field cannot be empty"
            MessageBox.Show(ErrorMessage, "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If Trim(txtNewPassword.Text) = "" Then
            ErrorMessage = "The New Password field cannot be empty"
            MessageBox.Show(ErrorMessage, "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If Trim(txtConfirmPassword.Text) = "" Then
            ErrorMessage = "The Confirm Password field cannot be empty"
            MessageBox.Show(ErrorMessage, "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The match check compares trimmed text, while UpdatePassword reads txtNewPassword.Text
        ' untrimmed.
        If Trim(txtConfirmPassword.Text) <> Trim(txtNewPassword.Text) Then
            ErrorMessage = "The new and confirmed password do not match."
            MessageBox.Show(ErrorMessage, "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If UpdatePassword() = True Then
            ErrorMessage = "Your password was successfully changed."
            MessageBox.Show(ErrorMessage, "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On success the form is hidden rather than closed.
            Me.Hide()
        Else
            ErrorMessage = "Your password could not be changed."
            MessageBox.Show(ErrorMessage, "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub frmChangePassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.taUsers.Fill(Me.MCMainDataSet.Users)
        ' The binding source is filtered from the start, and UpdatePassword later replaces the
        ' filter with the matched UserID.
        bsUsers.Filter = "UserID = -100"
    End Sub
End Class
