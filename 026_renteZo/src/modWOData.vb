''' <summary>
''' Connections and readers that printWO and modWOSupport open. The connection strings are the ones
''' the caller handed to PrintWorkOrder or rptWODetails (kept in My.Settings); the reader stays open
''' with its connection until the caller closes it.
''' </summary>
Module modWOData

    Public Function MainConnect() As String
        Return My.Settings.MCMainConnectionString
    End Function

    Public Function WOConnect() As String
        Return My.Settings.MCWorkConnectionString
    End Function

    ''' <summary>Opens a reader on the main database (Employees, Inventory, MainSettings).</summary>
    Public Function MainDataReader(ByVal strSql As String) As OleDb.OleDbDataReader
        Dim cnMain As New OleDb.OleDbConnection(MainConnect())
        cnMain.Open()
        Dim cmd As New OleDb.OleDbCommand(strSql, cnMain)
        Return cmd.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    ''' <summary>Opens a reader on the work order database (WOSettings, Instructions, WOAssets...).</summary>
    Public Function WODataReader(ByVal strSql As String) As OleDb.OleDbDataReader
        Dim cnWork As New OleDb.OleDbConnection(WOConnect())
        cnWork.Open()
        Dim cmd As New OleDb.OleDbCommand(strSql, cnWork)
        Return cmd.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    ''' <summary>
    ''' Opens a report reader on the work order database. A failure is shown, with the SQL, unless
    ''' HideFeedback is set, and then passed on to the caller.
    ''' </summary>
    Public Function rptOpenReportReader(ByVal rptSql As String, Optional ByVal HideFeedback As Boolean = False) As OleDb.OleDbDataReader
        Try
            Return WODataReader(rptSql)
        Catch ex As Exception
            If Not HideFeedback Then MessageBox.Show(ex.Message & vbCrLf & vbCrLf & rptSql, "Open Report Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Throw
        End Try
    End Function

    ''' <summary>Opens a report reader on the main database (Equipment, Properties).</summary>
    Public Function rptOpenMainReader(ByVal rptSql As String) As OleDb.OleDbDataReader
        Return MainDataReader(rptSql)
    End Function

End Module
