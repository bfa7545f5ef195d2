Imports C1.C1Preview
Imports System.Data.OleDb

''' <summary>
''' The Human Resources printouts: one employee, the comprehensive employee report, the address and
''' telephone lists, the training report and the activity reports. Each builds a print document of
''' titled tables from the main database and hands it to the shared preview library.
''' </summary>
Module modHRReports

    ''' <summary>A document headed by the report title on every page, with page numbers below.</summary>
    Private Function rptBasicSettings(ByVal rptTitle As String) As C1PrintDocument
        ' The header and footer are set on the page layout, so they repeat on every page the body
        ' flows onto. Callers only add body content.
        Dim doc As New C1PrintDocument
        doc.Clear()
        doc.PageLayout.PageHeader = New RenderText(rptTitle)
        doc.PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right
        ' [PageNo] and [PageCount] are tags the print document fills in for each page as it
        ' generates, so a three-page report reads Page 1 of 3, Page 2 of 3 and Page 3 of 3.
        doc.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        doc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        Return doc
    End Function

    ''' <summary>Previews the document, or prints it (with the printer dialog unless quick).</summary>
    Private Sub ShowReport(ByVal doc As C1PrintDocument, ByVal Preview As Boolean, Optional ByVal Quick As Boolean = False)
        ' A new preview object is made for each report, and the chosen action decides whether the
        ' document is shown on screen or sent to a printer.
        Dim prtView As New DALTATOPreview.daltatoPreview
        ' Preview wins: when Preview is True, Quick is never looked at. With Preview False and
        ' Quick True the document prints with no printer dialog; with both False the printer
        ' dialog comes first.
        Dim pAction As DALTATOPreview.daltatoPreview.pntAction = DALTATOPreview.daltatoPreview.pntAction.pPreview
        If Not Preview Then
            If Quick Then
                pAction = DALTATOPreview.daltatoPreview.pntAction.pNoDialog
            Else
                pAction = DALTATOPreview.daltatoPreview.pntAction.pPrintDialog
            End If
        End If
        prtView.ShowDocument(doc, pAction, "")
    End Sub

    ''' <summary>A field as text; null gives "", dates their short form.</summary>
    Private Function FieldText(ByVal rdr As OleDbDataReader, ByVal FieldName As String) As String
        ' The null test comes first because CStr on a database null throws. A null field therefore
        ' prints as a blank cell rather than failing the report.
        If IsDBNull(rdr(FieldName)) Then Return ""
        ' Dates print in the machine's short date format with no time part, so a HireDate that
        ' also holds 09:00 prints as the date alone.
        If TypeOf rdr(FieldName) Is Date Then Return FormatDateTime(rdr(FieldName), DateFormat.ShortDate)
        ' Every other type goes through CStr, so numbers print as their text and a Boolean prints
        ' as True or False.
        Return CStr(rdr(FieldName))
    End Function

    ''' <summary>A bold section title across the page.</summary>
    Private Sub SectionHeader(ByVal doc As C1PrintDocument, ByVal strHeader As String)
        ' A one-cell table is used so the lavender band and bold title stay a single block in the
        ' body flow, between the data tables.
        Dim ctble As New RenderTable
        ctble.Cells(0, 0).Text = strHeader
        ctble.Cells(0, 0).Style.FontBold = True
        ctble.Cells(0, 0).Style.BackColor = Color.Lavender
        doc.Body.Children.Add(ctble)
    End Sub

    ''' <summary>Title/value rows of the fields of the one record the reader stands on.</summary>
    Private Sub InfoTable(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader, ByVal ParamArray TitlesAndFields() As String)
        ' The reader must already stand on a record, because the callers call Read first. This
        ' only reads fields and never moves the reader, so several InfoTable calls can draw on the
        ' same record.
        Dim ctble As New RenderTable
        ' Arguments come in title/field pairs, so their count must be even; i steps by 2 and i \ 2
        ' is the row. For "Reference","Reference","Job Title","JobTitle", i = 0 fills row 0 and i
        ' = 2 fills row 1.
        For i As Integer = 0 To TitlesAndFields.Length - 1 Step 2
            ctble.Cells(i \ 2, 0).Text = TitlesAndFields(i)
            ' Only the value column is bold. A title given as "" (used for Address2) leaves an
            ' unlabelled continuation line under Address.
            ctble.Cells(i \ 2, 1).Text = FieldText(rdr, TitlesAndFields(i + 1))
            ctble.Cells(i \ 2, 1).Style.FontBold = True
        Next
        doc.Body.Children.Add(ctble)
    End Sub

    ''' <summary>A table with a header row and one row for each record of the query.</summary>
    Private Sub ListTable(ByVal doc As C1PrintDocument, ByVal strSql As String, ByVal Headers() As String, ByVal Fields() As String)
        ' Row 0 holds the headers. Headers and Fields are matched by position, so column c shows
        ' field c under header c.
        Dim ctble As New RenderTable
        For c As Integer = 0 To Headers.Length - 1
            ctble.Cells(0, c).Text = Headers(c)
            ctble.Cells(0, c).Style.FontBold = True
        Next
        Dim rdr As OleDbDataReader = MainDataReader(strSql)
        ' When MainDataReader gives Nothing the sub leaves before adding anything, so a section
        ' header the caller already wrote stands with no table under it.
        If rdr Is Nothing Then Exit Sub
        Dim r As Integer = 1
        While rdr.Read()
            For c As Integer = 0 To Fields.Length - 1
                ' A field named EmployID is shown as the text EmployeeName returns for that ID,
                ' not as the number. The training and activity reports rely on this for their
                ' Employee column.
                If Fields(c) = "EmployID" Then
                    ctble.Cells(r, c).Text = EmployeeName(CInt(rdr("EmployID")))
                Else
                    ctble.Cells(r, c).Text = FieldText(rdr, Fields(c))
                End If
            Next
            ' r starts at 1 and grows by one per record, so a query with no rows leaves only the
            ' header row.
            r += 1
        End While
        ' The reader is closed before the table is added, so the next section can open its own
        ' query.
        rdr.Close()
        doc.Body.Children.Add(ctble)
    End Sub

    Private Function EmployeeReader(ByVal EmployUid As Integer) As OleDbDataReader
        Return MainDataReader("SELECT * FROM Employees WHERE EmployID = " & EmployUid.ToString)
    End Function

    ''' <summary>Prints or previews the details of one employee.</summary>
    Public Sub PrintEmployee(ByVal EmployUid As Integer, ByVal Preview As Boolean, ByVal Quick As Boolean)
        Dim rdr As OleDbDataReader = EmployeeReader(EmployUid)
        If rdr Is Nothing Then Exit Sub
        ' Read must succeed before any field is read. False means no row has that EmployID, and
        ' the user gets a message instead of an empty report.
        If Not rdr.Read() Then
            rdr.Close()
            MessageBox.Show("There is no current employee to print.", "Print Employee", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim doc As C1PrintDocument = rptBasicSettings("Employee Information")
        SectionHeader(doc, FieldText(rdr, "Name"))
        InfoTable(doc, rdr, "Reference", "Reference", "Job Title", "JobTitle", "Department", "Department", "Crew", "Crew",
                  "Reports To", "ReportsTo", "Hire Date", "HireDate", "Status", "Status",
                  "Office Phone", "OfficePhone", "Extension", "OfficeExt", "Mobile Phone", "MobilePhone", "Home Phone", "HomePhone", "EMail", "EMail",
                  "Address", "Address1", "", "Address2", "City", "City", "State", "State", "Zip Code", "ZipCode", "Country", "Country")
        ' The reader is closed only after the last InfoTable has read from it, and before the
        ' report is shown.
        rdr.Close()
        ShowReport(doc, Preview, Quick)
    End Sub

    ''' <summary>
    ''' The comprehensive report of one employee, with the sections ticked in the open
    ''' frmRptComplete dialog, under the title typed there.
    ''' </summary>
    Public Sub rptComplete(ByVal EmployUid As Integer)
        Dim rdr As OleDbDataReader = EmployeeReader(EmployUid)
        If rdr Is Nothing Then Exit Sub
        ' Unlike PrintEmployee, a missing employee ends this report silently, with no message.
        If Not rdr.Read() Then
            rdr.Close()
            Exit Sub
        End If
        ' The title and every section tick box are read from frmRptComplete as it stands, so the
        ' dialog's values must be set before this runs.
        Dim sTitle As String = Trim(frmRptComplete.txtReportTitle.Text)
        If sTitle = "" Then sTitle = "Comprehensive Employee Report"
        Dim doc As C1PrintDocument = rptBasicSettings(sTitle)
        SectionHeader(doc, FieldText(rdr, "Name"))
        ' These identity rows always print; each section below depends on its tick box.
        InfoTable(doc, rdr, "Reference", "Reference", "Job Title", "JobTitle", "Department", "Department", "Crew", "Crew", "Hire Date", "HireDate", "Status", "Status")
        With frmRptComplete
            If .ckAddress.Checked Then
                SectionHeader(doc, "Address")
                InfoTable(doc, rdr, "Address", "Address1", "", "Address2", "City", "City", "State", "State", "Zip Code", "ZipCode", "Country", "Country")
            End If
            If .ckTelephone.Checked Then
                SectionHeader(doc, "Telephone")
                InfoTable(doc, rdr, "Office Phone", "OfficePhone", "Extension", "OfficeExt", "Mobile Phone", "MobilePhone", "Home Phone", "HomePhone", "EMail", "EMail")
            End If
            If .ckEmergency.Checked Then
                SectionHeader(doc, "Emergency Contact")
                InfoTable(doc, rdr, "Contact", "EmgContact", "Phone", "EmgPhone", "Relation", "EmgRelation")
            End If
            If .ckFinancial.Checked Then
                SectionHeader(doc, "Financial")
                InfoTable(doc, rdr, "Pay Rate", "PayRate", "Exemptions", "Exemptions", "Additional Amount", "AddAmount")
            End If
            ' The Payroll section needs Rt_Pay as well as its tick box, and And evaluates both
            ' sides.
            If .ckPayroll.Checked And Rt_Pay Then
                SectionHeader(doc, "Payroll")
                InfoTable(doc, rdr, "Payroll 1", "Payroll1", "Payroll 2", "Payroll2", "Payroll 3", "Payroll3")
            End If
            If .ckSercurity.Checked Then
                SectionHeader(doc, "Security")
                InfoTable(doc, rdr, "Clearance", "Security", "Level", "SecurityLevel", "Granted", "SecurityDate")
            End If
            If .ckUserFields.Checked Then
                SectionHeader(doc, "User Fields")
                InfoTable(doc, rdr, "User 1", "User1", "User 2", "User2", "User 3", "User3", "User 4", "User4", "User 5", "User5", "User 6", "User6", "User 7", "User7", "User 8", "User8")
            End If
            ' The single-record sections end here. The reader is closed before the list sections,
            ' each of which runs its own query through ListTable.
            rdr.Close()
            If .ckInsurance.Checked Then
                SectionHeader(doc, "Benefits and Insurance")
                ListTable(doc, "SELECT * FROM Benefits WHERE EmployID = " & EmployUid.ToString,
                          New String() {"Pension", "401K", "Credit", "Other", "Life", "Medical", "Dependants", "Other Insurance"},
                          New String() {"PensionPlan", "FourKPlan", "CreditPlan", "OtherPlan", "LifePlan", "MedicalPlan", "MedDepPlan", "InsPlan"})
            End If
            If .ckDependants.Checked Then
                SectionHeader(doc, "Dependants")
                ListTable(doc, "SELECT * FROM Dependants WHERE EmployID = " & EmployUid.ToString & " ORDER BY Name",
                          New String() {"Name", "Date of Birth", "Relation", "Gender"}, New String() {"Name", "DOB", "Relation", "Gender"})
            End If
            If .ckTraining.Checked Then
                SectionHeader(doc, "Training")
                ListTable(doc, "SELECT * FROM Training WHERE EmployID = " & EmployUid.ToString & " ORDER BY [Date]",
                          New String() {"Date", "Course", "Certificate", "Institution", "Renewal"}, New String() {"Date", "Description", "Certificate", "Institution", "RenewDate"})
            End If
        End With
        ' This report is always previewed, never printed directly.
        ShowReport(doc, True)
    End Sub

    ''' <summary>Address list of the employees the query selects.</summary>
    Public Sub RptAddressList(ByVal strSql As String, ByVal rptTitle As String)
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
        ' strSql must return every field named in the second array, because reading a field the
        ' query lacks fails at the first record. The "" header sits over Address2 as an unlabelled
        ' second address column.
        ListTable(doc, strSql, New String() {"Name", "Address", "", "City", "State", "Zip Code"},
                  New String() {"Name", "Address1", "Address2", "City", "State", "ZipCode"})
        ShowReport(doc, True)
    End Sub

    ''' <summary>Telephone list of the employees the query selects.</summary>
    Public Sub RptPhoneList(ByVal strSql As String, ByVal rptTitle As String)
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
        ' The column order here pairs the short headers with the phone fields by position, for
        ' example Ext with OfficeExt.
        ListTable(doc, strSql, New String() {"Name", "Office", "Ext", "Mobile", "Home", "EMail"},
                  New String() {"Name", "OfficePhone", "OfficeExt", "MobilePhone", "HomePhone", "EMail"})
        ShowReport(doc, True)
    End Sub

    ''' <summary>Training records the query selects (frmRptTraining builds it).</summary>
    Public Sub HRTrainReport(ByVal strSql As String, ByVal rptTitle As String)
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
        ' The EmployID field fills the Employee column with names through ListTable, so the query
        ' must return EmployID.
        ListTable(doc, strSql, New String() {"Employee", "Date", "Course", "Certificate", "Institution", "Renewal"},
                  New String() {"EmployID", "Date", "Description", "Certificate", "Institution", "RenewDate"})
        ShowReport(doc, True)
    End Sub

    ''' <summary>HR activities the query selects (the activity reports build it).</summary>
    Public Sub HRScheduleReport(ByVal strSql As String, ByVal rptTitle As String)
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
        ' Start and end each take a date column and a time column, hence the two "Time" headers,
        ' which pair with StartTime and EndTime by position.
        ListTable(doc, strSql, New String() {"Employee", "Type", "Start", "Time", "End", "Time", "Comments"},
                  New String() {"EmployID", "AppType", "StartDate", "StartTime", "EndDate", "EndTime", "Comments"})
        ShowReport(doc, True)
    End Sub

End Module
