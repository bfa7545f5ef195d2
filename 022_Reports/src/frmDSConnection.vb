' Lets the user choose a database connection, either one of the preset connections in
' cboConnections or a custom Jet OLEDB string built from a picked .mdb file, and then lists that
' database's tables. Switching to the second tab resolves the connection into DB_ConnectionString
' and fills lstObjects, so Finish depends on that tab having been visited. Finish and Cancel hide
' the form rather than close it, which leaves DB_ConnectionString and DialogResult readable by the
' caller.
Imports DevExpress.XtraTab

Public Class frmDSConnection
    ''' <summary>
    ''' Stays empty until the second tab is opened, so Finish rejects it if that tab was never
    ''' visited.
    ''' </summary>
    Public DB_ConnectionString As String = ""

    Private Sub frmDSConnection_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        GetMCSet()
    End Sub

    Private Sub AssignConnection()
        If ckUseCustom.Checked = True Then
            DB_ConnectionString = Trim(txtConnection.Text)
        Else
            ' An index of -1 (nothing selected) or anything above 3 falls to Case Else, so for
            ' example -1 gives connSafety and 3 gives connIssues.
            Select Case cboConnections.SelectedIndex
                Case 0
                    DB_ConnectionString = connMain
                Case 1
                    DB_ConnectionString = connWork
                Case 2
                    DB_ConnectionString = connBuy
                Case 3
                    DB_ConnectionString = connIssues
                Case Else
                    DB_ConnectionString = connSafety
            End Select
        End If
    End Sub

    Private Sub btnSetConnection_Click(sender As System.Object, e As System.EventArgs) Handles btnSetConnection.Click
        With OpenFileDialog1
            .CheckFileExists = True
            .CheckPathExists = True
            .Filter = "Microsoft Access Databases (*.mdb)|*.mdb"
            .FilterIndex = 1
            ' Pre-fills the file name box with the wildcard so only .mdb files show at first.
            .FileName = "*.mdb"
            .Multiselect = False
            .ShowReadOnly = False
            .Filter = "Microsoft Access Databases (*.mdb)|*.mdb"
            .FilterIndex = 1

        End With

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtConnection.Text = CreateConnection(OpenFileDialog1.FileName)
        End If
    End Sub

    'This routine takes a filename and returns an OLEDB connection string 
    'that matches the filename 
    Public Function CreateConnection(ByVal FilePath As String) As String
        Dim ConnectionString As String = ""
        ' For example, a FilePath of reports.mdb gives "Provider=Microsoft.Jet.OLEDB.4.0;Data
        ' Source=reports.mdb".
        ConnectionString = "Provider=" _
                         & "Microsoft.Jet.OLEDB.4.0" _
                         & ";Data Source=" _
                         & FilePath
        Return ConnectionString
    End Function

    Private Sub OpenConnect_ShowTables(ByVal strConn As String)
        ' The list is cleared first so tables from a previously chosen database do not stay
        ' listed.
        lstObjects.Items.Clear()
        Using olecon As New OleDb.OleDbConnection(strConn)
            Try
                olecon.Open()
            Catch ex As Exception
                ' The list stays empty, so Finish shows the validation message.
                Exit Sub
            End Try
            ' The four restriction values are catalog, schema, table name and table type, and
            ' "TABLE" keeps only user tables, leaving out views and system tables.
            Dim TableInfo As DataTable = olecon.GetOleDbSchemaTable( _
                                Data.OleDb.OleDbSchemaGuid.Tables, New Object() _
                                {Nothing, Nothing, Nothing, "TABLE"})
            Dim i As Integer
            'Parse out the Tablename For listbox
            For i = 0 To TableInfo.Rows.Count - 1
                lstObjects.Items.Add(TableInfo.Rows(i)("TABLE_NAME").ToString())
            Next i
        End Using
    End Sub

    Private Sub TabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl1.SelectedPageChanged
        ' Index 1 is the second page, the one that shows the table list.
        If TabControl1.SelectedTabPageIndex = 1 Then
            AssignConnection()
            OpenConnect_ShowTables(DB_ConnectionString)
        End If
    End Sub


    Private Sub btnFinish_Click(sender As System.Object, e As System.EventArgs) Handles btnFinish.Click
        Dim i As Integer
        Dim blHasAtLeastOne As Boolean = False
        For i = 0 To lstObjects.Items.Count - 1
            If lstObjects.Items(i).CheckState = CheckState.Checked Then
                blHasAtLeastOne = True
                Exit For
            End If
        Next

        ' The connection is checked before the table selection, so a missing connection is
        ' reported even when no table is checked.
        If Trim(DB_ConnectionString) = "" Then
            MessageBox.Show("The connection to the database must be provided.", "Invalid Connection", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        ElseIf blHasAtLeastOne = False Then
            MessageBox.Show("At least one object or table must be selected", "Create Source", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Writes the resolved connection back into the text box, so it shows the preset string
        ' when a preset was used.
        txtConnection.Text = DB_ConnectionString
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub ckUseCustom_CheckedChanged(sender As Object, e As System.EventArgs) Handles ckUseCustom.CheckedChanged
        ' The custom group is usable only while the checkbox is ticked, matching the branch
        ' AssignConnection takes.
        grpCustom.Enabled = ckUseCustom.Checked
    End Sub

    Private Sub btnCance_Click(sender As System.Object, e As System.EventArgs) Handles btnCance.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
