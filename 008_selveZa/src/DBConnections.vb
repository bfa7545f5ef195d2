' Keeps the fixed-length settings record DBPaths and a reversible character shift for its paths,
' plus OleDb helpers. SaveDBConnections copies the current DBPaths, puts the six paths into it
' (scrambled when asked) and writes it as record 1 of a random-access file. CreateConnection turns
' a file path into a Jet connection string. daltatoDataReader and PostMainChanges read through, or
' post a DataSet table's changes to, such a connection.
Imports System.Data.OleDb

''' <summary>
''' The settings-file record shared by clsModules and the connection dialogs, and the helpers that
''' read and write it. 004 MCBackup uses the same record and scrambling from here.
''' </summary>
Public Module DBConnections
    ''' <summary>
    ''' Each string field has a fixed width, so Len gives one record length and every write of
    ''' record 1 lands at the same file offset; a path longer than 300 characters is cut short.
    ''' </summary>
    Public Structure DatabasePathsFile
        <VBFixedString(300)> Dim MainDB As String
        <VBFixedString(300)> Dim WorkDB As String
        <VBFixedString(300)> Dim BuyDB As String
        <VBFixedString(300)> Dim UserDB As String
        <VBFixedString(300)> Dim IssueDB As String
        <VBFixedString(300)> Dim SafeDB As String
        <VBFixedString(300)> Dim Future2 As String
        <VBFixedString(30)> Dim UserUID As String
        Dim IsDemo As Boolean
        Dim RemoteWO As Boolean
        Dim Future3 As Boolean
        Dim Future4 As Boolean
    End Structure

    Friend DBPaths As DatabasePathsFile
    Friend SingleUser As Boolean = False

    Public Function sUnScramble(ByVal SWord As String) As String
        Dim l As Integer
        Dim TChar As String
        Dim TWord As String
        Dim TASNum As Integer
        sUnScramble = ""
        TWord = ""

        ' Shifts every character code down by two, undoing sScramble: "CD" gives "AB".
        For l = 1 To Len(SWord)
            TChar = Mid$(SWord, l, 1)
            TASNum = Asc(TChar) - 2
            TWord = TWord & Chr(TASNum)
        Next l
        sUnScramble = TWord
    End Function

    Public Function sScramble(ByVal SWord As String) As String
        Dim l As Integer
        Dim TChar As String
        Dim TWord As String
        Dim TASNum As Integer
        sScramble = ""
        TWord = ""

        For l = 1 To Len(SWord)
            TChar = Mid$(SWord, l, 1)
            TASNum = Asc(TChar) + 2
            TWord = TWord & Chr(TASNum)
        Next l

        sScramble = TWord

    End Function

    Public Function CreateConnection(ByVal FilePath As String) As String
        Dim TSTR As String = ""
        Dim ProviderStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
        TSTR = ProviderStr & FilePath

        CreateConnection = TSTR

    End Function

    ''' <summary>
    ''' Writes the six connections as record 1 of the settings file, scrambled when ScrambleIt is
    ''' True; the last user and demo flag of the current record are kept.
    ''' </summary>
    Public Function SaveDBConnections(ByVal MainDB As String, ByVal WorkDB As String, ByVal BuyDB As String, _
                                      ByVal UserDB As String, ByVal IssueDB As String, ByVal SafeDB As String, _
                                      ByVal ScrambleIt As Boolean, ByVal SettingsFile As String) As Boolean
        ' Starting from DBPaths carries UserUID, IsDemo, RemoteWO and the spare fields into the
        ' written record unchanged.
        Dim Rec As DatabasePathsFile = DBPaths
        Dim FileNumber As Integer
        SaveDBConnections = False
        If ScrambleIt Then
            ' Paths are trimmed before scrambling, and the fixed-length padding FilePut adds later
            ' is not shifted.
            MainDB = sScramble(Trim(MainDB)) : WorkDB = sScramble(Trim(WorkDB)) : BuyDB = sScramble(Trim(BuyDB))
            UserDB = sScramble(Trim(UserDB)) : IssueDB = sScramble(Trim(IssueDB)) : SafeDB = sScramble(Trim(SafeDB))
        End If
        Rec.MainDB = MainDB : Rec.WorkDB = WorkDB : Rec.BuyDB = BuyDB
        Rec.UserDB = UserDB : Rec.IssueDB = IssueDB : Rec.SafeDB = SafeDB
        FileNumber = FreeFile()
        Try
            ' The record length is the structure's length, so FilePut overwrites only record 1.
            FileOpen(FileNumber, Trim(SettingsFile), OpenMode.Random, , , Len(Rec))
            FilePut(FileNumber, Rec, 1)
            FileClose(FileNumber)
        Catch ex As Exception
            FileClose(FileNumber)
            MessageBox.Show(ErrorToString(), "Save Connections", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        SaveDBConnections = True
    End Function

    Friend Function daltatoDataReader(ByVal strSQL As String, ByVal strConnect As String) As OleDbDataReader
        Dim cn As New OleDbConnection(strConnect)
        cn.Open()
        Dim cmd As New OleDbCommand(strSQL, cn)
        ' CloseConnection ties the connection to the reader, so closing the reader releases it;
        ' open and query errors are not caught here.
        Return cmd.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    ''' <summary>
    ''' Posts the added, changed and deleted rows of table TableName in ds to that table of strConn.
    ''' </summary>
    Friend Function PostMainChanges(ByVal strConn As String, ByVal TableName As String, ByVal ds As DataSet) As Boolean
        PostMainChanges = False
        Try
            Dim da As New OleDbDataAdapter("SELECT * FROM " & Trim(TableName), strConn)
            Dim ocb As New OleDbCommandBuilder(da)
            ' The builder derives these commands from the SELECT's key columns; a table without a
            ' primary key makes them throw, which reaches the Catch and returns False.
            da.InsertCommand = ocb.GetInsertCommand()
            da.DeleteCommand = ocb.GetDeleteCommand()
            da.UpdateCommand = ocb.GetUpdateCommand()
            da.Update(ds, TableName)
            ' Accepts the pending changes of every table in ds, not only TableName, so edits in
            ' other tables are no longer marked for posting.
            ds.AcceptChanges()
            PostMainChanges = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Post Main Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
End Module
