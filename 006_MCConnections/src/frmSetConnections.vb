Imports selveZa.DBConnections
Imports selveZa.basMessages
Imports JRO
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports selveZa.DBData

Public Class frmSetConnections

    Private Sub btnEditConnections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditConnections.Click
        Dim mclsMod As selveZa.clsModules
        Dim DefPath As String
        Dim Ret As Short

        ' The wait cursor covers the modal connections dialog and is reset after it closes.
        Me.Cursor = Cursors.WaitCursor
        mclsMod = New selveZa.clsModules
        DefPath = mclsMod.DefaultSettingsFilePath("")

        'Avoid error if the Connections form is left open for some reason
        Ret = mclsMod.ShowConnections(IsSingleUser(""), DefPath)
        If Ret = 1 Then
        End If

        mclsMod = Nothing

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' End stops the whole process right away, not just this form.
        Me.Dispose()
        End
    End Sub

    Private Sub btnRepair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepair.Click
        Dim DestDB As String
        Dim Rslt As Boolean
        Dim SrceDB As String
        Dim Fname As String
        Dim msg As String

        msg = "This operation will attempt to compact a Microsoft Access database and reduce it's overall size."
        msg = msg & " At the same time it will try to repair a database that was left in a currupt state by an incomplete write operation."
        msg = msg & vbNewLine & vbNewLine & "Before proceeding the following is recommended:" & vbNewLine & vbNewLine
        msg = msg & "1) A backup copy of the database has been made." & vbNewLine
        msg = msg & "2) There is NO ONE accessing the database at this time." & vbNewLine & vbNewLine & vbNewLine
        msg = msg & "Do you want to proceed with with the operation?"
        ' No, Cancel or closing the box all abort; only Yes continues.
        If MessageBox.Show(msg, "Compact and Repair", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        'Get The SOURCE Database (The one to be assessed and repaired)
        SrceDB = BrowseDB("C:\Maintenance Coordinator ACC\")
        ' An empty result means the dialog was cancelled.
        If SrceDB = "" Then Exit Sub

        'Can this thing be opened EXLUSIVELY?
        If FileInUse(SrceDB) = True Then
            msg = "WARNING: Cannot perform the operation on the selected database as it being accessed." & vbNewLine & vbNewLine
            msg = msg & "Ensure everyone is out of the application or database and try the operation again."
            MessageBox.Show(msg, "Compact and Repair", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Exit Sub
        End If

        'Create the Filename for the Destination Database
        Fname = GetFileNameOnly(SrceDB)
        ' The repaired copy is built in the same folder as the source. For example,
        ' C:\Data\Site.mdb gives C:\Data\RepairDB.mdb.
        DestDB = Replace(SrceDB, Fname, "RepairDB.mdb")

        'Attempt to Compress and Repair
        'Sets up the temporary repair copy of database
        Rslt = RepairDB(SrceDB, DestDB)
        ' The original is overwritten only after a successful compact. On failure the source is
        ' left as it was.
        If Rslt = True Then
            'Copy The Original
            FileCopy(DestDB, SrceDB)
            'Get rid of the extra location
            Kill(DestDB)

            MessageBox.Show("Compact and Repair operation completed without error.", "Compact and Repair", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when CompactDatabase finishes; any error shows its description and returns
    ''' False, so the caller never overwrites the source.
    ''' </summary>
    Private Function RepairDB(ByVal SrceDB As String, ByVal DestDB As String) As Boolean
        Err.Clear()
        On Error GoTo Cont

        Dim strAppDBConn As String
        Dim strTargetDBConn As String
        Dim jrocpr As JetEngine

        'Establish a couple of variables
        RepairDB = False

        'Notice that here the connection strings are assigned to the MS JET provider
        strAppDBConn = CreateConnection(SrceDB)
        strTargetDBConn = CreateConnection(DestDB)

        'The JET engine is the COM object JRO.JetEngine, created from its class
        'GUID DE88C160-FF2C-11D1-BB6F-00C04FAE22DA
        jrocpr = New JetEngine

        ' Writes a compacted copy to DestDB and leaves SrceDB unchanged. The two strings come from
        ' CreateConnection, so both use the Jet 4.0 provider.
        jrocpr.CompactDatabase(strAppDBConn, strTargetDBConn)

        RepairDB = True
        Exit Function

Cont:
        If Err.Number <> 0 Then
            MessageBox.Show(Err.Description, "Compact and Repair Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
    End Function
    ''' <summary>
    ''' Example: C:\Data\Site.mdb gives "Provider=Microsoft.Jet.OLEDB.4.0;Data
    ''' Source=C:\Data\Site.mdb". The path is appended as is.
    ''' </summary>
    Public Function CreateConnection(ByVal FilePath As String) As String
        'If Connection is ACCESS, Create a ADO connection String
        Dim strConnection As String = ""
        Dim strProvider As String

        strProvider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="

        strConnection = strProvider & FilePath
        Return strConnection
    End Function
    Private Function BrowseDB(Optional ByVal CurrentPath As String = "C:\Maintenance Coordinator ACC\") As String
        BrowseDB = ""

        With OpenFileDialog1
            ' With these checks set, a non-empty result always names an existing file.
            .CheckFileExists = True
            .CheckPathExists = True
            .Filter = "Microsoft Access Databases (*.mdb)|*.mdb"
            .FilterIndex = 1
            If Trim(CurrentPath) <> "" Then
                .InitialDirectory = CurrentPath
                .FileName = CurrentPath
            Else
                .FileName = "*.mdb"
            End If
            .Multiselect = False
            .ShowReadOnly = False
        End With

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            BrowseDB = OpenFileDialog1.FileName
        End If


    End Function
    ''' <summary>
    ''' Scans from the end for the last backslash. For example, C:\Data\Site.mdb gives Site.mdb. A
    ''' path with no backslash gives "".
    ''' </summary>
    Private Function GetFileNameOnly(ByVal FilePath As String) As String
        Dim i As Integer
        GetFileNameOnly = ""
        For i = Len(FilePath) To 1 Step -1
            If Mid(FilePath, i, 1) = IO.Path.DirectorySeparatorChar Then
                'returned value EXCLUDES the backslash
                GetFileNameOnly = Mid(FilePath, i + 1, Len(FilePath))
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Opening for Append and closing without writing leaves the file unchanged. The open fails
    ''' while another process holds a lock, and every open error is reported as in use.
    ''' </summary>
    Private Function FileInUse(ByVal Path As String) As Boolean
        Dim FileNum As Integer
        On Error GoTo FileExists
        FileInUse = False
        FileNum = FreeFile()
        FileOpen(FileNum, Path, OpenMode.Append, OpenAccess.Default)
        FileClose(FileNum)
        Exit Function
FileExists:
        FileClose(FileNum)
        FileInUse = True
    End Function
    Private Sub FixIndexes(ByVal strConn As String, ByVal strTable As String, ByVal strIndex As String)
        Dim objCommand As OleDbCommand
        Dim objConnection As OleDbConnection
        Dim objDataReader As OleDbDataReader
        Dim str As String
        Dim strFieldName As String
        Dim li As Integer
        Dim StrTbl As String
        Dim lPrevReading As Long
        Dim lReading As Long
        Dim lDuplicates As Long
        Dim i As Integer
        Dim strSql As String
        Dim msg As String

        ' A blank index leaves nothing to order by or compare, so nothing is done.
        If Trim(strIndex) = "" Then Exit Sub

PickUp:

        'The requested index will be used in an ORDER BY comamnd
        'and therefore there should NOT be any remaining * (indicates Descending)
        strFieldName = Trim(strIndex)
        strFieldName = Replace(strFieldName, "*", "")

        StrTbl = Trim(strTable)
        str = "Select * FROM " & StrTbl & " ORDER BY " & strFieldName

        objConnection = New OleDbConnection(strConn)

        Try
            objConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        objCommand = New OleDbCommand(str, objConnection)

        'The resultset desired are the rows of the requested table
        Try
            objDataReader = objCommand.ExecuteReader()
        Catch
            objConnection.Close()
            Throw
        End Try

        'Check to see if there are records
        If objDataReader.HasRows = False Then
            MessageBox.Show("The table is currectly empty. Action aborted", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            objDataReader.Close()
            objConnection.Close()
            Exit Sub
        End If

        'Establish where we are in the file
        objDataReader.Read()

        'Go through the file and get the number of records there
        i = 0
        ' The Read above already consumed the first row, so i ends one below the row count. With
        ' 10 rows, i is 9 and Maximum is 12, so li (up to 10) stays within range.
        Do While objDataReader.Read = True
            i = i + 1
        Loop

        'Initialize a few variables
        PBar.Value = 0
        PBar.Maximum = i + 3

        MessageBox.Show("Number of Records Found:  " & i.ToString.ToString, "Count")
        ' This reader must be closed before ExecuteReader runs again, because the connection is
        ' busy while a reader is open.
        objDataReader.Close()

        'Now we are going to loop through the table again to fix the index problems
        li = 0
        lReading = -1
        lPrevReading = -5   'anything but -1
        lDuplicates = 0

        objDataReader = objCommand.ExecuteReader()

        ' Rows arrive sorted by the index field, so equal values are adjacent and comparing with
        ' the previous row is enough. A group of n equal rows counts n-1 duplicates.
        Do While objDataReader.Read = True
            'if we are here then there is data to process - unless user quits
            li = li + 1
            PBar.Value = li

            'Get the reading of the specified field
            lReading = objDataReader(strFieldName)

            If lReading = lPrevReading Then
                'There is an issue
                lDuplicates = lDuplicates + 1
                'There is a current record that can be safely duplicated, give it another index, and then delete
                'the original of the duplicate
                strSql = "SELECT * FROM " & StrTbl & " WHERE " & strFieldName & " = " & lReading.ToString & " ORDER BY " & strFieldName
                'Delete this original duplicate Record once its copy was saved (updated autofield value filled when new record was created added above)
                If NewCopy(strConn, StrTbl, strSql, strFieldName) Then oleDeleteOneRecord(strConn, StrTbl, strFieldName, lReading)
            End If

            'Set for the next loop
            lPrevReading = lReading
        Loop

        'Next Check
        PBar.Value = PBar.Maximum

        If lDuplicates > 0 Then
            'Give the user the option to repeat if necessary
            msg = lDuplicates.ToString & " duplicate(s) found. It is recommended that the process be repeated until there are "
            msg = msg & "NO duplicates found." & vbNewLine & vbNewLine & "REPEAT THE PROCESS?"
            If MessageBox.Show(msg, "Duplicates Found", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                objDataReader.Close()
                objConnection.Close()
                ' Both are closed first because PickUp opens a new connection and reader. The
                ' rescan starts from the top, since rows were copied and deleted during this pass.
                GoTo PickUp
            End If
        Else
            MessageBox.Show("There were NO DUPLICATES FOUND!", "No Duplicates", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

LastCheck:
        objDataReader.Close()
        objConnection.Close()

        'Last thing to do, If the Index Field is not in the table (for some reason) then add it
        adSetAutoField(strConn, StrTbl, strFieldName)

    End Sub
    Private Sub mnuFixWorkOrdersIndexProblems_Click(sender As Object, e As EventArgs) Handles mnuFixWorkOrdersIndexProblems.Click
        Dim msg As String
        Dim clsMod As selveZa.clsModules
        Dim WOdb As String

        'The idea here is to open the scroll through the records looking for any duplicate WONumber
        'The reason here is because prior to Version 6.5.1 it was possible for there to be duplicates
        'when using the DCC reports. Any such duplcates will be turned into individual records.
        'In the current version of MCSetup interface duplication of records with just a * being the
        'only visible difference is not possible.
        msg = "This feature will attempt the following: " & vbNewLine & vbNewLine
        msg = msg & "1. Reset the auto counter seed within the table." & vbNewLine
        msg = msg & "2. Remove and reassign any duplicate Primary Index values (Not Allowed)." & vbNewLine
        msg = msg & "3. Add a primary key to the table if it's missing for some reason." & vbNewLine & vbNewLine
        msg = msg & "DO YOU WANT TO PROCEED WITH THE OPERATION?"
        If MessageBox.Show(msg, "Fix Index", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) _
                <> Windows.Forms.DialogResult.Yes Then Exit Sub

        'The primary index field is UniqueID the provient hidden field in the table
        clsMod = New selveZa.clsModules
        clsMod.GetConnections("")
        WOdb = clsMod.getWOdb
        ' The bar is shown only while FixIndexes runs. FixIndexes sets its maximum and value.
        PBar.Visible = True
        ' WorkOrders is checked on its UniqueID field, using the work-order connection string read
        ' just above.
        FixIndexes(WOdb, "WorkOrders", "UniqueID")
        PBar.Visible = False

        clsMod = Nothing
    End Sub

End Class
