Imports System.Data.OleDb

Module modImports
    Public IsPM As Boolean = False

    ''' <summary>
    ''' Checks the start switch as the other modules do: the main program starts this one with
    ''' "05496|" and the user id; an empty command line ends it.
    ''' </summary>
    Public Sub MainStartup()
        Dim strMsg As String

        If Trim(Command()) = "" Then
            strMsg = "Illegal execution of application module. Module will now end." & vbCrLf & vbCrLf
            strMsg = strMsg & "Modules can only be launched from within the application itself."
            MessageBox.Show(strMsg, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If
    End Sub

    ''' <summary>The connection string of an Access database file.</summary>
    Public Function AccessConnection(ByVal strFileName As String) As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";Persist Security Info=False"
    End Function

    ''' <summary>The table names of a database.</summary>
    Public Function TableNames(ByVal strConnection As String) As List(Of String)
        Dim Names As New List(Of String)
        Using cn As New OleDbConnection(strConnection)
            cn.Open()
            Dim dt As DataTable = cn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
            For Each r As DataRow In dt.Rows
                Names.Add(r("TABLE_NAME").ToString())
            Next
        End Using
        Return Names
    End Function

    ''' <summary>Fills a combo with the table names of a database.</summary>
    Public Sub GetTables(ByVal strConnection As String, ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit)
        Dim Names As List(Of String) = TableNames(strConnection)
        cbo.EditValue = Nothing
        cbo.Properties.Items.Clear()
        For Each t As String In Names
            cbo.Properties.Items.Add(t)
        Next
    End Sub

    ''' <summary>
    ''' Asks for an Access database, lists its tables in cbo and puts its file name in box. Returns
    ''' its connection, or "" when none was chosen or it can't be read (the error is shown).
    ''' </summary>
    Public Function PickDatabase(ByVal dlg As OpenFileDialog, ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, ByVal box As Control, ByVal strTitle As String) As String
        dlg.FileName = ""
        If dlg.ShowDialog() <> DialogResult.OK Then Return ""
        Try
            GetTables(AccessConnection(dlg.FileName), cbo)
        Catch ex As Exception
            MessageBox.Show(ex.Message, strTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ""
        End Try
        box.Text = dlg.FileName
        Return AccessConnection(dlg.FileName)
    End Function

    ''' <summary>Fills a combo with the column names of a table.</summary>
    Public Sub GetFields(ByVal strTableName As String, ByVal strConnection As String, ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, ByVal ClearItems As Boolean)
        If ClearItems Then cbo.Properties.Items.Clear()
        For Each Col As DataColumn In LoadTable(strConnection, strTableName, True).Columns
            cbo.Properties.Items.Add(Col.ColumnName)
        Next
    End Sub

    ''' <summary>Reads the rows of a table (only its columns when SchemaOnly).</summary>
    Public Function LoadTable(ByVal strConnection As String, ByVal strTableName As String, Optional ByVal SchemaOnly As Boolean = False) As DataTable
        Dim dt As New DataTable(strTableName)
        Using da As New OleDbDataAdapter("SELECT * FROM [" & strTableName & "]", strConnection)
            If SchemaOnly Then
                da.FillSchema(dt, SchemaType.Source)
            Else
                da.Fill(dt)
            End If
        End Using
        Return dt
    End Function

    ''' <summary>Reads the first worksheet of an Excel workbook; its first row holds the column names.</summary>
    Public Function LoadWorkbook(ByVal strFileName As String) As DataTable
        Dim dt As New DataTable()
        Using wb As New ClosedXML.Excel.XLWorkbook(strFileName)
            Dim ws = wb.Worksheets.First()
            Dim used = ws.RangeUsed()
            If used Is Nothing Then Return dt
            For Each c In used.FirstRow().Cells()
                dt.Columns.Add(c.GetString().Trim())
            Next
            For Each xr In used.RowsUsed().Skip(1)
                Dim r As DataRow = dt.NewRow()
                For i As Integer = 0 To dt.Columns.Count - 1
                    Dim c = xr.Cell(i + 1)
                    If Not c.IsEmpty() Then r(i) = c.GetFormattedString()
                Next
                dt.Rows.Add(r)
            Next
        End Using
        Return dt
    End Function

    ''' <summary>Writes the rows to an Excel workbook.</summary>
    Public Sub SaveWorkbook(ByVal dt As DataTable, ByVal strFileName As String)
        Using wb As New ClosedXML.Excel.XLWorkbook()
            wb.Worksheets.Add(dt.Copy(), If(dt.TableName = "", "Sheet1", dt.TableName))
            wb.SaveAs(strFileName)
        End Using
    End Sub

    ''' <summary>
    ''' Adds the rows to a table of a database; the columns whose names the table has are copied,
    ''' the others are left out. Returns the number of rows added.
    ''' </summary>
    Public Function ImportRows(ByVal dtSource As DataTable, ByVal strConnection As String, ByVal strTableName As String) As Integer
        Dim dtDest As DataTable = LoadTable(strConnection, strTableName, True)
        Dim Cols As New List(Of String)
        For Each Col As DataColumn In dtSource.Columns
            If dtDest.Columns.Contains(Col.ColumnName) AndAlso Not dtDest.Columns(Col.ColumnName).AutoIncrement Then Cols.Add(Col.ColumnName)
        Next
        If Cols.Count = 0 Then Return 0

        Dim strSQL As String = "INSERT INTO [" & strTableName & "] ([" & String.Join("], [", Cols) & "]) VALUES (" & String.Join(", ", Cols.Select(Function(c) "?")) & ")"
        Dim Added As Integer = 0
        Using cn As New OleDbConnection(strConnection)
            cn.Open()
            For Each r As DataRow In dtSource.Rows
                Using cmd As New OleDbCommand(strSQL, cn)
                    For Each c As String In Cols
                        Dim v As Object = r(c)
                        If Not IsDBNull(v) AndAlso dtDest.Columns(c).DataType IsNot GetType(String) Then v = Convert.ChangeType(v, dtDest.Columns(c).DataType)
                        cmd.Parameters.AddWithValue("@" & c, v)
                    Next
                    Added += cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Return Added
    End Function

End Module
