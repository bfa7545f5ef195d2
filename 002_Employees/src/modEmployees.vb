Imports Employees.MCModules.modGeneralFunctions
Imports System.Data.OleDb
Imports DataDims.MCMainDataSetTableAdapters
Imports MCModules.modGeneralFunctions

''' <summary>
''' Module-wide state and helpers for the employees module. Startup reads the command line into a
''' 20-character rights string, and AssignModuleRights turns that string into the Rt_ flags. Form
''' helpers such as SetDataNavigator read those flags afterwards, so MainStartup has to run before
''' any of them.
''' </summary>
Module modEmployees
    Public ModuleID As Short = 8000
    Public DemoMode As Boolean = False
    Public AllowUpdate As Boolean = True
    ''' <summary>
    ''' All rights flags start True and AssignModuleRights only ever sets them to False, so a flag
    ''' that has no matching check stays granted.
    ''' </summary>
    Public Rt_Admin As Boolean = True
    Public Rt_Edit As Boolean = True
    Public Rt_New As Boolean = True
    Public Rt_Delete As Boolean = True
    Public Rt_Print As Boolean = True
    Public Rt_Reports As Boolean = True
    Public Rt_Grid As Boolean = True
    Public Rt_Setup As Boolean = True
    Public Rt_HRDocs As Boolean = True
    Public Rt_Docs As Boolean = True
    Public Rt_Pay As Boolean = True
    Public Rt_Profile As Boolean = True
    Public Rt_Benefits As Boolean = True
    Public Rt_Notes As Boolean = True

    ''' <summary>
    ''' Holds one character per right, where "0" denies it. It stays all zeros when the command line
    ''' has no user part, and then AssignModuleRights clears every flag it checks.
    ''' </summary>
    Public UserModRights As String = StrDup(20, "0")
    Public strUserGuid As String

    Public Sub MainStartup()
        Dim sFullCommand As String = ""
        Dim sMsg As String
        GetMCSet()

        If Command() <> vbNullString Then sFullCommand = Trim$(Command)
        If Command() = "WelriTia" Then

        End If

        ' Because the terms are joined with And, the whole test is true only when the command is
        ' blank, since a blank string also passes the other two comparisons. Any non-blank command
        ' carries on.
        If Trim(sFullCommand) = "" And Mid(sFullCommand, 1, 5) <> "05496" And sFullCommand <> "WelriTia" Then
            sMsg = "Illegal execution of application module. Module will now end." & vbCrLf & vbCrLf
            sMsg = sMsg & "Modules can only be launched from within the application itself."
            MessageBox.Show(sMsg, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

            ' The first six characters are a prefix and everything from position 7 on is the user
            ' part, so "05496 FullRights" yields "FullRights".
            If Len(sFullCommand) > 6 Then
                strUserGuid = Trim$(Mid(sFullCommand, 7, Len(sFullCommand)))
                If Trim(strUserGuid) <> "" Then
                    ' Either keyword grants all 20 rights without a lookup, and "DemoMode" also
                    ' sets DemoMode.
                    If strUserGuid = "DemoMode" Or strUserGuid = "FullRights" Then
                        UserModRights = StrDup(20, "1")
                        If strUserGuid = "DemoMode" Then DemoMode = True
                    Else
                        Try
                            ' Any other user part is passed to GetModuleRights as the user GUID to
                            ' get the rights string. A failure there shows the message and ends
                            ' the process.
                            With New selveZa.clsModules
                                UserModRights = .GetModuleRights(strUserGuid, selveZa.clsModules.ModuleNo.Employees, "")
                            End With

                        Catch ex As Exception
                            sMsg = "The module encountered an error and will now close." & vbCrLf & vbCrLf
                            sMsg = sMsg & ex.Message
                            MessageBox.Show(sMsg, "Module Startup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End
                        End Try
                    End If
                End If
            End If

        ' Runs on every path that did not end, including the all-zero default string.
        AssignModuleRights()

        ResetAuto(connMain, "Employees", "EmployID")

    End Sub

    Private Sub AssignModuleRights()
        Dim s As String = UserModRights
        'ASSIGN THE APPROPRIATE ACCESS RIGHTS FOR THIS USER
        If Mid(s, 1, 1) = "0" Then Rt_Admin = False
        If Not Rt_Admin Then
            ' Positions 4 to 16 map in order to Edit through Notes. For example, "0001..." keeps
            ' Edit because position 4 is "1".
            If Mid(s, 4, 1) = "0" Then Rt_Edit = False
            If Mid(s, 5, 1) = "0" Then Rt_New = False
            If Mid(s, 6, 1) = "0" Then Rt_Delete = False
            If Mid(s, 7, 1) = "0" Then Rt_Print = False
            If Mid(s, 8, 1) = "0" Then Rt_Reports = False
            If Mid(s, 9, 1) = "0" Then Rt_Grid = False
            If Mid(s, 10, 1) = "0" Then Rt_Setup = False
            If Mid(s, 11, 1) = "0" Then Rt_HRDocs = False
            If Mid(s, 12, 1) = "0" Then Rt_Docs = False
            If Mid(s, 13, 1) = "0" Then Rt_Pay = False
            If Mid(s, 14, 1) = "0" Then Rt_Profile = False
            If Mid(s, 15, 1) = "0" Then Rt_Benefits = False
            If Mid(s, 16, 1) = "0" Then Rt_Notes = False
        End If
        ' Runs after the mapping, so denying Edit overrides a "1" at positions 5, 6, 9, 10, 11 or
        ' 12. When admin is granted, Edit stays True and this block changes nothing.
        If Not Rt_Edit Then 'if you can't edit then you cant add or delete
            Rt_New = False
            Rt_Delete = False
            Rt_Grid = False
            Rt_Setup = False
            Rt_HRDocs = False
            Rt_Docs = False
        End If
    End Sub

    Public Sub SetDataNavigator(ByVal DataNav As DevExpress.XtraEditors.DataNavigator, _
                                Optional ByVal sReadOnly As Boolean = False)

        ' Read-only mode hides the append, cancel, save and remove buttons whatever the rights
        ' are. Otherwise each button follows its flag, so this must be called after MainStartup.
        If sReadOnly Then
            With DataNav.Buttons
                .Append.Visible = False
                .CancelEdit.Visible = False
                .EndEdit.Visible = False
                .Remove.Visible = False
            End With
        Else
            With DataNav.Buttons
                .Append.Visible = Rt_New
                .CancelEdit.Visible = Rt_Edit
                .EndEdit.Visible = Rt_Edit
                .Remove.Visible = Rt_Delete
            End With
        End If

    End Sub

    Public Sub NotAllowed()
        MessageBox.Show("Sorry but you have not been granted the rights to use this feature.", _
                        "Action Denied", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Function CreateSettings() As Boolean
        Dim rRow As DataRow
        Dim blnUpdate As Boolean = False
        Dim DS As New MCMainDataSet
        ' Builds a default settings row for module 8000, matching ModuleID. All 20 options are
        ' off, and the ten user fields and five options get placeholder captions.
        rRow = DS.Tables("ModSettings").NewRow
        With rRow
            .BeginEdit()
            .Item("SettingsID") = Guid.NewGuid
            .Item("ModuleNo") = 8000
            .Item("OptionsString") = "00000000000000000000"
            .Item("UserGroup") = "User Defined Fields"
            .Item("User1") = "User Field 1"
            .Item("User2") = "User Field 2"
            .Item("User3") = "User Field 3"
            .Item("User4") = "User Field 4"
            .Item("User5") = "User Field 5"
            .Item("User6") = "User Field 6"
            .Item("User7") = "User Field 7"
            .Item("User8") = "User Field 8"
            .Item("User9") = "User Field 9"
            .Item("User10") = "User Field 10"
            .Item("Option1") = "Payroll 1"
            .Item("Option2") = "Payroll 2"
            .Item("Option3") = "Payroll 3"
            .Item("Option4") = "Other"
            .Item("Option5") = "Other Insurance"
            .EndEdit()
        End With
        DS.Tables("ModSettings").Rows.Add(rRow)
        ' Returns whatever PostMainChanges reports for saving the new row.
        blnUpdate = PostMainChanges("ModSettings", DS)
        Return blnUpdate
    End Function

    Public Function EmployeeName(ByVal EmployUid As Integer) As String
        Dim sSQL As String = "SELECT * FROM Employees " & _
                "WHERE EmployID = " & EmployUid.ToString
        Dim sName As String = ""
        ' A negative ID returns an empty string without touching the database. The SQL is built
        ' from an Integer, so it can only hold a number.
        If EmployUid < 0 Then Return sName
        Dim connT As New OleDbConnection(connMain)
        ' If the connection fails to open, the error is shown and an empty string is returned.
        Try
            connT.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return sName
        End Try
        Dim cmdT As New OleDbCommand(sSQL, connT)
        Dim RdrT As OleDbDataReader = cmdT.ExecuteReader
        Try
            ' Only the first row is read. With no row or a null Name, the result stays empty, and
            ' so does a read error after its message.
            If RdrT.HasRows Then
                RdrT.Read()
                If Not IsDBNull(RdrT.Item("Name")) Then
                    sName = RdrT.Item("Name")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        RdrT.Close()
        connT.Close()
        Return sName
    End Function

    Public Function GetEmployeePicture(ByVal RecUID As Integer) As System.Drawing.Image
        Dim myImage As Drawing.Image = Nothing
        Dim sSQL As String = "SELECT EmployID, Picture FROM Employees " & _
                "WHERE EmployID = " & RecUID.ToString
        Dim cnnI As OleDbConnection
        Dim cmdI As OleDbCommand
        Dim daI As System.Data.OleDb.OleDbDataAdapter
        Dim dsI As System.Data.DataSet
        Dim items As Integer

        'CREATE THE CONNECTION
        cnnI = New OleDbConnection(MainConnect)
        cmdI = New OleDbCommand(sSQL, cnnI)
        daI = New System.Data.OleDb.OleDbDataAdapter(cmdI)
        dsI = New System.Data.DataSet()
        ' Fill opens and closes the connection itself when it is closed, so no explicit Open is
        ' needed here.
        daI.Fill(dsI, "Employees")
        items = dsI.Tables("Employees").Rows.Count
        ' Uses the last returned row, and returns Nothing when no row matches or Picture is null.
        If items > 0 AndAlso Not IsDBNull(dsI.Tables("Employees").Rows(items - 1).Item("Picture")) Then
            Dim picture As Byte() = DirectCast(dsI.Tables("Employees").Rows(items - 1).Item("Picture"), Byte())
            ' The stream is left undisposed here because Image.FromStream needs it to stay open
            ' for as long as the image is in use.
            Dim memoryStream As New System.IO.MemoryStream(picture)
            myImage = DirectCast(Drawing.Image.FromStream(memoryStream), Drawing.Image)

        End If
        cnnI.Close()
        Return myImage
    End Function

    Public Sub FillQuickCombo(ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, _
                               ByVal QuickType As Short, _
                               Optional ByVal IncludeBlank As Boolean = False)
        Dim sHdr As String = "SELECT * FROM QuickAssign WHERE ItemType = " & _
                            QuickType.ToString & " ORDER BY QItem"
        Dim sConn As String = MainConnect()
        Dim conn As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection(sConn)
        Try
            conn.Open()
        Catch ex As Exception
            ' Connection failures are passed to the caller rather than shown in a message.
            Throw ex
        End Try
        Dim cmd As OleDbCommand = New OleDbCommand(sHdr, conn)
        Dim rdr As OleDbDataReader = cmd.ExecuteReader
        ' Existing items are cleared first, so repeated calls replace the list. With IncludeBlank,
        ' an empty entry comes first, ahead of the values sorted by QItem.
        cbo.Properties.Items.Clear()
        If IncludeBlank Then cbo.Properties.Items.Add("")
        If rdr.HasRows Then
            Do While rdr.Read
                ' Null QItem values are skipped, and the others are added as the reader returns
                ' them.
                If Not IsDBNull(rdr("QItem")) Then
                    cbo.Properties.Items.Add(rdr("QItem"))
                End If
            Loop
        End If
        rdr.Close()
        conn.Close()
    End Sub

End Module
