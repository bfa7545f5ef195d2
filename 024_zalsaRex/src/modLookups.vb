' Holds the module-wide connection strings and shared helpers for lookups and data access.
' GetMCSet fills the connection fields once from clsModules and copies the main one into
' My.Settings. FillQuickAssignCombo reads its connection from cConnString, so that field must be
' set before it is called. ACCSave writes a DataSet table back through a command builder,
' AutoReset reseeds an Access counter column from the column's current highest value, and
' CleanReference reduces text to a four-character uppercase key.
Imports selveZa
Imports System.Data.OleDb

Public Module modLookups

    Public connMain As String = ""
    Public connWork As String = ""
    Public connBuy As String = ""
    Public connUser As String = ""
    Public connIssues As String = ""
    Public connSafety As String = ""

    ''' <summary>
    ''' Stays True until GetMCSet loads a value from the settings object.
    ''' </summary>
    Public DemoMode As Boolean = True
    Public UserUID As String = ""

    Public cnMain As OleDbConnection
    Public cnWork As OleDbConnection

    Public cConnString As String

    Public Sub GetMCSet()

        ' Loading happens only while connMain is blank, so later calls reuse the cached values.
        If Trim(connMain) = "" Then
            Dim xsetting As New clsModules
            ' The fields are copied only when GetConnections returns 1; any other result leaves
            ' them blank.
            If xsetting.GetConnections("") = 1 Then
                connMain = Trim(xsetting.getMaindb)
                connWork = Trim(xsetting.getWOdb)
                connBuy = Trim(xsetting.getPOdb)
                connUser = Trim(xsetting.getUserdb)
                connIssues = Trim(xsetting.getIssues)
                connSafety = Trim(xsetting.getSafety)
                DemoMode = xsetting.getDemoMode
                UserUID = xsetting.getUserUID
            End If
            xsetting = Nothing

        End If

        'Set the connection
        My.Settings("MCMainConnectionString") = connMain

    End Sub

    ''' <summary>
    ''' Drops leading digits, removes inner spaces and returns the first four characters in
    ''' uppercase. For example, " 12AB C5" trims to "12AB C5" and then "2AB C5". At "A" it becomes
    ''' "AB C5", then "ABC5", and "ABC5" is returned.
    ''' </summary>
    Public Function CleanReference(ByVal StrToClean As String) As String

        '=== Clean out the non-characters/numeric from the start of string
        Dim i As Integer
        Dim NewStr As String

        NewStr = Trim(StrToClean)
        For i = 1 To Len(NewStr)
            If i > Len(NewStr) Then Exit For
            If (Not IsNumeric(Mid(NewStr, i, 1))) Then
                NewStr = Mid(NewStr, i, Len(NewStr))
                Exit For
            Else
                NewStr = Trim(NewStr)
                ' Characters below ASCII 65, which include all digits, are stripped from the front
                ' only while the string is longer than five characters.
                If Asc(Mid(NewStr, 1, 1)) < 65 And Len(NewStr) > 5 Then
                    NewStr = Mid(NewStr, 2, Len(NewStr))
                End If
            End If
        Next

        '=== Remove any blank space (spaces) from within the variable string
        Do
            i = InStr(1, NewStr, " ")
            If i > 1 Then
                NewStr = Mid(NewStr, 1, i - 1) & Mid(NewStr, i + 1, Len(NewStr))
                NewStr = Trim(NewStr)
            End If
        Loop Until i < 2 Or Len(NewStr) < 5

        '=== Return the value
        Return UCase(Mid(NewStr, 1, 4))

    End Function
    Public Sub FillQuickAssignCombo(ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, ByVal QuickAssignType As Short, Optional ByVal IncludeBlank As Boolean = False)

        ' The numeric ItemType picks which quick-assign list is loaded, and ORDER BY keeps the
        ' items in alphabetical order.
        Dim strSQL As String = "SELECT * FROM QuickAssign WHERE ItemType = " & QuickAssignType.ToString & " ORDER BY QItem"
        Dim strCon As String = cConnString
        Dim cn As OleDbConnection = New OleDbConnection(strCon)
        Dim cm As OleDbCommand
        Dim rst As OleDbDataReader

        Try
            cn.Open()
        Catch ex As Exception
            Throw ex
        End Try

        cm = New OleDbCommand(strSQL, cn)
        rst = cm.ExecuteReader
        cbo.Properties.Items.Clear()

        ' When requested, the blank entry is added first so that it sits above all real items.
        If IncludeBlank Then
            cbo.Properties.Items.Add("")
        End If

        If rst.HasRows Then
            Do While rst.Read
                ' Null QItem values are skipped, so the combo only ever holds real item text.
                If Not IsDBNull(rst("QItem")) Then
                    cbo.Properties.Items.Add(rst("QItem"))
                End If
            Loop
        End If

        rst.Close()
        cn.Close()

    End Sub
    Public Function ACCSave(ByVal ds As DataSet, ByVal tblName As String, Optional ByVal strConnect As String = "") As Boolean
        On Error GoTo ACCSaveError

        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim strConn As String
        Dim OleDbCommandBuilder1 As OleDbCommandBuilder
        Dim strSQL As String
        Dim strMsg As String
        Dim Action As Short

        ' The connection comes from the stored MC/Temp/Connect setting unless the caller passes a
        ' non-blank strConnect.
        strConn = GetSetting("MC", "Temp", "Connect", "")
        If Trim(strConnect) <> "" Then strConn = strConnect

        strSQL = "SELECT * FROM " & tblName
        OleDbDataAdapter1 = New OleDbDataAdapter(strSQL, strConn)
        ' The table is filled only when it is empty, so the command builder has a schema and rows
        ' to work with.
        If ds.Tables.Item(tblName).Rows.Count = 0 Then OleDbDataAdapter1.Fill(ds.Tables.Item(tblName))
        ACCSave = False

        ' The builder creates the update, insert and delete commands from the SELECT * query, so
        ' the table needs a primary key.
        OleDbCommandBuilder1 = New OleDbCommandBuilder(OleDbDataAdapter1)
        OleDbDataAdapter1.UpdateCommand = OleDbCommandBuilder1.GetUpdateCommand
        OleDbDataAdapter1.InsertCommand = OleDbCommandBuilder1.GetInsertCommand
        OleDbDataAdapter1.DeleteCommand = OleDbCommandBuilder1.GetDeleteCommand

        OleDbDataAdapter1.Update(ds, tblName)
        ' AcceptChanges runs only after Update succeeds, so pending edits are kept if the save
        ' fails.
        ds.AcceptChanges()

        ACCSave = True
        Exit Function

ACCSaveError:
        ACCSave = False
        strMsg = Err.Description & vbCrLf & vbCrLf & tblName & vbCrLf & vbCrLf
        MessageBox.Show(strMsg, "Save Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Action = CShort(MessageBox.Show(strMsg, "ACCSave Data", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error))
        If Action = DialogResult.Ignore Then Exit Function
        If Action = DialogResult.Abort Then Exit Function
        ' On Retry, Resume runs the failing statement again.
        Resume

    End Function

    Public Sub AutoReset(ByVal strConn As String, ByVal tblName As String, ByVal fldName As String)
        ' Any error is ignored, and execution continues with the next statement.
        On Error Resume Next

        Dim strSQL As String
        Dim cn As OleDbConnection
        Dim cm As OleDbCommand
        Dim rst As OleDbDataReader
        Dim lastCount As Integer

        strSQL = "SELECT " & fldName & " FROM " & tblName & " ORDER BY " & fldName & " DESC"

        cn = New OleDbConnection(strConn)
        cn.Open()
        cm = New OleDbCommand(strSQL, cn)
        rst = cm.ExecuteReader()

        ' An empty table leaves lastCount at 1, so the counter is reseeded to 2.
        lastCount = 1
        If rst.HasRows Then
            rst.Read()
            lastCount = CInt(rst.Item(fldName))
        End If

        rst.Close()
        lastCount = lastCount + 1

        ' COUNTER(n) in Access DDL makes n the next value the AutoNumber column will issue.
        Dim strSQLx As String = "ALTER TABLE " & tblName & " ALTER COLUMN " & fldName & " COUNTER(" & CStr(lastCount) & ");"

        Using cn

            Using command As New OleDbCommand

                command.Connection = cn
                command.CommandText = strSQLx
                command.ExecuteNonQuery()
                Console.WriteLine("Column Reseeded")

            End Using

            cn.Close()

        End Using

    End Sub


End Module
