''' <summary>
''' Builds a SELECT statement over an OLE DB source through a tabbed wizard, and can also read such
''' a statement back into its controls. A connection string from the selveZa.clsModules picker fills
''' the two table combos. Choosing tables fills the join combos and the available-field list with
''' Table.Column names, and moving fields to listSelected unlocks the criteria and sort pages.
''' BuildSQL assembles the statement from listSelected, the table and join combos, up to four
''' criteria rows and up to three sort rows, and btnAccept leaves it in Tag with DialogResult OK.
''' LoadSql runs the reverse path: it splits an existing statement on its FROM, INNER JOIN, WHERE,
''' AND, ORDER BY and comma keywords and writes the pieces into the same controls.
''' </summary>
Public Class frmRptWizard

    ''' <summary>
    ''' The text box is filled and the tables loaded only when SelectConnections returns 1 and
    ''' getCNString is not empty, so cancelling the picker leaves the current connection and table
    ''' lists untouched.
    ''' </summary>
    Private Sub btnDBBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDBBrowse.Click
        Dim cnMod As selveZa.clsModules
        Dim strMessage As String = ""
        cnMod = New selveZa.clsModules

        If cnMod.SelectConnections("") = 1 Then
            If Not cnMod.getCNString = "" Then
                txtConnection.Text = cnMod.getCNString

                OpenConnect_ShowTables(txtConnection.Text)

            End If

        End If
        cnMod = Nothing

    End Sub

    ''' <summary>
    ''' Lists the data source's tables in both table combos, clearing them first so tables from a
    ''' new connection are not mixed with old ones. Enabling the tables page and btnNext at the end
    ''' is what turns back on the Next button that the Load handler switched off.
    ''' </summary>
    Private Sub OpenConnect_ShowTables(ByVal strConn As String)
        cboTables1.Properties.Items.Clear()
        cboTables2.Properties.Items.Clear()

        Dim dt As DataTable = Nothing

        Using cn As New Data.OleDb.OleDbConnection(strConn)
            cn.Open()
            ' The fourth schema restriction is TABLE_TYPE, so "TABLE" keeps views and system
            ' tables out of both lists.
            dt = cn.GetOleDbSchemaTable(System.Data.OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})

            For k = 0 To dt.Rows.Count - 1
                cboTables1.Properties.Items.Add(dt.Rows(k)("TABLE_NAME").ToString)
                cboTables2.Properties.Items.Add(dt.Rows(k)("TABLE_NAME").ToString)

            Next

        End Using

        tabTables.PageEnabled = True
        btnNext.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills a combo with the column names of tblName. It runs SELECT * with KeyInfo and reads
    ''' BaseColumnName from the reader's schema table, so no data rows are read. An empty table name
    ''' or connection only beeps, and a failed Open shows the error and returns with the combo
    ''' untouched. With LongNames each item becomes Table.Column, e.g. table Orders and column
    ''' CustID give "Orders.CustID", which is the form BuildSQL writes into the query.
    ''' </summary>
    Private Sub GetFields(ByVal tblName As String, ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, Optional ClearItems As Boolean = True, Optional LongNames As Boolean = False)
        If Trim(tblName) = "" Or Trim(txtConnection.Text) = "" Then
            Beep()
            Exit Sub
        End If

        Dim cn As OleDb.OleDbConnection, cmd As OleDb.OleDbCommand, rs As System.Data.OleDb.OleDbDataReader
        Dim cs As String = txtConnection.Text
        cn = New OleDb.OleDbConnection(cs)
        cmd = New OleDb.OleDbCommand
        Dim sqlSource As String = "SELECT * FROM " & tblName
        Try
            cn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Fields", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        cmd.Connection = cn
        cmd.CommandText = sqlSource
        ' KeyInfo makes the provider return base column details, so BaseColumnName is filled in
        ' the schema table.
        rs = cmd.ExecuteReader(CommandBehavior.KeyInfo)

        Dim dt As DataTable = rs.GetSchemaTable()
        Dim iCount = rs.FieldCount
        ' VB array bounds are inclusive, so this holds FieldCount + 1 slots; after the loop d
        ' equals FieldCount and the last slot is still Nothing.
        Dim myArray(iCount) As String
        Dim theField As DataRow
        Dim d As Integer = 0
        For Each theField In dt.Rows
            myArray(d) = theField.Item("BaseColumnName").ToString()
            d = d + 1
        Next

        rs.Close()
        cn.Close()

        If ClearItems Then cbo.Properties.Items.Clear()

        ' The loop runs through index d, the unused slot; Trim of Nothing yields an empty string,
        ' so that slot and any blank name are skipped.
        For k = 0 To d
            If Not Trim(myArray(k)) = "" Then
                If LongNames Then
                    cbo.Properties.Items.Add(Trim(tblName) & "." & myArray(k))
                Else
                    cbo.Properties.Items.Add(myArray(k))
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' Same column lookup as GetFields, but it fills a ListBoxControl; SelectColumns uses it to
    ''' build listAvailable from one or two tables.
    ''' </summary>
    Private Sub GetFieldsList(ByVal tblName As String, ByVal lst As DevExpress.XtraEditors.ListBoxControl, Optional ClearItems As Boolean = True, Optional LongNames As Boolean = False)
        ' Purpose : Get a list of Fields and fill ListBox
        If Trim(tblName) = "" Or Trim(txtConnection.Text) = "" Then
            Beep()
            Exit Sub
        End If

        Dim cn As OleDb.OleDbConnection, cmd As OleDb.OleDbCommand, rs As System.Data.OleDb.OleDbDataReader
        Dim cs As String = txtConnection.Text
        cn = New OleDb.OleDbConnection(cs)
        cmd = New OleDb.OleDbCommand
        Dim sqlSource As String = "SELECT * FROM " & tblName
        Try
            cn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "WO New Copy (Open)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        cmd.Connection = cn
        cmd.CommandText = sqlSource
        rs = cmd.ExecuteReader(CommandBehavior.KeyInfo)

        Dim dt As DataTable = rs.GetSchemaTable()
        Dim iCount = rs.FieldCount
        Dim myArray(iCount) As String
        Dim theField As DataRow
        Dim d As Integer = 0
        For Each theField In dt.Rows
            myArray(d) = theField.Item("BaseColumnName").ToString()
            d = d + 1
        Next

        rs.Close()
        cn.Close()

        ' SelectColumns passes False for the second table so its Table.Column names are appended
        ' below those of the first.
        If ClearItems Then lst.Items.Clear()

        For k = 0 To d
            If Not Trim(myArray(k)) = "" Then
                If LongNames Then
                    lst.Items.Add(Trim(tblName) & "." & myArray(k))
                Else
                    lst.Items.Add(myArray(k))
                End If
            End If
        Next
    End Sub

#Region "Tables"
    ''' <summary>
    ''' Choosing the main table fills cboJoin1 with its qualified columns and opens the
    ''' field-selection page, the first point where fields can be picked.
    ''' </summary>
    Private Sub cboTables1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTables1.SelectedIndexChanged
        GetFields(cboTables1.Text, cboJoin1, True, True)

        tabSelectFields.PageEnabled = True

    End Sub

    ''' <summary>
    ''' The second table only feeds cboJoin2 here; its columns reach listAvailable through
    ''' SelectColumns when the join box is checked.
    ''' </summary>
    Private Sub cboTables2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTables2.SelectedIndexChanged
        GetFields(cboTables2.Text, cboJoin2, True, True)

    End Sub

    ''' <summary>
    ''' Unchecking only disables groupJoin and keeps its selections; BuildSQL checks ckJoinTables
    ''' itself before writing an INNER JOIN.
    ''' </summary>
    Private Sub ckJoinTables_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckJoinTables.CheckedChanged
        If ckJoinTables.Checked Then
            groupJoin.Enabled = True
        Else
            groupJoin.Enabled = False
        End If

    End Sub
#End Region

#Region "Navigation"
    ''' <summary>
    ''' Steps back one page, or two when the page just before is hidden (PageVisible False); pages
    ''' switched off with PageEnabled are not skipped. From index 3 with index 2 hidden, the wizard
    ''' lands on index 1.
    ''' </summary>
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        Dim pageIndex As Int16 = CInt(TabControl.SelectedTabPageIndex())

        If (TabControl.SelectedTabPageIndex > 0) Then
            If Not DirectCast(TabControl.TabPages(pageIndex - 1), DevExpress.XtraTab.XtraTabPage).PageVisible Then
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 2
            Else
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 1
            End If
        End If

        setNextPreviousStates()

    End Sub

    ''' <summary>
    ''' Mirror of Previous: from index 1 with index 2 hidden, Next lands on index 3, and the bound
    ''' test keeps it from moving past the last page.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim pageIndex As Int16 = CInt(TabControl.SelectedTabPageIndex())

        If (TabControl.SelectedTabPageIndex < (TabControl.TabPages.Count - 1)) Then
            If Not DirectCast(TabControl.TabPages(pageIndex + 1), DevExpress.XtraTab.XtraTabPage).PageVisible Then
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 2
            Else
                TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 1
            End If
        End If

        setNextPreviousStates()

    End Sub

    ''' <summary>
    ''' Both buttons depend only on the page index: Previous is available from index 1 on, and Next
    ''' on every page but the last.
    ''' </summary>
    Private Sub setNextPreviousStates()
        If (TabControl.SelectedTabPageIndex < 1) Then
            btnPrevious.Enabled = False
        Else
            btnPrevious.Enabled = True
        End If

        If (TabControl.SelectedTabPageIndex < (TabControl.TabPages.Count - 1)) Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Page entry drives the data refresh: every visit to the field page rebuilds listAvailable
    ''' from the current tables, and the criteria page loads the selected fields into its combos.
    ''' </summary>
    Private Sub TabControl_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged

        setNextPreviousStates()

        If TabControl.SelectedTabPage Is tabSelectFields Then
            SelectColumns()

        ElseIf TabControl.SelectedTabPage Is tabCriteria Then
            FillCriteria()

        End If
    End Sub

#End Region

#Region "Select Columns"

    ''' <summary>
    ''' listAvailable is cleared and refilled from cboTables1. The second table's columns are then
    ''' appended when joining is checked and a second table is named. listSelected is left alone, so
    ''' earlier choices survive a change of table.
    ''' </summary>
    Private Sub SelectColumns()
        GetFieldsList(cboTables1.Text, listAvailable, True, True)

        If ckJoinTables.Checked And Not Trim(cboTables2.Text) = "" Then GetFieldsList(cboTables2.Text, listAvailable, False, True)

    End Sub
    ''' <summary>
    ''' Copies listSelected into the four criteria field combos and the three sort combos, but only
    ''' while cboFields1 is still empty. Repeated visits therefore add no duplicates, and the combos
    ''' keep the selection from their first fill. Reading each item moves listSelected's selection,
    ''' leaving the last item selected.
    ''' </summary>
    Private Sub FillCriteria()
        Dim aString = ""
        Dim ik As Integer = 0
        If listSelected.ItemCount > 0 Then
            If cboFields1.Properties.Items.Count() < 1 Then
                For ik = 0 To listSelected.ItemCount - 1
                    listSelected.SelectedIndex = ik
                    aString = CStr(listSelected.SelectedItem)
                    cboFields1.Properties.Items.Add(aString)
                    cboFields2.Properties.Items.Add(aString)
                    cboFields3.Properties.Items.Add(aString)
                    cboFields4.Properties.Items.Add(aString)
                    cboSort1.Properties.Items.Add(aString)
                    cboSort2.Properties.Items.Add(aString)
                    cboSort3.Properties.Items.Add(aString)

                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the highlighted available field into listSelected unless it is already there; the
    ''' duplicate check selects each listSelected item in turn and compares its text. A successful
    ''' add enables the criteria and sorts pages, which stay reachable until the list is emptied
    ''' again.
    ''' </summary>
    Private Sub SelectSingleField()
        Dim i As Integer

        Dim aString = CStr(listAvailable.SelectedValue)

        If (listAvailable.SelectedIndex > -1) Then

            If listSelected.ItemCount > 0 Then
                For i = 0 To listSelected.ItemCount - 1
                    listSelected.SelectedIndex = i
                    If listSelected.SelectedItem = aString Then
                        MessageBox.Show("Item is already in the selected list.", "Add Field", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                Next
                listSelected.Items.Add(aString)
            Else
                listSelected.Items.Add(aString)

            End If

            tabCriteria.PageEnabled = True
            tabSorts.PageEnabled = True

        End If

    End Sub

    Private Sub btnSelectOneField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectOneField.Click
        SelectSingleField()

    End Sub

    ''' <summary>
    ''' Adds every available field not already in listSelected, so pressing it twice adds nothing
    ''' new. With n available and m selected items it compares up to n × m pairs, moving the
    ''' selection in both lists as it goes.
    ''' </summary>
    Private Sub btnSelectAllFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAllFields.Click
        Dim j As Integer, i As Integer

        ' An empty available list returns early and leaves the criteria and sorts pages unchanged.
        If listAvailable.ItemCount < 1 Then Exit Sub

        j = 0
        i = 0

        Dim aString As String = ""
        Dim Found As Boolean = False

        For j = 0 To listAvailable.ItemCount - 1
            Found = False
            listAvailable.SelectedIndex = j
            aString = CStr(listAvailable.SelectedItem)
            For i = 0 To listSelected.ItemCount - 1
                listSelected.SelectedIndex = i
                If listSelected.SelectedItem = aString Then
                    Found = True
                    Exit For
                End If
            Next i

            If Not Found Then
                listSelected.Items.Add(aString)
            End If

        Next j

        tabCriteria.PageEnabled = True
        tabSorts.PageEnabled = True

    End Sub

    ''' <summary>
    ''' Removes the highlighted selected field; once the list is empty the criteria and sorts pages
    ''' are disabled again, tying them to having at least one chosen field.
    ''' </summary>
    Private Sub btnRemoveField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveField.Click
        If listSelected.ItemCount > 0 Then

            Dim i As Integer = listSelected.SelectedIndex
            listSelected.Items.RemoveAt(i)

            If listSelected.ItemCount < 1 Then
                tabCriteria.PageEnabled = False
                tabSorts.PageEnabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clearing does not touch the criteria and sort combos that FillCriteria filled earlier.
    ''' </summary>
    Private Sub btnRemoveAllFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAllFields.Click
        listSelected.Items.Clear()

        tabCriteria.PageEnabled = False
        tabSorts.PageEnabled = False

    End Sub

    Private Sub listAvailable_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listAvailable.DoubleClick
        SelectSingleField()

    End Sub

    ''' <summary>
    ''' Double-click removal mirrors btnRemoveField, including disabling the pages when the last
    ''' field goes.
    ''' </summary>
    Private Sub listSelected_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listSelected.DoubleClick
        If listSelected.ItemCount > 0 Then

            Dim i As Integer = listSelected.SelectedIndex
            listSelected.Items.RemoveAt(i)

            If listSelected.ItemCount < 1 Then
                tabCriteria.PageEnabled = False
                tabSorts.PageEnabled = False
            End If

        End If

    End Sub

#End Region


    ''' <summary>
    ''' btnAccept is enabled here once a first sort column is chosen, and the second sort combo is
    ''' opened at the same time.
    ''' </summary>
    Private Sub cboSort1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSort1.SelectedIndexChanged
        btnAccept.Enabled = True
        cboSort2.Enabled = True
    End Sub

    ''' <summary>
    ''' Operators are loaded before any criteria page use. btnNext is forced off after
    ''' setNextPreviousStates turned it on for the first page, and only OpenConnect_ShowTables
    ''' switches it back on once tables are listed.
    ''' </summary>
    Private Sub frmRptWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillOperators()
        setNextPreviousStates()
        btnNext.Enabled = False

    End Sub

    ''' <summary>
    ''' Puts the seven comparison operators into the four operator combos and selects "=" in each.
    ''' The guard on cboOp1's count makes a second call, such as the one from ProcessCriteria after
    ''' Load, add nothing.
    ''' </summary>
    Private Sub FillOperators()
        Dim aString = ""
        If cboOp1.Properties.Items.Count() < 2 Then
            For aC = 1 To 7
                ' Choose is 1-based: aC = 1 returns "=" and aC = 7 returns "Like".
                aString = Choose(aC, "=", "<", "<=", ">", ">=", "<>", "Like")
                cboOp1.Properties.Items.Add(aString)
                cboOp2.Properties.Items.Add(aString)
                cboOp3.Properties.Items.Add(aString)
                cboOp4.Properties.Items.Add(aString)

                cboOp1.SelectedIndex = 0
                cboOp2.SelectedIndex = 0
                cboOp3.SelectedIndex = 0
                cboOp4.SelectedIndex = 0

            Next
        End If
    End Sub

#Region "Build SQL"

    ''' <summary>
    ''' Assembles the statement in three parts: the field list and FROM clause, a WHERE clause from
    ''' the filled criteria rows, and an ORDER BY from the sort combos. Example: fields Orders.ID
    ''' and Orders.Qty, table Orders, row 1 Orders.Qty &gt; 5 and sort 1 Orders.ID descending give
    ''' SELECT Orders.ID, Orders.Qty FROM Orders WHERE Orders.Qty &gt; 5 ORDER BY Orders.ID DESC.
    ''' </summary>
    Private Function BuildSQL() As String
        Dim FullSQL As String = ""
        Dim aField As String = ""
        Dim ct As Integer = 0

        ' Items are joined with ", " by selecting each one in turn, so listSelected's selection
        ' ends on its last item.
        For ct = 0 To listSelected.Items.Count - 1
            listSelected.SelectedIndex = ct
            If ct = 0 Then
                aField = listSelected.SelectedItem
            Else
                aField = aField + (", " + listSelected.SelectedItem)
            End If
        Next ct

        FullSQL = "SELECT " & aField & " FROM "
        ' The join is written only when the box is checked and the second table and both join
        ' fields are named; otherwise the query uses the first table alone, even if a second was
        ' chosen. The ON clause puts cboJoin2 before cboJoin1.
        If ckJoinTables.Checked And Not cboTables2.Text = "" And Not cboJoin1.Text = "" And Not cboJoin2.Text = "" Then
            FullSQL = FullSQL & cboTables1.Text & " INNER JOIN " & cboTables2.Text & " ON "
            FullSQL = FullSQL & cboJoin2.Text & " = " & cboJoin1.Text
        Else
            FullSQL = FullSQL & cboTables1.Text
        End If

        Dim sSQL = ""
        ' A row counts only when both its field and its value are filled; the operator is used as
        ' shown. IsDate is tested before IsNumeric, so a value that parses as a date is wrapped in
        ' # marks and a number goes in bare. Anything else is quoted with each apostrophe doubled,
        ' e.g. O'Neil becomes 'O''Neil'.
        If Not cboFields1.Text = "" And Not cboValue1.Text = "" Then
            If IsDate(cboValue1.Text) Then
                sSQL = " WHERE " & cboFields1.Text & " " & cboOp1.Text & " #" & cboValue1.Text & "#"
            ElseIf IsNumeric(cboValue1.Text) Then
                sSQL = " WHERE " & cboFields1.Text & " " & cboOp1.Text & " " & cboValue1.Text
            Else
                sSQL = " WHERE " & cboFields1.Text & " " & cboOp1.Text & " '" & Replace(cboValue1.Text, "'", "''") & "'"
            End If
        End If

        If Not cboFields2.Text = "" And Not cboValue2.Text = "" Then
            If IsDate(cboValue2.Text) Then
                ' Later rows join with AND, or start the WHERE clause when the rows before them
                ' were empty, so a blank row 1 with a filled row 2 still yields a single WHERE.
                sSQL = sSQL & If(sSQL = "", " WHERE ", " AND ") & cboFields2.Text & " " & cboOp2.Text & " #" & cboValue2.Text & "#"
            ElseIf IsNumeric(cboValue2.Text) Then
                sSQL = sSQL & If(sSQL = "", " WHERE ", " AND ") & cboFields2.Text & " " & cboOp2.Text & " " & cboValue2.Text
            Else
                sSQL = sSQL & If(sSQL = "", " WHERE ", " AND ") & cboFields2.Text & " " & cboOp2.Text & " '" & Replace(cboValue2.Text, "'", "''") & "'"
            End If
        End If

        If Not cboFields3.Text = "" And Not cboValue3.Text = "" Then
            If IsDate(cboValue3.Text) Then
                sSQL = sSQL & If(sSQL = "", " WHERE ", " AND ") & cboFields3.Text & " " & cboOp3.Text & " #" & cboValue3.Text & "#"
            ElseIf IsNumeric(cboValue3.Text) Then
                sSQL = sSQL & If(sSQL = "", " WHERE ", " AND ") & cboFields3.Text & " " & cboOp3.Text & " " & cboValue3.Text
            Else
                sSQL = sSQL & If(sSQL = "", " WHERE ", " AND ") & cboFields3.Text & " " & cboOp3.Text & " '" & Replace(cboValue3.Text, "'", "''") & "'"
            End If
        End If

        If Not cboFields4.Text = "" And Not cboValue4.Text = "" Then
            If IsDate(cboValue4.Text) Then
                sSQL = sSQL & If(sSQL = "", " WHERE ", " AND ") & cboFields4.Text & " " & cboOp4.Text & " #" & cboValue4.Text & "#"
            ElseIf IsNumeric(cboValue4.Text) Then
                sSQL = sSQL & If(sSQL = "", " WHERE ", " AND ") & cboFields4.Text & " " & cboOp4.Text & " " & cboValue4.Text
            Else
                sSQL = sSQL & If(sSQL = "", " WHERE ", " AND ") & cboFields4.Text & " " & cboOp4.Text & " '" & Replace(cboValue4.Text, "'", "''") & "'"
            End If
        End If

        FullSQL = FullSQL & sSQL

        ' sSQL is reused for the sort clause once the criteria text has been appended to FullSQL.
        sSQL = ""
        ' Sort 1 opens ORDER BY; sorts 2 and 3 are appended after a comma, each followed by DESC
        ' when its box is checked.
        If Not Trim(cboSort1.Text) = "" Then
            sSQL = " ORDER BY " & cboSort1.Text
            If ckSortDes1.Checked Then sSQL = sSQL & " DESC"
        End If

        If Not Trim(cboSort2.Text) = "" Then
            sSQL = sSQL & ", " & cboSort2.Text
            If ckSortDes2.Checked Then sSQL = sSQL & " DESC"
        End If

        If Not Trim(cboSort3.Text) = "" Then
            sSQL = sSQL & ", " & cboSort3.Text
            If ckSortDes3.Checked Then sSQL = sSQL & " DESC"
        End If

        FullSQL = FullSQL & sSQL

        BuildSQL = FullSQL
    End Function

    ''' <summary>
    ''' Each filled value unlocks the next value combo, and emptying it locks the next one again;
    ''' the chain only enables controls and never clears later rows.
    ''' </summary>
    Private Sub cboValue1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboValue1.TextChanged
        If Not Trim(cboValue1.Text) = "" Then
            cboValue2.Enabled = True
        Else
            cboValue2.Enabled = False
        End If
    End Sub

    Private Sub cboValue2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboValue2.TextChanged
        If Not Trim(cboValue2.Text) = "" Then
            cboValue3.Enabled = True
        Else
            cboValue3.Enabled = False
        End If

    End Sub

    Private Sub cboValue3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboValue3.TextChanged
        If Not Trim(cboValue3.Text) = "" Then
            cboValue4.Enabled = True
        Else
            cboValue4.Enabled = False
        End If

    End Sub

    Private Sub cboSort2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSort2.SelectedIndexChanged
        cboSort3.Enabled = True
    End Sub


#End Region

    ''' <summary>
    ''' Leaves the statement in Tag with DialogResult OK and hides the form rather than closing it,
    ''' so the caller can read Tag from the instance after the dialog returns.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Me.Tag = BuildSQL()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Me.Hide()

    End Sub

#Region "Load SQL"
    ''' <summary>
    ''' The tables must be listed before ProcessSQL runs, because ProcessJoins sets cboTables1 and
    ''' loads its columns over this connection.
    ''' </summary>
    Public Sub LoadSql(ByVal strSql As String, ByVal strConn As String)
        ' Purpose : Reads the existing report SQL and adds it to the relavent fields

        txtConnection.Text = strConn
        OpenConnect_ShowTables(strConn)

        ProcessSQL(strSql)
    End Sub

    ''' <summary>
    ''' Expects text that begins with "SELECT " (the six letters and the space are dropped) and
    ''' contains FROM; without FROM nothing changes. For SELECT A.x, A.y FROM A WHERE A.x = 1, the
    ''' field part is "A.x, A.y" and the rest after "FROM " is "A WHERE A.x = 1".
    ''' </summary>
    Private Sub ProcessSQL(ByVal strSql As String)
        Dim FromSQL As String = ""
        Dim j As Integer = InStr(strSql, "FROM")
        If j > 0 Then
            ' remove SELECT from the string
            strSql = Trim(Mid(strSql, 7, Len(strSql)))

            ' Get the actual fields
            j = InStr(strSql, "FROM")
            FromSQL = Trim(Mid(strSql, 1, j - 1))

            strSql = Trim(Mid(strSql, j + 5, Len(strSql)))

            ' Fields go in first because ProcessCriteria calls FillCriteria, which copies
            ' listSelected into the criteria and sort combos.
            ProcessFields(FromSQL)

            ' This will process the JOIN, WHERE, ORDER BY clauses
            strSql = ProcessJoins(strSql)
            strSql = ProcessCriteria(strSql)
            ProcessSorts(strSql)

            Replace(strSql, "##", "#")
        End If

    End Sub

    ''' <summary>
    ''' Splits on commas and appends each trimmed name to listSelected without clearing it or
    ''' checking for duplicates; "A.x, A.y, A.z" adds three items, the last taken from the text
    ''' after the final comma.
    ''' </summary>
    Private Sub ProcessFields(ByVal sFields As String)
        Dim aField As String = ""
        Dim ik As Integer = 0

        Do While InStr(sFields, ",") > 0
            ik = InStr(sFields, ",")
            If ik > 0 Then
                aField = Trim(Mid(sFields, 1, ik - 1))
                sFields = Trim(Mid(sFields, ik + 1, Len(sFields)))

                listSelected.Items.Add(aField)
            End If
        Loop
        If Not Trim(sFields) = "" Then
            listSelected.Items.Add(Trim(sFields))
        End If
    End Sub

    ''' <summary>
    ''' Restores the table and join controls from the text after FROM. The first word is the main
    ''' table. When INNER JOIN follows, the word after JOIN is the second table, and the fields on
    ''' either side of the = after ON fill cboJoin1 and cboJoin2.
    ''' </summary>
    Private Function ProcessJoins(ByVal strSQL As String) As String
        ' Purpose : Process any Joins found in the SQL
        Dim j As Integer = 0
        Dim sTable As String = ""
        Dim aString As String = ""

        Dim sReturn As String = strSQL

        strSQL = LTrim(strSQL)
        ' Command() returns the program's command-line arguments; when the program was started
        ' with exactly DevTester, the text being parsed is shown first.
        If Command() = "DevTester" Then MessageBox.Show(strSQL, "ProcessJoins-DEV", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Tables Tab
        TabControl.SelectedTabPage = tabTables

        ' Get the first table name
        j = InStr(strSQL, " ")
        ' A table name with nothing after it contains no space, so j is set past the end and the
        ' whole text becomes the name.
        If j = 0 Then j = Len(strSQL) + 1
        If j > 1 Then
            ' There is something there
            sTable = Trim(Mid(strSQL, 1, j - 1))
            cboTables1.Text = sTable
            GetFields(cboTables1.Text, cboJoin1, True, True)
            tabSelectFields.PageEnabled = True
            TabControl.SelectedTabPage = tabSelectFields

            strSQL = Trim(Mid(strSQL, j + 1, Len(strSQL)))

        End If

        ' Now for the INNER JOIN and table
        If InStr(strSQL, "INNER JOIN") > 0 Then
            ckJoinTables.Checked = True

            ' Trace for "INNER JOIN B ON B.k = A.k WHERE ...": the first space is at 6, and Mid
            ' from 11 begins at the space after JOIN. After Trim, sTable starts with "B ON", so
            ' "B" becomes the second table.
            j = InStr(strSQL, " ")
            If j > 1 Then
                ' Get the second table name
                sTable = Trim(Mid(strSQL, j + 5, Len(strSQL)))
                j = InStr(sTable, " ")
                aString = Mid(sTable, 1, j - 1)
                cboTables2.Text = aString

                ' Fill the ComboBox for the comparing fields
                GetFields(cboTables2.Text, cboJoin2, True, True)

                ' Get the Comparing fields
                sTable = Mid(sTable, 1, Len(sTable))
                ' After "ON " the text is "B.k = A.k WHERE ...". The word before the first space,
                ' B.k, goes to cboJoin1, and skipping "= " leaves A.k, which goes to cboJoin2;
                ' this relies on single spaces around the equals sign.
                j = InStr(sTable, "ON ")
                sTable = Mid(sTable, j + 3, Len(sTable))
                j = InStr(sTable, " ")
                cboJoin1.Text = Mid(sTable, 1, j - 1)
                j = InStr(sTable, "=")
                sTable = Mid(sTable, j + 2, Len(sTable))
                j = InStr(sTable, " ")
                If j = 0 Then j = Len(sTable) + 1
                cboJoin2.Text = Mid(sTable, 1, j - 1)

                strSQL = Trim(Mid(strSQL, j + 1, Len(strSQL)))
            End If
        End If

        Return sReturn
    End Function

    ''' <summary>
    ''' Opens the criteria page and makes sure the operators and field lists are loaded. It then
    ''' takes the text between WHERE and ORDER, or to the end, and splits it on AND, passing each
    ''' condition and its position to ShowCriteria. With x = 1 AND y = 'a', the first call gets "x =
    ''' 1" with 1 and the second gets "y = 'a'" with 2.
    ''' </summary>
    Private Function ProcessCriteria(ByVal strSQL As String) As String
        ' Purpose : process the selected records
        Dim j As Integer = 0
        Dim aResult As String = ""
        Dim aString As String = ""
        Dim Found As Integer = 0

        Dim sReturn As String = strSQL

        tabCriteria.PageEnabled = True
        TabControl.SelectedTabPage = tabCriteria

        FillOperators()
        FillCriteria()

        strSQL = LTrim(strSQL)
        If InStr(strSQL, "WHERE") > 0 Then
            j = InStr(strSQL, "WHERE")
            strSQL = Trim(Mid(strSQL, j + 6, Len(strSQL)))

            j = InStr(strSQL, "ORDER")
            If j > 0 Then
                aResult = Trim(Mid(strSQL, 1, j - 1))
                strSQL = Trim(Mid(strSQL, j + 9))
            Else
                aResult = Trim(strSQL)
                strSQL = aResult
            End If
        End If

        ' Conditions are cut at each AND, and the remainder after the last one is handled below;
        ' text with no WHERE leaves aResult empty, so no row is touched.
        Do While InStr(aResult, "AND") > 0
            aResult = Trim(aResult)
            j = InStr(aResult, "AND")
            If j > 0 Then
                Found = Found + 1
                aString = Trim(Mid(aResult, 1, j - 1))

                ShowCriteria(aString, Found)

                aResult = Trim(Mid(aResult, j + 4, Len(aResult)))
            End If
        Loop

        If Not Trim(aResult) = "" Then
            Found = Found + 1
            ShowCriteria(aResult, Found)
        End If

        Return sReturn
    End Function

    ''' <summary>
    ''' Splits one condition at its first two spaces into field, operator and value, so it needs at
    ''' least three space-separated parts and an operator without spaces. A quoted value loses its
    ''' outer quotes and has doubled apostrophes undone ('O''Neil' gives O'Neil), and any # marks
    ''' are then removed. Positions 1 to 3 fill their own row and any later position writes to row
    ''' 4, so a fifth condition replaces the fourth.
    ''' </summary>
    Private Sub ShowCriteria(ByVal str As String, ByVal Found As Integer)
        Dim aField As String = "", aTest As String = ""
        Dim aValue As String = ""
        Dim j As Integer = 0

        j = InStr(str, " ")
        aField = Trim(Mid(str, 1, j - 1))
        str = Trim(Mid(str, j + 1, Len(str)))

        j = InStr(str, " ")
        aTest = Trim(Mid(str, 1, j - 1))
        str = Trim(Mid(str, j + 1, Len(str)))

        aValue = Trim(str)
        If Len(aValue) > 1 And aValue.StartsWith("'") And aValue.EndsWith("'") Then
            aValue = Replace(Mid(aValue, 2, Len(aValue) - 2), "''", "'")
        Else
            ' An unquoted value goes through RemoveCharacter, which cuts it at the first
            ' apostrophe that is not at its start.
            aValue = RemoveCharacter(aValue, "'")
        End If
        aValue = Replace(aValue, "#", "")

        Select Case Found
            Case 1
                cboFields1.Text = aField
                cboOp1.Text = aTest
                cboValue1.Text = aValue
            Case 2
                cboFields2.Text = aField
                cboOp2.Text = aTest
                cboValue2.Text = aValue
            Case 3
                cboFields3.Text = aField
                cboOp3.Text = aTest
                cboValue3.Text = aValue
            Case Else
                cboFields4.Text = aField
                cboOp4.Text = aTest
                cboValue4.Text = aValue
        End Select

    End Sub

    ''' <summary>
    ''' Takes the text after ORDER BY, splits it on commas and passes each part with its position to
    ''' ShowSort; without ORDER BY the sort combos are not changed. "A.x DESC, A.y" gives
    ''' ShowSort("A.x DESC", 1) and ShowSort("A.y", 2).
    ''' </summary>
    Private Sub ProcessSorts(ByVal strSQL As String)
        ' Purpose : Process the Sort SQL  
        tabSorts.PageEnabled = True
        TabControl.SelectedTabPage = tabSorts

        Dim Found As Integer = 0
        Dim aField As String = ""
        Dim j As Integer = 0

        If InStr(strSQL, "ORDER BY") > 0 Then
            j = InStr(strSQL, "ORDER BY")

            strSQL = Trim(Mid(strSQL, j + 9, Len(strSQL)))

        Else
            strSQL = ""
        End If

        Do While InStr(strSQL, ",") > 0

            j = InStr(strSQL, ",")
            If j > 0 Then
                Found = Found + 1

                aField = Trim(Mid(strSQL, 1, j - 1))
                strSQL = Trim(Mid(strSQL, j + 1, Len(strSQL)))

                ShowSort(aField, Found)
            End If
        Loop

        If Not Trim(strSQL) = "" Then
            Found = Found + 1
            ShowSort(strSQL, Found)
        End If
    End Sub

    ''' <summary>
    ''' A part containing DESC is cut before that word and its descending box is checked, so A.x
    ''' DESC gives A.x; otherwise the box is cleared. Positions 3 and beyond all go to the third
    ''' sort row.
    ''' </summary>
    Private Sub ShowSort(ByVal str As String, ByVal Found As Integer)
        Dim aField As String = str
        Dim aSort As Boolean = False
        Dim j As Integer = 0

        If InStr(str, "DESC") > 0 Then
            j = InStr(str, "DESC")
            aField = Trim(Mid(aField, 1, j - 1))
            aSort = True
        End If

        Select Case Found
            Case 1
                cboSort1.Text = aField
                ckSortDes1.Checked = aSort
            Case 2
                cboSort2.Text = aField
                ckSortDes2.Checked = aSort
            Case Else
                cboSort3.Text = aField
                ckSortDes3.Checked = aSort

        End Select

    End Sub

    ''' <summary>
    ''' Removes leading occurrences of strRemove and cuts the string at the first occurrence after
    ''' its start, trimming each time, until none remain. 'abc gives abc, and ab'cd gives ab.
    ''' </summary>
    Private Function RemoveCharacter(ByVal strTest As String, ByVal strRemove As String) As String
        Dim sReturn As String = strTest
        strTest = Trim(strTest)
        Dim j As Integer = 0
        Do

            j = InStr(strTest, strRemove)

            If j > 1 Then
                strTest = Trim(Mid(strTest, 1, j - 1))
            ElseIf j = 1 Then
                strTest = Trim(Mid(strTest, j + 1, Len(strTest)))
            End If

        Loop While j >= 1

        sReturn = strTest

        Return sReturn
    End Function


    Private Sub cboFields1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboFields1.SelectedIndexChanged

    End Sub
#End Region

End Class
