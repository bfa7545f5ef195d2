' Brings the application's OLE DB databases up to the current schema by adding, renaming, retyping
' or dropping columns. ApplyUpdate runs the checks in a fixed sequence. It probes each table
' through a SELECT * reader with ColumnExists or GetFieldType, then calls the field helpers
' adCreateField, adoxRenameField, adRemoveField and adoxSetAutoField. GetFieldType leaves a column
' size in the shared sSize field, so ApplyUpdate must read sSize right after that call. TestField
' then probes one new column and, if it is still unreadable, warns the user and lists connected
' users through ADOUserList.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Public Class clsUpdate
    ''' <summary>
    ''' Written by GetFieldType and read by ApplyUpdate straight after it; it holds the ColumnSize
    ''' of the last schema row GetFieldType examined, which is the matched column when one is found.
    ''' </summary>
    Private sSize As Integer = 0 'Size of column

    ''' <summary>
    ''' These keep the connection strings exactly as passed in, stored before any exclusive-mode
    ''' rewrite below.
    ''' </summary>
    Public xMainDB As String
    Public xWorkDB As String
    Public xBuyDB As String
    Public xIssueDB As String
    ''' <summary>
    ''' Most changes are guarded by a schema probe, so running this at every start skips work
    ''' already done. On Error Resume Next makes any failing step silently skip to the next one, so
    ''' a partial update is possible.
    ''' </summary>
    Public Sub ApplyUpdate(MainDB As String, WorkDB As String, BuyDB As String,
                           Optional UseExclusive As Boolean = False, Optional IssueDB As String = "")
        On Error Resume Next
        Dim xStr As String
        xMainDB = MainDB
        xWorkDB = WorkDB
        xBuyDB = BuyDB
        ' Only the local parameters are rewritten, so the public x fields keep the shared-mode
        ' strings. A blank IssueDB means there is no issue database, and every IssueDB step is
        ' skipped.
        If UseExclusive = True Then
            MainDB = BuildExclusiveConn(MainDB)
            WorkDB = BuildExclusiveConn(WorkDB)
            BuyDB = BuildExclusiveConn(BuyDB)
            If Trim(IssueDB) <> "" Then IssueDB = BuildExclusiveConn(IssueDB)
        End If

        Dim LastUpdate As Integer = 2

        LastUpdate = Val(GetSetting("mcUpdate ACC", "Updates", "Last", "0"))

        ' A missing column is taken to mean its whole block has never run, so one probe guards
        ' several fields, as with the four User fields created alongside OldID.
        If ColumnExists(WorkDB, "WorkOrders", "MeterAddCurrent") = False Then
            adCreateField(WorkDB, "WorkOrders", "MeterAddCurrent", colType.adBoolean, 30) ' MeterAddCurrent
        End If

        If ColumnExists(MainDB, "TripLog", "Purpose") = False Then
            adCreateField(MainDB, "TripLog", "Purpose", colType.adText, 30)
            adCreateField(MainDB, "TripLog", "Project", colType.adText, 30)
        End If

        If ColumnExists(MainDB, "Employees", "Department") = False Then
            adCreateField(MainDB, "Employees", "Department", colType.adText, 30)
        End If

        If ColumnExists(BuyDB, "Purchase", "OldID") = False Then
            adCreateField(BuyDB, "Purchase", "OldID", colType.adBigInt, 10)
            adCreateField(BuyDB, "Purchase", "User5", colType.adText, 30)
            adCreateField(BuyDB, "Purchase", "User6", colType.adText, 30)
            adCreateField(BuyDB, "Purchase", "User7", colType.adText, 30)
            adCreateField(BuyDB, "Purchase", "User8", colType.adText, 30)
        End If
        If Trim(IssueDB) <> "" AndAlso ColumnExists(IssueDB, "Issues", "AssetRef") = False Then
            If Trim(IssueDB) <> "" Then adCreateField(IssueDB, "Issues", "AssetRef", colType.adText, 30)
        End If
        ' No existence check here; if adCreateField raises because InvoiceNo already exists, On
        ' Error Resume Next ignores it.
        adCreateField(BuyDB, "POItems", "InvoiceNo", colType.adText, 40)

        Call adoxRenameField(WorkDB, "TimeTracker", "Date", "recDate")

        ' UPassword works as the marker for this block: the rename below creates it, so after one
        ' successful pass the block is skipped.
        If Not ColumnExists(MainDB, "Users", "UPassword") Then
            adCreateField(WorkDB, "TimeTracker", "SavedTime", colType.adBigInt, 10)
            adCreateField(MainDB, "MailAccts", "SSLType", colType.adText, 10)
            adCreateField(MainDB, "MailAccts", "SPAUser", colType.adText, 50)
            adCreateField(MainDB, "MailAccts", "SPAPass", colType.adText, 50)
            adoxSetAutoField(MainDB, "MainSettings", "SettingsID")
            adoxSetAutoField(MainDB, "Equipment", "EquipCnt")
            adoxRenameField(MainDB, "Employees", "Memo", "recMemo")
            ' Created after the rename so recMemo also appears when Employees had no Memo column
            ' to rename.
            adCreateField(MainDB, "Employees", "recMemo", colType.adMemo, 10)
            adCreateField(MainDB, "Inventory", "Picture", colType.adLongVarBinary, 10)

            'Rename Contacts fields if necessary.
            adoxRenameField(MainDB, "Contacts", "Memo", "recMemo")
            adoxRenameField(MainDB, "Contacts", "First", "FirstName")
            adoxRenameField(MainDB, "Contacts", "Last", "LastName")

            adoxRenameField(MainDB, "Users", "Password", "UPassword")
            adoxRenameField(MainDB, "Users", "Level", "ULevel")

            adoxRenameField(MainDB, "ToolInspect", "Date", "recDate")
        End If

        ' Any type other than a string, including the empty result for a missing column or
        ' unreadable table, causes all three columns to be dropped and recreated as 30-character
        ' text. For example, a numeric CostCenter returning System.Int32 is replaced, and the
        ' stored values in these columns are lost.
        xStr = GetFieldType(BuyDB, "Purchase", "CostCenter")
        If xStr <> "System.String" Then
            adRemoveField(BuyDB, "Purchase", "CostCenter")
            adCreateField(BuyDB, "Purchase", "CostCenter", colType.adText, 30)
            adRemoveField(BuyDB, "Purchase", "UsedOn")
            adCreateField(BuyDB, "Purchase", "UsedOn", colType.adText, 30)
            adRemoveField(BuyDB, "Purchase", "Project")
            adCreateField(BuyDB, "Purchase", "Project", colType.adText, 30)
        End If

        xStr = GetFieldType(MainDB, "Users", "SLevels")
        If xStr = "OleDbType.LongVarChar" Then
            'Field already memo
        ElseIf xStr = "" OrElse sSize < 50 Then
            adRemoveField(MainDB, "Users", "SLevels")
            adCreateField(MainDB, "Users", "SLevels", colType.adMemo, 10)
        End If

        ' SSLType was added in the guarded block above, so reading it confirms whether the updates
        ' reached MainDB.
        TestField(MainDB, "MailAccts", "SSLType")

    End Sub
    ''' <summary>
    ''' Returns the DataType name, such as System.String, of the named column, or an empty string if
    ''' the column is not found or the connection fails. Schema rows are read in order, and sSize is
    ''' updated on every row until the match.
    ''' </summary>
    Private Function GetFieldType(strConn As String, tblName As String, FldName As String) As String
        Dim xStr As String = ""
        Dim bConnection As New OleDbConnection(strConn)
        Dim MyComm As New OleDbCommand()
        Dim bDataRecords As OleDbDataReader
        Dim fCount As Integer
        Dim dataTable As DataTable
        Dim BColName As String
        Dim myType As String
        sSize = 0

        Dim SqlString As String = _
                    "SELECT * FROM " & tblName

        Try
            bConnection.Open()
        Catch bErr As Exception
            Return xStr
        End Try
        BColName = ""
        myType = ""

        MyComm.Connection = bConnection
        MyComm.CommandText = SqlString
        Try
        ' KeyInfo makes the schema table include BaseColumnName, which the match below relies on.
        bDataRecords = MyComm.ExecuteReader(CommandBehavior.KeyInfo)

        dataTable = bDataRecords.GetSchemaTable()
        fCount = bDataRecords.FieldCount
        Dim x As Integer = 0
        For Each dataRow As DataRow In dataTable.Rows
            BColName = dataRow("BaseColumnName").ToString()
            myType = dataRow("DataType").ToString()
            sSize = dataRow("ColumnSize")
            If BColName = FldName Then
                xStr = myType
                Exit For
            End If

        Next
        bDataRecords.Close()
        Finally
            bConnection.Close()
        End Try
        Return xStr
    End Function

    ''' <summary>
    ''' Opens the table and reads the first row's value for FldName only to see whether it throws.
    ''' An empty table proves nothing, and the method returns quietly.
    ''' </summary>
    Private Sub TestField(strConn As String, tblName As String, FldName As String)
        Dim xStr As String = "SELECT * FROM " & Trim(tblName)

        Dim bConnection As New OleDbConnection(strConn)

        Try
            bConnection.Open()
        Catch bErr As Exception
            MessageBox.Show(bErr.Message, "Open Data Reader", MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim MyComm As New OleDbCommand(xStr, bConnection)
        Dim Datar As OleDbDataReader = Nothing
        Try
            Datar = MyComm.ExecuteReader
        Catch bErr As Exception
            bConnection.Close()
            Throw
        End Try

        If Datar.HasRows Then
            Try
                xStr = ""
                If Not IsDBNull(Datar(FldName)) Then
                End If
            Catch bErr As Exception
                ' A missing column raises an error whose message contains the field name; other
                ' errors are swallowed here without a message.
                If InStr(bErr.Message, FldName, CompareMethod.Binary) > 0 Then
                    ' Command() returns the program's command-line arguments, so technical details
                    ' show only when the program is started with QATester.
                    If Command() = "QATester" Then MessageBox.Show(bErr.Message & ", " &
                                                                   bErr.GetType.ToString, "Test Field",
                                                                   MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Dim xMessage As String = "WARNING: The application was unable to update the database with new required fields."
                    xMessage &= " This can happen when others are accessing the database. Get "
                    xMessage &= "everyone out of the databases or program and try starting the program again."
                    xMessage &= vbCrLf & vbCrLf & "CONNECTED USERS:" & vbCrLf & Trim(ADOUserList(strConn))
                    xMessage &= vbCrLf & vbCrLf & "The only one that should be in the list is you and/or this computer."
                    MessageBox.Show(xMessage, "Failed Update", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    xMessage = "Would you like to try the updates again with an exlusive connection?" & vbCrLf & vbCrLf
                    xMessage &= "WARNING: This type of connection should disconnect all other connections and users."
                End If
                bConnection.Close()
            End Try


        End If
        bConnection.Close()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Returns the first three fields of each row from the provider-specific schema rowset
    ''' identified by the GUID. Each value is followed by a line break, and the trailing break is
    ''' trimmed after each row. Errors are shown in a message box and give an empty string.
    ''' </summary>
    Public Function ADOUserList(strConn As String) As String
        Dim cnDev As New OleDb.OleDbConnection(strConn)
        Dim rs As ADODB.Recordset
        Dim cn As ADODB.Connection
        cn = New ADODB.Connection
        Dim xUsers As String = ""
        ADOUserList = ""
        With cn
            cn.ConnectionString = strConn
            .Open()

            Try
                rs = .OpenSchema(ADODB.SchemaEnum.adSchemaProviderSpecific, Reflection.Missing.Value,
                                 "{947bb102-5d43-11d1-bdbf-00c04fb92675}")

                Do Until rs.EOF
                    xUsers &= rs.Fields(0).Value.ToString & vbCrLf
                    xUsers &= rs.Fields(1).Value.ToString & vbCrLf
                    xUsers &= rs.Fields(2).Value.ToString & vbCrLf
                    xUsers = Trim(xUsers)
                    rs.MoveNext()
                Loop
                ADOUserList = xUsers
                rs.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Get Users", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                .Close()
            End Try
        End With

    End Function

    ''' <summary>
    ''' The presence of Special.PrintList marks the whole group of purchasing columns as already
    ''' applied. The function returns True whenever it completes, whether or not columns were
    ''' created.
    ''' </summary>
    Public Function ApplyBuyUpdates(BuyConn As String) As Boolean
        ApplyBuyUpdates = True
        If ColumnExists(BuyConn, "Special", "PrintList") Then
            Exit Function
        Else
            ApplyBuyUpdates = False
            adCreateField(BuyConn, "Special", "PrintList", colType.adBoolean, 1)
            adCreateField(BuyConn, "POSetup", "Conditions", colType.adMemo, 1)
            adCreateField(BuyConn, "POSetup", "POPntConditions", colType.adBoolean, 1)
            adCreateField(BuyConn, "POSetup", "ReqPntConditions", colType.adBoolean, 1)
            adCreateField(BuyConn, "Purchase", "POPntNotes", colType.adBoolean, 1)
            adCreateField(BuyConn, "Purchase", "ReqPntNotes", colType.adBoolean, 1)
            adCreateField(BuyConn, "Purchase", "PrintConditions", colType.adBoolean, 1)


        End If
        ApplyBuyUpdates = True
    End Function
    ''' <summary>The same Jet connection string opened in exclusive mode.</summary>
    Private Function BuildExclusiveConn(strConn As String) As String
        ' One trailing semicolon or more is removed before the mode is appended, so "Data
        ' Source=a.mdb;" becomes "Data Source=a.mdb;Mode=Share Exclusive".
        Return strConn.TrimEnd(";"c) & ";Mode=Share Exclusive"
    End Function
    '
    Public Function ColumnExists(ByVal strConn As String, ByVal TableName As String, ByVal ColumnName As String) As Boolean
        ' On any error, such as an unknown table or failed open, control jumps to L0, which shows
        ' the message and returns the default False.
        On Error GoTo L0
        Dim tmpExists As Boolean = False
        Dim cnSource As New OleDb.OleDbConnection(strConn)
        Dim cnString As String
        cnString = ""
        cnSource.ConnectionString = strConn
        cnSource.Open()
        Dim cmFields As New OleDb.OleDbCommand
        Dim rdFields As OleDbDataReader
        Dim dtFields As DataTable
        ' The query is run only to get the reader's schema; no rows are read.
        Dim strSql As String = "SELECT * FROM " & TableName
        cmFields.Connection = cnSource
        cmFields.CommandText = strSql
        cmFields.CommandText = strSql
        rdFields = cmFields.ExecuteReader(CommandBehavior.KeyInfo)
        dtFields = rdFields.GetSchemaTable

        For Each aRow In dtFields.Rows
            ' The match is a case-sensitive string comparison against BaseColumnName, which is
            ' filled in because of KeyInfo.
            If ColumnName = aRow("BaseColumnName").ToString() Then
                tmpExists = True
                Exit For
            End If
        Next
        rdFields.Close()
        cnSource.Close()
        ' This return keeps a successful call from falling into the error handler below.
        Return tmpExists
L0:
        MessageBox.Show(Err.Description, "Column Exists")
        If cnSource IsNot Nothing Then cnSource.Close()
    End Function
    '


End Class
