Imports System.Data.OleDb
Imports C1.C1Preview

''' <summary>
''' Data helpers and print-outs of the Contacts program: the main database connection, readers,
''' saves, the deletes the main screen calls, the company return address and the contact reports.
''' </summary>
Module modContactsData

    ''' <summary>
    ''' Every reader, save and delete in this module builds its connection from this string, which
    ''' is read from zalsaRex.modLookups.connMain on each call.
    ''' </summary>
    Public Function MainConnect() As String
        Return zalsaRex.modLookups.connMain
    End Function

    Public Function MainDataReader(ByVal strSql As String) As OleDbDataReader
        ' Each call opens a new connection and runs the SQL text exactly as given, with no
        ' parameters, so the caller builds the whole statement; the callers here close the
        ' returned reader once they have read it.
        Dim cn As New OleDbConnection(MainConnect())
        cn.Open()
        Dim cm As New OleDbCommand(strSql, cn)
        Return cm.ExecuteReader()
    End Function

    ''' <summary>
    ''' Returns False after showing the error when any step fails, and True once the adapter has
    ''' written the added, changed and deleted rows of the named table in ds.
    ''' </summary>
    Public Function PostMainChanges(ByVal TableName As String, ByVal ds As DataSet) As Boolean
        PostMainChanges = False
        Try
            ' The command builder derives the INSERT, UPDATE and DELETE statements from this
            ' SELECT, so the update and delete commands need the table to return a primary key.
            Dim da As New OleDbDataAdapter("SELECT * FROM " & Trim(TableName), MainConnect())
            Dim ocb As New OleDbCommandBuilder(da)
            da.InsertCommand = ocb.GetInsertCommand()
            da.DeleteCommand = ocb.GetDeleteCommand()
            da.UpdateCommand = ocb.GetUpdateCommand()
            da.Update(ds, TableName)
            ' This line runs only after Update has succeeded; when Update throws, the catch is
            ' reached first and the rows that were not written keep their pending state.
            ds.AcceptChanges()
            PostMainChanges = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Post Main Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>Runs one DELETE with its key as a parameter; True when it ran.</summary>
    Private Function DeleteRows(ByVal sql As String, ByVal key As Integer) As Boolean
        ' Using closes the connection even when ExecuteNonQuery throws, and the exception goes on
        ' to the caller; True therefore means the statement ran, not that a row matched.
        Using cn As New OleDbConnection(MainConnect())
            cn.Open()
            Dim cm As New OleDbCommand(sql, cn)
            ' OleDb binds parameters by position, so the value fills the single ? in each
            ' statement whatever name it is given.
            cm.Parameters.AddWithValue("@Key", key)
            cm.ExecuteNonQuery()
        End Using
        Return True
    End Function

    ''' <summary>Deletes the records that belong to a contact (its alternates, attachments, links,
    ''' special fields and group assignments) and the contact row itself.</summary>
    Public Function DelContact(ByVal ContactCnt As Integer) As Boolean
        ' The contact's own rows are deleted first and the Contacts row last. The result is that
        ' of the final delete alone, and an exception from any step stops the later deletes.
        DeleteRows("DELETE FROM AltContacts WHERE ContactID = ?", ContactCnt)
        DeleteRows("DELETE FROM Attachments WHERE ModuleNo = 6000 AND ParentID = ?", ContactCnt)
        DeleteRows("DELETE FROM Rec_Links WHERE ModuleNo = 6000 AND ParentID = ?", ContactCnt)
        DeleteRows("DELETE FROM Special WHERE ModuleNo = 6000 AND ParentID = ?", ContactCnt)
        DeleteRows("DELETE FROM Contacts_Assign WHERE ContactCnt = ?", ContactCnt)
        Return DeleteRows("DELETE FROM Contacts WHERE ContactCnt = ?", ContactCnt)
    End Function

    Public Function DeleteAttachment(ByVal AttachCnt As Integer) As Boolean
        Return DeleteRows("DELETE FROM Attachments WHERE AttachCnt = ?", AttachCnt)
    End Function

    ''' <summary>
    ''' Unlike DelContact and DeleteAttachment, this delete catches its own error, shows it and
    ''' returns False.
    ''' </summary>
    Public Function DeleteContactGroup(ByVal AssignID As Integer) As Boolean
        Try
            Return DeleteRows("DELETE FROM Contacts_Assign WHERE AssignID = ?", AssignID)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Group", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>The company name and address from MainSettings, as the envelopes' return block.</summary>
    Public Function CompanyInformation(ByVal NameOnly As Boolean, ByVal AddressOnly As Boolean, Optional ByVal OmitPhone As Boolean = False) As String
        Dim sCoName As String = ""
        Dim sAddress As String = ""
        Dim sPhone As String = ""
        Dim rdr As OleDbDataReader = MainDataReader("SELECT * FROM MainSettings")
        ' Only the first MainSettings row is read; when there is no row, the name, address and
        ' phone all stay empty.
        If rdr.Read() Then
            If Not IsDBNull(rdr("Company")) Then sCoName = rdr("Company")
            ' Blank parts are skipped. For example, Address1 "1 Main St", a blank Address2, City
            ' "Austin", Region "TX" and Postal "78701" give "1 Main St", a line break, then
            ' "Austin, TX 78701".
            If Not IsDBNull(rdr("Address1")) AndAlso Trim(rdr("Address1")) <> "" Then sAddress = rdr("Address1") & vbCrLf
            If Not IsDBNull(rdr("Address2")) AndAlso Trim(rdr("Address2")) <> "" Then sAddress &= rdr("Address2") & vbCrLf
            If Not IsDBNull(rdr("City")) AndAlso Trim(rdr("City")) <> "" Then sAddress &= rdr("City") & ", "
            If Not IsDBNull(rdr("Region")) AndAlso Trim(rdr("Region")) <> "" Then sAddress &= rdr("Region") & " "
            If Not IsDBNull(rdr("Postal")) Then sAddress &= rdr("Postal")
            ' With both values present, this gives "Phone: x  Fax: y", with two spaces between the
            ' two parts.
            If Not IsDBNull(rdr("Telephone")) Then sPhone = "Phone: " & Trim(rdr("Telephone")) & "  "
            If Not IsDBNull(rdr("FaxNo")) Then sPhone &= "Fax: " & Trim(rdr("FaxNo"))
        End If
        rdr.Close()
        ' NameOnly takes precedence over AddressOnly and OmitPhone.
        If NameOnly Then Return sCoName
        ' The return block always carries the company name above the address lines.
        Dim sInfo As String = If(AddressOnly AndAlso sCoName = "", sAddress, sCoName & vbCrLf & sAddress)
        ' The phone text goes on its own line after the address; when Telephone and FaxNo are both
        ' DBNull, the added line is empty.
        If Not OmitPhone Then sInfo &= vbCrLf & sPhone
        Return sInfo
    End Function

#Region "Reports"

    Private Function NewReport(ByVal rptTitle As String) As C1PrintDocument
        Dim doc As New C1PrintDocument
        doc.PageLayout.PageHeader = New RenderText(rptTitle)
        ' [PageNo] and [PageCount] are C1 tags, which are replaced with the page values when the
        ' document is rendered.
        doc.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        Return doc
    End Function

    Private Function Field(ByVal rdr As OleDbDataReader, ByVal name As String) As String
        ' DBNull becomes an empty string, which lets AddListTable skip empty parts and makes
        ' PrintContact show a blank cell.
        If IsDBNull(rdr(name)) Then Return ""
        Return CStr(rdr(name))
    End Function

    ''' <summary>A table of the fields named, one row per record the SQL returns.</summary>
    Private Sub AddListTable(ByVal doc As C1PrintDocument, ByVal sql As String, ByVal titles() As String, ByVal fields()() As String)
        Dim tbl As New RenderTable
        ' Row 0 holds the bold titles, so the data rows start at row 1.
        For c As Integer = 0 To titles.Length - 1
            tbl.Cells(0, c).Text = titles(c)
            tbl.Cells(0, c).Style.FontBold = True
        Next
        Dim r As Integer = 1
        Dim rdr As OleDbDataReader = MainDataReader(sql)
        While rdr.Read()
            ' Each column c joins the non-empty values of the fields listed in fields(c) with
            ' single spaces. For example, City "Austin", a blank State and Zip "78701" give
            ' "Austin 78701".
            For c As Integer = 0 To fields.Length - 1
                Dim parts As New List(Of String)
                For Each f As String In fields(c)
                    If Field(rdr, f) <> "" Then parts.Add(Field(rdr, f))
                Next
                tbl.Cells(r, c).Text = String.Join(" ", parts)
            Next
            r += 1
        End While
        rdr.Close()
        doc.Body.Children.Add(tbl)
    End Sub

    ''' <summary>
    ''' The default action is a preview; the result of ShowDocument is returned, but the report subs
    ''' here do not use it.
    ''' </summary>
    Private Function ShowReport(ByVal doc As C1PrintDocument, Optional ByVal pAction As DALTATOPreview.daltatoPreview.pntAction = DALTATOPreview.daltatoPreview.pntAction.pPreview) As Boolean
        Dim prtView As New DALTATOPreview.daltatoPreview
        Return prtView.ShowDocument(doc, pAction, "")
    End Function

    ''' <summary>Address list: company, contact, address lines and city/state/postal code.</summary>
    Public Sub RptContactList(ByVal sql As String, ByVal rptTitle As String)
        Dim doc As C1PrintDocument = NewReport(rptTitle)
        AddListTable(doc, sql, New String() {"Company", "Contact", "Address", "City / State / Postal"},
                     New String()() {New String() {"Company"}, New String() {"ContactName"}, New String() {"Address1", "Address2"}, New String() {"City", "State", "Zip"}})
        ShowReport(doc)
    End Sub

    ''' <summary>Phone list: company, contact, phone, extension, mobile, fax and e-mail.</summary>
    Public Sub RptPhoneList(ByVal sql As String, ByVal rptTitle As String)
        Dim doc As C1PrintDocument = NewReport(rptTitle)
        AddListTable(doc, sql, New String() {"Company", "Contact", "Phone", "Ext.", "Mobile", "Fax", "E-mail"},
                     New String()() {New String() {"Company"}, New String() {"ContactName"}, New String() {"BusinessPhone"}, New String() {"Extension"},
                                     New String() {"MobilePhone"}, New String() {"FaxNumber"}, New String() {"ContactEmail"}})
        ShowReport(doc)
    End Sub

    ''' <summary>One contact's record: preview, print with the printer dialog, or quick print.</summary>
    Public Sub PrintContact(ByVal ContactUid As Integer, ByVal Preview As Boolean, ByVal QuickPrint As Boolean)
        ' A negative ID exits at once, so nothing is shown or printed.
        If ContactUid < 0 Then Exit Sub
        Dim doc As C1PrintDocument = NewReport("Contact Information")
        Dim tbl As New RenderTable
        ' ContactUid is an Integer, so only digits and a minus sign can reach the SQL text.
        Dim rdr As OleDbDataReader = MainDataReader("SELECT * FROM Contacts WHERE ContactCnt = " & ContactUid.ToString)
        If rdr.Read() Then
            ' Each row label is the column name itself; when no contact matches, the table is
            ' added with no rows.
            Dim rows() As String = {"Reference", "Company", "Account", "WebSite", "ContactName", "ContactTitle", "BusinessPhone", "Extension", "MobilePhone",
                                    "FaxNumber", "ContactEmail", "Address1", "Address2", "City", "State", "Zip", "Country", "Classification", "Rating", "recMemo"}
            For r As Integer = 0 To rows.Length - 1
                tbl.Cells(r, 0).Text = rows(r)
                tbl.Cells(r, 1).Text = Field(rdr, rows(r))
            Next
        End If
        rdr.Close()
        doc.Body.Children.Add(tbl)
        ' Preview takes precedence over QuickPrint, and with neither flag set the printer dialog
        ' is used.
        Dim pAction As DALTATOPreview.daltatoPreview.pntAction = DALTATOPreview.daltatoPreview.pntAction.pPrintDialog
        If Preview Then
            pAction = DALTATOPreview.daltatoPreview.pntAction.pPreview
        ElseIf QuickPrint Then
            pAction = DALTATOPreview.daltatoPreview.pntAction.pNoDialog
        End If
        ShowReport(doc, pAction)
    End Sub

#End Region

End Module
