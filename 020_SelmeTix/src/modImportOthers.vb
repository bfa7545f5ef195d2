' Copies records from a source OleDb database into a destination schema, one table at a time:
' contacts with an alternate contact each, properties, tools with their inspection history, users,
' Quick lookup lists for the main, connDesWO and PO destinations, and the company settings row.
' Most imports read the source with a forward-only reader and fill a DataSet from the destination
' table so NewRow has its columns. They then copy field by field with null checks and Mid$ length
' cuts, add the row and call ACCSave once per row. Parents go in before children: after a contact
' or tool saves, SELECT @@IDENTITY on the same destination connection gives the new key, which
' DoAltContact and ImportToolInspections write into their child rows. The old source key is kept
' in oldID, which GetNewContactUID and GetNewContactReference look up to map old contact numbers
' to new rows, and progress is shown through the shared lblImporting label and PBar1 bar.
Imports System.Data.OleDb

Module modImportOthers
    'common stuff
    Private MissingFieldException As Boolean

    ''' <summary>
    ''' Imports every source contact in Company order, writing one destination Contacts row per
    ''' source row and, when that row saves, an AltContacts row through DoAltContact. The source key
    ''' ContactCnt is stored in oldID, which is what GetNewContactUID and GetNewContactReference
    ''' search on later.
    ''' </summary>
    Public Sub ImportContacts()
        ' Any runtime error below jumps to Trap_Error; outside the special command-line mode that
        ' handler resumes at the next statement, so a failing field copy is skipped and the rest
        ' of the row and the loop carry on.
        On Error GoTo Trap_Error

        lblImporting.Text = "Importing Contacts and Vendors..."
        lblImporting.Refresh()

        Dim TBSource As String = "Contacts"
        Dim TBDestination As String = "Contacts"
        Dim connDestination As String = connDesMain
        Dim connSrc As String = connSrcMain
        Dim strUIDFieldsSource As String = "ContactCnt"
        Dim strUIDFieldsDestination As String = "oldID"
        Dim nUIDSource As Integer
        Dim nUIDDestination As Integer
        Dim strSQLselectSource As String = "SELECT * FROM Contacts ORDER BY Company"
        Dim strSQLSelectDestination As String = "SELECT * FROM Contacts ORDER BY Company"
        Dim rdrSource As OleDbDataReader
        Dim nRowCnt As Integer

        ' The count only sets the progress bar maximum; the rows themselves come from the separate
        ' reader opened next.
        nRowCnt = GetRowCount(TBSource, connSrc)
        rdrSource = AccessReader(strSQLselectSource)
        ' If AccessReader hands back a closed reader the import stops here, before any destination
        ' connection is opened.
        If rdrSource.IsClosed Then Exit Sub

        ' An empty source table skips all destination work, so no destination connection is
        ' created.
        If rdrSource.HasRows Then
            Dim connDes As OleDbConnection = New OleDbConnection(connDestination)
            Dim cmdDes As OleDbCommand = New OleDbCommand(strSQLSelectDestination, connDes)
            ' The 30-second timeout applies to the Fill below, which reads the whole destination
            ' table.
            cmdDes.CommandTimeout = 30
            Dim daDest As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dsDest As DataSet
            Dim drDest As DataRow
            Dim NewUID As Integer
            Dim OldUID As Integer

            daDest.SelectCommand = cmdDes
            connDes.Open()
            dsDest = New DataSet()
            ' Fill loads every existing destination row; the filled table gives NewRow its columns
            ' and is what ACCSave is handed together with daDest.
            daDest.Fill(dsDest, TBDestination)
            ' The bar is reset for each import, so its value counts rows of this table only.
            PBar1.Value = 0
            PBar1.Maximum = nRowCnt

            ' ACCSave is called after each single add rather than once at the end, so every saved
            ' contact is followed straight away by its identity read and alternate contact.
            Do While rdrSource.Read()
                PBar1.Value += 1
                lblImporting.Text = "Importing Contacts and Vendors..."
                NewUID = -1
                ' CInt raises an error on a null ContactCnt; in the silent mode Resume Next goes
                ' on with OldUID still holding the previous row's value.
                OldUID = CInt(rdrSource.Item(strUIDFieldsSource))
                drDest = dsDest.Tables(TBDestination).NewRow()
                drDest.BeginEdit()
                ' Notes is handed to ImportRTF with both the reader and the new row instead of
                ' being copied like the other fields.
                ImportRTF(rdrSource, drDest, "Notes")
                drDest.Item(strUIDFieldsDestination) = OldUID
                ' Every imported contact is written as active, whatever the source held.
                drDest.Item("Inactive") = False

                If Not IsDBNull(rdrSource.Item("Account")) Then
                    ' Each text field is cut with Mid$ to the destination width: Mid$(s, 1, 30)
                    ' keeps the first 30 characters, so a 42-character account becomes its first
                    ' 30 and shorter values pass unchanged. Null source fields leave the new row's
                    ' column unset.
                    drDest.Item("Account") = Mid$(CStr(rdrSource.Item("Account")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Address1")) Then
                    drDest.Item("Address1") = Mid$(CStr(rdrSource.Item("Address1")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Address2")) Then
                    drDest.Item("Address2") = Mid$(CStr(rdrSource.Item("Address2")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("BusPhone")) Then
                    ' Several columns are renamed on the way: BusPhone goes to BusinessPhone,
                    ' ContactID to Reference, FaxNo to FaxNumber, Pager to MobilePhone and Title
                    ' to ContactTitle.
                    drDest.Item("BusinessPhone") = Mid$(CStr(rdrSource.Item("BusPhone")), 1, 15)
                End If
                If Not IsDBNull(rdrSource.Item("City")) Then
                    drDest.Item("City") = Mid$(CStr(rdrSource.Item("City")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Company")) Then
                    drDest.Item("Company") = Mid$(CStr(rdrSource.Item("Company")), 1, 40)
                End If
                If Not IsDBNull(rdrSource.Item("ContactID")) Then
                    drDest.Item("Reference") = Mid$(CStr(rdrSource.Item("ContactID")), 1, 25)
                End If
                If Not IsDBNull(rdrSource.Item("Country")) Then
                    drDest.Item("Country") = Mid$(CStr(rdrSource.Item("Country")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Email")) Then
                    ' Email and WebSite are copied whole, with no length cut.
                    drDest.Item("ContactEmail") = rdrSource.Item("Email")
                End If
                If Not IsDBNull(rdrSource.Item("Extension")) Then
                    drDest.Item("Extension") = Mid$(CStr(rdrSource.Item("Extension")), 1, 10)
                End If
                If Not IsDBNull(rdrSource.Item("FaxNo")) Then
                    drDest.Item("FaxNumber") = Mid$(CStr(rdrSource.Item("FaxNo")), 1, 15)
                End If
                ' ContactName is built from whichever name parts exist: First "Ann" and Last "Lee"
                ' give "Ann Lee", only Last gives "Lee", only First gives "Ann"; the result is cut
                ' to 40 characters, and with both null the column stays unset.
                If (Not IsDBNull(rdrSource.Item("First"))) And (Not IsDBNull(rdrSource.Item("Last"))) Then
                    drDest.Item("ContactName") = Mid$(CStr(rdrSource.Item("First") + " " + rdrSource.Item("Last")), 1, 40)
                ElseIf Not IsDBNull(rdrSource.Item("Last")) Then
                    drDest.Item("ContactName") = Mid$(CStr(rdrSource.Item("Last")), 1, 40)
                ElseIf Not IsDBNull(rdrSource.Item("First")) Then
                    drDest.Item("ContactName") = Mid$(CStr(rdrSource.Item("First")), 1, 40)
                End If
                If Not IsDBNull(rdrSource.Item("Pager")) Then
                    drDest.Item("MobilePhone") = Mid$(CStr(rdrSource.Item("Pager")), 1, 15)
                End If
                If Not IsDBNull(rdrSource.Item("State")) Then
                    drDest.Item("State") = Mid$(CStr(rdrSource.Item("State")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Title")) Then
                    drDest.Item("ContactTitle") = Mid$(CStr(rdrSource.Item("Title")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("WebSite")) Then
                    drDest.Item("WebSite") = rdrSource.Item("WebSite")
                End If
                If Not IsDBNull(rdrSource.Item("Zip")) Then
                    drDest.Item("Zip") = Mid$(CStr(rdrSource.Item("Zip")), 1, 10)
                End If

                drDest.EndEdit()
                dsDest.Tables(TBDestination).Rows.Add(drDest)
                ' Only a row that ACCSave reports as saved has its new key read back and gets an
                ' alternate contact.
                If ACCSave(dsDest, daDest, TBDestination) Then
                    ' SELECT @@IDENTITY returns the last autonumber generated on the connection it
                    ' runs on, so it is only this contact's key if the save's insert went through
                    ' connDes and no other insert ran on connDes in between.
                    Dim cmd As OleDbCommand = New OleDbCommand("SELECT @@IDENTITY", connDes)
                    NewUID = CInt(cmd.ExecuteScalar)
                    ' DoAltContact reads the reader's current row, so it has to run here before
                    ' the next Read moves the reader on.
                    DoAltContact(rdrSource, NewUID, connDestination)
                End If
                drDest = Nothing
            Loop

            rdrSource.Close()
            connDes.Close()
        End If

        Exit Sub
Trap_Error:
        ' Command$ returns the program's command-line arguments; only when they equal this exact
        ' string does the user get Abort/Retry/Ignore. Ignore skips the failing statement, Abort
        ' leaves the sub, and Retry runs the failing statement again.
        If Microsoft.VisualBasic.Command$() = "WelriTia" Then
            Dim returnValue As Int16
            returnValue = MessageBox.Show(Err.Description, "Import Contacts", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If returnValue = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next
            ElseIf returnValue = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            Else
                Resume
            End If
        Else
            ' Without that argument every error is skipped silently with Resume Next.
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Writes one AltContacts row linked to the contact's new key when the source row has an
    ''' AltName; a null AltName writes nothing. Each call opens its own destination connection and
    ''' fills the whole AltContacts table to get a row layout and adapter for ACCSave. With no
    ''' handler of its own, an error here is raised to ImportContacts' Trap_Error, whose Resume Next
    ''' continues after the DoAltContact call, leaving the rest of this alternate contact undone.
    ''' </summary>
    Private Sub DoAltContact(ByVal rdr As System.Data.OleDb.OleDbDataReader, ByVal ContactUID As Integer, ByVal desconn As String)

        If Not IsDBNull(rdr.Item("AltName")) Then
            Dim connDes As OleDbConnection = New OleDbConnection(desconn)
            Dim cmdDes As OleDbCommand = New OleDbCommand("SELECT * FROM AltContacts ORDER BY AltName", connDes)
            cmdDes.CommandTimeout = 30
            Dim daDest As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dsDest As DataSet
            Dim drDest As DataRow

            daDest.SelectCommand = cmdDes
            connDes.Open()
            dsDest = New DataSet()
            daDest.Fill(dsDest, "AltContacts")
            drDest = dsDest.Tables("AltContacts").NewRow()
            drDest.BeginEdit()
            ' ContactID holds the destination contact's new key from @@IDENTITY, not the old
            ' source number.
            drDest.Item("ContactID") = ContactUID
            ' AltName is known non-null from the check above and is cut to 40 characters;
            ' AltEmail, AltPhone and AltTitle are optional, with AltEmail copied whole.
            drDest.Item("AltName") = Mid$(CStr(rdr.Item("AltName")), 1, 40)
            If Not IsDBNull(rdr.Item("AltEmail")) Then
                drDest.Item("AltEmail") = rdr.Item("AltEmail")
            End If
            If Not IsDBNull(rdr.Item("AltPhone")) Then
                drDest.Item("AltPhone") = Mid$(CStr(rdr.Item("AltPhone")), 1, 15)
            End If
            If Not IsDBNull(rdr.Item("AltTitle")) Then
                drDest.Item("AltTitle") = Mid$(CStr(rdr.Item("AltTitle")), 1, 30)
            End If
            drDest.EndEdit()

            dsDest.Tables("AltContacts").Rows.Add(drDest)
            ' The save result is not checked; connDes is closed either way.
            ACCSave(dsDest, daDest, "AltContacts")
            connDes.Close()
            drDest = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as ImportContacts for Properties, in Description order, with PropCnt kept in
    ''' oldID. No child rows follow, so the saved row's new key is never read back.
    ''' </summary>
    Public Sub ImportProperties()
        On Error GoTo Trap_Error

        lblImporting.Text = "Importing Properties..."
        lblImporting.Refresh()

        Dim TBSource As String = "Properties"
        Dim TBDestination As String = "Properties"
        Dim connDestination As String = connDesMain
        Dim connSrc As String = connSrcMain
        Dim strUIDFieldsSource As String = "PropCnt"
        Dim strUIDFieldsDestination As String = "oldID"
        Dim nUIDSource As Integer
        Dim nUIDDestination As Integer
        Dim strSQLselectSource As String = "SELECT * FROM Properties ORDER BY Description"
        Dim strSQLSelectDestination As String = "SELECT * FROM Properties ORDER BY Description"
        Dim rdrSource As OleDbDataReader
        Dim nRowCnt As Integer

        nRowCnt = GetRowCount(TBSource, connSrc)
        rdrSource = AccessReader(strSQLselectSource)
        If rdrSource.IsClosed Then Exit Sub

        If rdrSource.HasRows Then
            Dim connDes As OleDbConnection = New OleDbConnection(connDestination)
            Dim cmdDes As OleDbCommand = New OleDbCommand(strSQLSelectDestination, connDes)
            cmdDes.CommandTimeout = 30
            Dim daDest As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dsDest As DataSet
            Dim drDest As DataRow
            Dim NewUID As Integer
            Dim OldUID As Integer

            daDest.SelectCommand = cmdDes
            connDes.Open()
            dsDest = New DataSet()
            daDest.Fill(dsDest, TBDestination)
            PBar1.Value = 0
            PBar1.Maximum = nRowCnt

            Do While rdrSource.Read()
                PBar1.Value += 1
                lblImporting.Text = "Importing Properties..."
                NewUID = -1
                ' As with contacts, CInt raises an error on a null PropCnt, and in silent mode
                ' OldUID keeps the previous row's value.
                OldUID = CInt(rdrSource.Item(strUIDFieldsSource))
                drDest = dsDest.Tables(TBDestination).NewRow()
                drDest.BeginEdit()
                drDest.Item(strUIDFieldsDestination) = OldUID
                ImportRTF(rdrSource, drDest, "Notes")
                If Not IsDBNull(rdrSource.Item("Address1")) Then
                    drDest.Item("Address1") = Mid$(CStr(rdrSource.Item("Address1")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Address2")) Then
                    drDest.Item("Address2") = Mid$(CStr(rdrSource.Item("Address2")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("City")) Then
                    drDest.Item("City") = Mid$(CStr(rdrSource.Item("City")), 1, 30)
                End If
                ' Contact goes to ContactName, Phone to ContactPhone, Title to ContactTitle and
                ' Zip to PostalCode; Directions is copied whole, without a cut.
                If Not IsDBNull(rdrSource.Item("Contact")) Then
                    drDest.Item("ContactName") = Mid$(CStr(rdrSource.Item("Contact")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Description")) Then
                    drDest.Item("Description") = Mid$(CStr(rdrSource.Item("Description")), 1, 50)
                End If
                If Not IsDBNull(rdrSource.Item("Directions")) Then
                    drDest.Item("Directions") = rdrSource.Item("Directions")
                End If
                If Not IsDBNull(rdrSource.Item("Phone")) Then
                    drDest.Item("ContactPhone") = Mid$(CStr(rdrSource.Item("Phone")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("State")) Then
                    drDest.Item("State") = Mid$(CStr(rdrSource.Item("State")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Title")) Then
                    drDest.Item("ContactTitle") = Mid$(CStr(rdrSource.Item("Title")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Zip")) Then
                    ' Zip is cut to 15 characters here, against 10 for the contacts' Zip.
                    drDest.Item("PostalCode") = Mid$(CStr(rdrSource.Item("Zip")), 1, 15)
                End If
                drDest.EndEdit()

                dsDest.Tables(TBDestination).Rows.Add(drDest)
                ' The save result is ignored; the loop moves on to the next property either way.
                ACCSave(dsDest, daDest, TBDestination)
                drDest = Nothing
            Loop

            rdrSource.Close()
            connDes.Close()
        End If

        Exit Sub
Trap_Error:
        If Microsoft.VisualBasic.Command$() = "WelriTia" Then
            Dim returnValue As Int16
            returnValue = MessageBox.Show(Err.Description, "Import Properties", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If returnValue = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next
            ElseIf returnValue = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            Else
                Resume
            End If
        Else
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Maps an old source contact number to its destination ContactCnt by finding the Contacts row
    ''' whose oldID equals it, as ImportContacts wrote. Returns -1 when no row matches or the
    ''' connection cannot be opened; with several matches the first in Company order wins.
    ''' </summary>
    Public Function GetNewContactUID(ByVal OldCntNo As Integer) As Integer
        Dim NewUID As Integer = -1
        Dim connDes As OleDbConnection
        Dim cmdDes As OleDbCommand
        Dim drcmd As OleDbDataReader
        ' OleDb binds ? placeholders by position, so the name given to AddWithValue below plays no
        ' part in matching.
        Dim strSQLSelect As String = "SELECT oldID, ContactCnt, Company FROM Contacts WHERE oldID = ? ORDER BY Company"
        Dim connStr As String = connDesMain
        connDes = New OleDbConnection(connStr)
        Try
            connDes.Open()
        Catch exp As Exception
            ' The error text is only shown in the special command-line mode; otherwise the failure
            ' shows only as the -1 result.
            If Microsoft.VisualBasic.Command$() = "WelriTia" Then
                Dim msg As String = exp.Message + "(Open Connection)" + vbNewLine + vbNewLine + strSQLSelect + vbNewLine + vbNewLine + connStr
                MessageBox.Show(msg, "Get New Contact UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            connDes.Close()
            Return NewUID
        End Try

        cmdDes = New OleDbCommand(strSQLSelect, connDes)
        cmdDes.Parameters.AddWithValue("?", OldCntNo)
        ' Only the Open above is guarded; an error from here on is raised to the caller.
        drcmd = cmdDes.ExecuteReader

        If drcmd.HasRows Then
            ' Only the first matching row is read.
            drcmd.Read()
            NewUID = CInt(drcmd.Item("ContactCnt"))
        End If

        drcmd.Close()
        connDes.Close()

        Return NewUID

    End Function

    ''' <summary>
    ''' Same oldID lookup as GetNewContactUID, but returns the matched contact's Reference text,
    ''' which ImportContacts filled from the source ContactID. No match, a null Reference and a
    ''' failed connection all return the initial value, so a caller cannot tell these cases apart.
    ''' </summary>
    Public Function GetNewContactReference(ByVal OldCntNo As Integer) As String
        Dim NewUID As String = ""
        Dim connDes As OleDbConnection
        Dim cmdDes As OleDbCommand
        Dim drcmd As OleDbDataReader
        Dim strSQLSelect As String = "SELECT oldID, ContactID, Company, Reference FROM Contacts WHERE oldID = ? ORDER BY Company"
        Dim connStr As String = connDesMain
        connDes = New OleDbConnection(connStr)
        Try
            connDes.Open()
        Catch exp As Exception
            If Command$() = "WelriTia" Then
                Dim msg As String = exp.Message + "(Open Connection)" + vbNewLine + vbNewLine + strSQLSelect + vbNewLine + vbNewLine + connStr
                MessageBox.Show(msg, "Get New Contact UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            connDes.Close()
            Return NewUID
        End Try

        cmdDes = New OleDbCommand(strSQLSelect, connDes)
        cmdDes.Parameters.AddWithValue("?", OldCntNo)
        drcmd = cmdDes.ExecuteReader

        If drcmd.HasRows Then
            drcmd.Read()
            ' Reference is optional in the destination, since ImportContacts sets it only when the
            ' source ContactID is non-null.
            If Not IsDBNull(drcmd.Item("Reference")) Then
                NewUID = CStr(drcmd.Item("Reference"))
            End If
        End If

        drcmd.Close()
        connDes.Close()

        Return NewUID

    End Function

    Public Sub ImportToolsDB()
        ' The rename runs before the ImportPM check and before On Error is set, so it happens even
        ' when the tool import is skipped, and an error from it is not caught by Trap_Error.
        adoxRenameField(connDesMain, "ToolInspect", "Date", "recDate")
        ' With ImportPM set, neither tools nor their inspections are imported.
        If ImportPM Then Exit Sub

        On Error GoTo Trap_Error

        lblImporting.Text = "Importing Tools Database..."
        lblImporting.Refresh()

        Dim TBSource As String = "Tools"
        Dim TBDestination As String = "Tools"
        Dim connDestination As String = connDesMain
        Dim connSrc As String = connSrcMain
        Dim strUIDFieldsSource As String = "ToolCnt"
        Dim strUIDFieldsDestination As String = "oldID"
        Dim nUIDSource As Integer
        Dim nUIDDestination As Integer
        Dim strSQLselectSource As String = "SELECT * FROM Tools ORDER BY Description"
        Dim strSQLSelectDestination As String = "SELECT * FROM Tools ORDER BY Description"
        Dim rdrSource As OleDbDataReader
        Dim nRowCnt As Integer

        nRowCnt = GetRowCount(TBSource, connSrc)
        rdrSource = AccessReader(strSQLselectSource)
        If rdrSource.IsClosed Then Exit Sub

        If rdrSource.HasRows Then
            Dim connDes As OleDbConnection = New OleDbConnection(connDestination)
            Dim cmdDes As OleDbCommand = New OleDbCommand(strSQLSelectDestination, connDes)
            cmdDes.CommandTimeout = 30
            Dim daDest As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dsDest As DataSet
            Dim drDest As DataRow
            Dim NewUID As Integer
            Dim OldUID As Integer = 0

            daDest.SelectCommand = cmdDes
            connDes.Open()
            dsDest = New DataSet()
            daDest.Fill(dsDest, TBDestination)
            PBar1.Value = 0
            PBar1.Maximum = nRowCnt

            Do While rdrSource.Read()
                PBar1.Value += 1
                lblImporting.Text = "Importing Tools Database..."
                NewUID = -1
                OldUID = CInt(rdrSource.Item(strUIDFieldsSource))
                drDest = dsDest.Tables(TBDestination).NewRow()
                drDest.BeginEdit()
                ' ToolID is given -1 before the save; the key passed on to ImportToolInspections
                ' is the one read back with @@IDENTITY, not this value.
                drDest.Item("ToolID") = NewUID
                drDest.Item(strUIDFieldsDestination) = OldUID
                ' Available, Barcode, Checkout, DueDate, NextInspect, Picture and Returned are
                ' copied as they come, with no length cut; Checkout lands in DateOut and Returned
                ' in DateIn.
                If Not IsDBNull(rdrSource.Item("Available")) Then
                    drDest.Item("IsAvailable") = rdrSource.Item("Available")
                End If
                If Not IsDBNull(rdrSource.Item("Barcode")) Then
                    drDest.Item("Barcode") = rdrSource.Item("Barcode")
                End If
                If Not IsDBNull(rdrSource.Item("BarcodeText")) Then
                    drDest.Item("BarcodeText") = Mid$(CStr(rdrSource.Item("BarcodeText")), 1, 40)
                End If
                If Not IsDBNull(rdrSource.Item("Building")) Then
                    drDest.Item("Building") = Mid$(CStr(rdrSource.Item("Building")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Checkout")) Then
                    drDest.Item("DateOut") = rdrSource.Item("Checkout")
                End If
                If Not IsDBNull(rdrSource.Item("Cost")) Then
                    ' Cost is only copied when IsNumeric accepts it: "12.50" is copied, while
                    ' "N/A" leaves Cost unset.
                    If IsNumeric(rdrSource.Item("Cost")) Then
                        drDest.Item("Cost") = rdrSource.Item("Cost")
                    End If
                End If
                If Not IsDBNull(rdrSource.Item("Description")) Then
                    drDest.Item("Description") = Mid$(CStr(rdrSource.Item("Description")), 1, 50)
                End If
                If Not IsDBNull(rdrSource.Item("DueDate")) Then
                    drDest.Item("DueDate") = rdrSource.Item("DueDate")
                End If
                If Not IsDBNull(rdrSource.Item("EmpID")) Then
                    ' EmpID goes to EmployID and Employee to EmployName.
                    drDest.Item("EmployID") = Mid$(CStr(rdrSource.Item("EmpID")), 1, 25)
                End If
                If Not IsDBNull(rdrSource.Item("Employee")) Then
                    drDest.Item("EmployName") = Mid$(CStr(rdrSource.Item("Employee")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Location")) Then
                    drDest.Item("Location") = Mid$(CStr(rdrSource.Item("Location")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Manufacturer")) Then
                    drDest.Item("Manufacturer") = Mid$(CStr(rdrSource.Item("Manufacturer")), 1, 40)
                End If
                If Not IsDBNull(rdrSource.Item("Model")) Then
                    drDest.Item("Model") = Mid$(CStr(rdrSource.Item("Model")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("NextInspect")) Then
                    drDest.Item("NextInspect") = rdrSource.Item("NextInspect")
                End If
                If Not IsDBNull(rdrSource.Item("Picture")) Then
                    drDest.Item("Picture") = rdrSource.Item("Picture")
                End If
                If Not IsDBNull(rdrSource.Item("Reference")) Then
                    drDest.Item("Reference") = Mid$(CStr(rdrSource.Item("Reference")), 1, 25)
                End If
                If Not IsDBNull(rdrSource.Item("Returned")) Then
                    drDest.Item("DateIn") = rdrSource.Item("Returned")
                End If
                If Not IsDBNull(rdrSource.Item("Serial")) Then
                    drDest.Item("Serial") = Mid$(CStr(rdrSource.Item("Serial")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("Title1")) Then
                    ' Title1 to Title4 go to UserTitle1 to UserTitle4 cut to 25 characters, and
                    ' User1 to User4 go to UserField1 to UserField4 cut to 30.
                    drDest.Item("UserTitle1") = Mid$(CStr(rdrSource.Item("Title1")), 1, 25)
                End If
                If Not IsDBNull(rdrSource.Item("Title2")) Then
                    drDest.Item("UserTitle2") = Mid$(CStr(rdrSource.Item("Title2")), 1, 25)
                End If
                If Not IsDBNull(rdrSource.Item("Title3")) Then
                    drDest.Item("UserTitle3") = Mid$(CStr(rdrSource.Item("Title3")), 1, 25)
                End If
                If Not IsDBNull(rdrSource.Item("Title4")) Then
                    drDest.Item("UserTitle4") = Mid$(CStr(rdrSource.Item("Title4")), 1, 25)
                End If
                If Not IsDBNull(rdrSource.Item("User1")) Then
                    drDest.Item("UserField1") = Mid$(CStr(rdrSource.Item("User1")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("User2")) Then
                    drDest.Item("UserField2") = Mid$(CStr(rdrSource.Item("User2")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("User3")) Then
                    drDest.Item("UserField3") = Mid$(CStr(rdrSource.Item("User3")), 1, 30)
                End If
                If Not IsDBNull(rdrSource.Item("User4")) Then
                    drDest.Item("UserField4") = Mid$(CStr(rdrSource.Item("User4")), 1, 30)
                End If
                ' Every imported tool starts unselected.
                drDest.Item("Selected") = False
                drDest.EndEdit()

                dsDest.Tables(TBDestination).Rows.Add(drDest)
                If ACCSave(dsDest, daDest, TBDestination) Then
                    Dim cmd As OleDbCommand = New OleDbCommand("SELECT @@IDENTITY", connDes)
                    NewUID = CInt(cmd.ExecuteScalar)
                    ' Inspections are found by the old source ToolCnt and written with the new
                    ' key, so this call needs both values and has to come after the identity read.
                    ImportToolInspections(OldUID, NewUID)
                End If
                drDest = Nothing
            Loop

            rdrSource.Close()
            connDes.Close()
        End If

        Exit Sub
Trap_Error:
        If Microsoft.VisualBasic.Command$() = "WelriTia" Then
            ' Error 9 is Subscript out of range, which an IndexOutOfRangeException maps to, and a
            ' data reader throws that for an unknown column name. It is skipped without a dialog
            ' even in the special mode, so a source lacking one of these columns still imports its
            ' other fields.
            If Err.Number = 9 Then Resume Next
            Dim returnValue As Int16
            returnValue = MessageBox.Show(Err.Description, "Import Tools", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If returnValue = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next
            ElseIf returnValue = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            Else
                Resume
            End If
        Else
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Copies the source ToolInsp rows whose ToolCnt equals oldCnt into ToolInspect, with ToolID
    ''' set to NewUID. It has no On Error handler, so a runtime error outside its Try is raised to
    ''' ImportToolsDB's Trap_Error, whose Resume Next continues after the call in the tools loop.
    ''' </summary>
    Private Sub ImportToolInspections(ByVal oldCnt As Integer, ByVal NewUID As Integer)
        ' ImportPM is checked again here, so the sub also does nothing if it is reached while that
        ' flag is set.
        If ImportPM Then Exit Sub

        Dim connStrSrc As String
        Dim strSQLSource As String
        Dim TBSourceInsp As String
        Dim connSrc As OleDbConnection
        Dim cmdSrc As OleDbCommand
        Dim drSrc As OleDbDataReader
        Dim connStrDes As String
        Dim TBDesInsp As String
        Dim strGetSQLDestination As String
        Dim ds As DataSet
        Dim daDest As OleDbDataAdapter
        Dim dr As DataRow

        ' The source still orders by its own Date column; only the destination column was renamed
        ' to recDate by ImportToolsDB.
        strSQLSource = "SELECT * FROM ToolInsp WHERE ToolCnt = ? ORDER BY Date"
        strGetSQLDestination = "SELECT * FROM ToolInspect ORDER BY recDate"
        TBSourceInsp = "ToolInsp"
        TBDesInsp = "ToolInspect"
        connStrDes = connDesMain
        connStrSrc = connSrcMain
        connSrc = New OleDbConnection(connStrSrc)
        Try
            connSrc.Open()
        Catch exp As Exception
            Dim msg As String = exp.Message + vbNewLine + vbNewLine + strSQLSource + vbNewLine + vbNewLine + connStrSrc
            MessageBox.Show(msg, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        cmdSrc = New OleDbCommand(strSQLSource, connSrc)
        cmdSrc.Parameters.AddWithValue("?", oldCnt)
        drSrc = cmdSrc.ExecuteReader

        If drSrc.IsClosed Then Exit Sub
        If IsNothing(drSrc) Then Exit Sub

        If drSrc.HasRows Then
            Dim connDes As OleDbConnection = New OleDbConnection(connStrDes)
            Dim cmdDes As OleDbCommand = New OleDbCommand(strGetSQLDestination, connDes)
            cmdDes.CommandTimeout = 30
            daDest = New OleDbDataAdapter()
            daDest.SelectCommand = cmdDes
            connDes.Open()
            ds = New DataSet()
            ' The destination table is filled once per tool, and all of that tool's inspections
            ' are added to the same DataSet.
            daDest.Fill(ds, TBDesInsp)
            Do While drSrc.Read()

                dr = ds.Tables(TBDesInsp).NewRow()

                dr.BeginEdit()
                ' Each inspection is tied to the new tool key; Date goes to recDate, Comments is
                ' copied whole and Inspector is cut to 40 characters.
                dr.Item("ToolID") = NewUID

                If Not IsDBNull(drSrc.Item("Comments")) Then
                    dr.Item("Comments") = drSrc.Item("Comments")
                End If
                If Not IsDBNull(drSrc.Item("Date")) Then
                    dr.Item("recDate") = drSrc.Item("Date")
                End If
                If Not IsDBNull(drSrc.Item("Inspector")) Then
                    dr.Item("Inspector") = Mid$(CStr(drSrc.Item("Inspector")), 1, 40)
                End If

                dr.EndEdit()

                ds.Tables(TBDesInsp).Rows.Add(dr)
                ' Each inspection is saved as soon as it is added, and the result is not checked.
                ACCSave(ds, daDest, TBDesInsp)
            Loop

            drSrc.Close()
            connDes.Close()
        End If
        connSrc.Close()

    End Sub

    ''' <summary>
    ''' Copies Users rows that have a UserName into the destination Users table, cutting password
    ''' and name to 30 characters. Every imported account gets the same fixed button, menu,
    ''' drop-down and level settings; none of these are taken from the source.
    ''' </summary>
    Public Sub ImportUserAccounts()
        On Error GoTo Trap_Error

        lblImporting.Text = "Importing User Accounts..."
        lblImporting.Refresh()
        Dim TBSource As String = "Users"
        Dim TBDestination As String = "Users"
        Dim connDestination As String = connDesMain
        Dim connSrc As String = connSrcMain
        Dim strUIDFieldsSource As String = "UserCnt"
        Dim strUIDFieldsDestination As String = "UserCnt"
        Dim nUIDSource As Integer
        Dim nUIDDestination As Integer
        Dim strSQLselectSource As String = "SELECT * FROM Users ORDER BY UserName"
        Dim strSQLSelectDestination As String = "SELECT * FROM Users ORDER BY UserName"
        Dim rdrSource As OleDbDataReader
        Dim nRowCnt As Integer

        ' The bar maximum is the source count plus 3, so 10 users give 13, while the value only
        ' rises for users that have a UserName.
        nRowCnt = GetRowCount(TBSource, connSrc) + 3
        rdrSource = AccessReader(strSQLselectSource)
        If rdrSource.IsClosed Then Exit Sub

        If rdrSource.HasRows Then
            Dim ss As String = "10000000000000000000"
            Dim sb4int As String = ""

            For i As Int16 = 1 To 25
                sb4int = sb4int + ss
            Next i

            Dim connDes As OleDbConnection = New OleDbConnection(connDestination)
            Dim cmdDes As OleDbCommand = New OleDbCommand(strSQLSelectDestination, connDes)
            cmdDes.CommandTimeout = 30
            Dim daDest As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dsDest As DataSet
            Dim drDest As DataRow
            Dim NewUID As Integer
            Dim OldUID As Integer

            daDest.SelectCommand = cmdDes
            connDes.Open()
            dsDest = New DataSet()
            daDest.Fill(dsDest, TBDestination)
            PBar1.Value = 0
            PBar1.Maximum = nRowCnt

            Do While rdrSource.Read()
                lblImporting.Text = "Importing User Accounts..."
                lblImporting.Refresh()
                ' Rows with a null UserName are skipped entirely and do not move the progress bar.
                If Not IsDBNull(rdrSource.Item("UserName")) Then
                    PBar1.Value += 1
                    OldUID = CInt(rdrSource.Item(strUIDFieldsSource))
                    drDest = dsDest.Tables(TBDestination).NewRow()
                    drDest.BeginEdit()
                    If Not IsDBNull(rdrSource.Item("Password")) Then
                        ' The source Password column is written to UPassword.
                        drDest.Item("UPassword") = Mid$(CStr(rdrSource.Item("Password")), 1, 30)
                    End If
                    If Not IsDBNull(rdrSource.Item("UserName")) Then
                        drDest.Item("UserName") = Mid$(CStr(rdrSource.Item("UserName")), 1, 30)
                    End If
                    'set user level to max
                    Dim sblvl As String = "1" & StrDup(300, "1")
                    ' sblvl is "1" followed by StrDup(300, "1"), a run of 301 "1" characters
                    ' stored in SLevels; NoButtons, MenuButs, DropDown and ULevel also get the
                    ' same constants for every user.
                    drDest.Item("NoButtons") = 15
                    drDest.Item("MenuButs") = "000102030405060708091011121314151617181920"
                    drDest.Item("DropDown") = "010101010101010101010101010101010101010101"
                    drDest.Item("SLevels") = sblvl
                    drDest.Item("ULevel") = 1
                    drDest.EndEdit()

                    dsDest.Tables(TBDestination).Rows.Add(drDest)
                    ' The save result is ignored, so a user that fails to save is not reported in
                    ' silent mode.
                    ACCSave(dsDest, daDest, TBDestination)
                    drDest = Nothing
                End If
            Loop

            rdrSource.Close()
            connDes.Close()
        End If

        Exit Sub
Trap_Error:
        If Command$() = "WelriTia" Then
            Dim returnValue As Int16
            returnValue = MessageBox.Show(Err.Description, "Import Users", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If returnValue = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next
            ElseIf returnValue = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            Else
                Resume
            End If
        Else
            Resume Next
        End If

    End Sub


    ''' <summary>
    ''' Turns source Quick entries into QuickAssign rows, translating each entry's numeric QField
    ''' into a destination ItemType through the Select Case below. Entries whose field gets no
    ''' ItemType are dropped, and only QItem and ItemType are set on each new row.
    ''' </summary>
    Public Sub ImportMainQuick()
        On Error GoTo Trap_Error

        lblImporting.Text = "Import Quick Fields..."
        lblImporting.Refresh()

        Dim TBSource As String = "Quick"
        Dim TBDestination As String = "QuickAssign"
        Dim connDestination As String = connDesMain
        Dim connSrc As String = connSrcMain
        Dim strUIDFieldsSource As String = "QField"
        Dim nUIDSource As Integer
        Dim strSQLselectSource As String = "SELECT * FROM Quick ORDER BY QField"
        Dim strSQLSelectDestination As String = "SELECT * FROM QuickAssign ORDER BY ItemType"
        Dim rdrSource As OleDbDataReader
        Dim nRowCnt As Integer
        Dim oldfield As Integer

        nRowCnt = GetRowCount(TBSource, connSrc)
        rdrSource = AccessReader(strSQLselectSource)
        If rdrSource.IsClosed Then Exit Sub

        If rdrSource.HasRows Then
            Dim connDes As OleDbConnection = New OleDbConnection(connDestination)
            Dim cmdDes As OleDbCommand = New OleDbCommand(strSQLSelectDestination, connDes)
            cmdDes.CommandTimeout = 30
            Dim daDest As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dsDest As DataSet
            Dim ItemType As Integer
            Dim OldUID As Integer
            Dim Row As DataRow
            Dim AssignID As Guid

            daDest.SelectCommand = cmdDes
            connDes.Open()
            dsDest = New DataSet()
            daDest.Fill(dsDest, TBDestination)
            PBar1.Value = 0
            PBar1.Maximum = nRowCnt

            Do While rdrSource.Read()
                ItemType = 0
                OldUID = 0
                ' A null QField leaves OldUID at 0, which matches no Case, so that entry is
                ' skipped.
                If Not IsDBNull(rdrSource.Item(strUIDFieldsSource)) Then
                    OldUID = CInt(rdrSource.Item(strUIDFieldsSource))
                End If

                '* Equipment Manufacturer
                '* Setup Unit
                '* Building
                '* Users Field 1-4
                '* Manual Tag on Wo

                Select Case OldUID
                    ' A Case only sets ItemType when it has an assignment: 6602 gives ItemType
                    ' 4010, while 2878, 4852, 6604 and 6605 match but assign nothing, leaving 0
                    ' just like any unlisted QField.
                    Case 14041 : ItemType = 20
                    Case 2878, 4852 ' Users Fields
                    Case 4932 : ItemType = 8200
                    Case 4934 : ItemType = 8202
                    Case 4945 : ItemType = 8204
                    Case 6602 : ItemType = 4010
                    Case 6604, 6605 'Job Labor Rate Tab1
                    Case 6606 : ItemType = 16
                    Case 6607 : ItemType = 4014
                    Case 6608 : ItemType = 4016
                    Case 6663 : ItemType = 3015
                    Case 6666 : ItemType = 3025
                    ' QField 13390 maps to 4008 here and is also taken by ImportWOQuick, so its
                    ' items are written to both QuickAssign and WOQuick.
                    Case 13390 : ItemType = 4008
                    Case 14041 : ItemType = 20 'contract Category
                    Case 6617 : ItemType = 4012
                    Case 6663 : ItemType = 3015
                    Case 6666 : ItemType = 3025
                    Case 6670 : ItemType = 3010
                    Case 4833 : ItemType = 8010
                    Case 4848 : ItemType = 8020
                    Case 4846 : ItemType = 8024
                    Case 7836 : ItemType = 6004
                End Select
                ' A row is written only for a mapped field with a non-null QuickItem; PBar1 counts
                ' just these, so it can stop short of its maximum, which is the full Quick row
                ' count.
                If ItemType > 0 And Not IsDBNull(rdrSource.Item("QuickItem")) Then
                    PBar1.Value += 1
                    lblImporting.Text = "Import Quick Fields..."
                    AssignID = Guid.NewGuid()
                    Row = dsDest.Tables(TBDestination).NewRow()
                    Row.BeginEdit()
                    ' QItem is cut to 30 characters here, against 50 in ImportWOQuick.
                    Row.Item("QItem") = Mid(CStr(rdrSource.Item("QuickItem")), 1, 30)
                    Row.Item("ItemType") = ItemType
                    Row.EndEdit()
                    dsDest.Tables(TBDestination).Rows.Add(Row)
                    If ACCSave(dsDest, daDest, TBDestination) Then
                    End If
                    Row = Nothing
                End If
            Loop
            rdrSource.Close()
            connDes.Close()
        End If

        Exit Sub
Trap_Error:
        If Command$() = "WelriTia" Then
            Dim returnValue As Int16
            returnValue = MessageBox.Show(Err.Description, "Import Main Quick", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If returnValue = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next
            ElseIf returnValue = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            Else
                Resume
            End If
        Else
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Copies only the Quick entries with QField 13390 or 13391 into WOQuick on the connDesWO
    ''' destination, turning 13390 into QType 1400 and 13391 into QType 1300, with the item text cut
    ''' to 50 characters.
    ''' </summary>
    Public Sub ImportWOQuick()
        On Error GoTo Trap_Error
        lblImporting.Text = "Import Quick Fields..."
        lblImporting.Refresh()

        Dim TBSource As String = "Quick"
        Dim TBDestination As String = "WOQuick"
        Dim connDestination As String = connDesWO
        Dim connSrc As String = connSrcMain
        Dim strUIDFieldsSource As String = "QField"
        Dim nUIDSource As Integer
        Dim strSQLselectSource As String = "SELECT * FROM Quick WHERE QField = 13390 OR QField = 13391 ORDER BY QField"
        Dim strSQLSelectDestination As String = "SELECT * FROM WOQuick ORDER BY QType"
        Dim rdrSource As OleDbDataReader
        Dim nRowCnt As Integer
        Dim oldfield As Integer

        ' GetRowCount counts the whole Quick table, not just the two fields the query selects, so
        ' the bar maximum is larger than the number of rows written.
        nRowCnt = GetRowCount(TBSource, connSrc)
        rdrSource = AccessReader(strSQLselectSource)
        If rdrSource.IsClosed Then Exit Sub

        If rdrSource.HasRows Then
            Dim connDes As OleDbConnection = New OleDbConnection(connDestination)
            Dim cmdDes As OleDbCommand = New OleDbCommand(strSQLSelectDestination, connDes)
            cmdDes.CommandTimeout = 30
            Dim daDest As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dsDest As DataSet
            Dim qtype As Integer
            Dim OldUID As Integer
            Dim Row As DataRow
            Dim AssignID As Guid

            daDest.SelectCommand = cmdDes
            connDes.Open()
            dsDest = New DataSet()
            daDest.Fill(dsDest, TBDestination)
            PBar1.Value = 0
            PBar1.Maximum = nRowCnt

            Do While rdrSource.Read()
                qtype = 0
                OldUID = 0
                If Not IsDBNull(rdrSource.Item(strUIDFieldsSource)) Then
                    OldUID = CInt(rdrSource.Item(strUIDFieldsSource))
                End If

                '* Equipment Manufacturer
                '* Setup Unit
                '* Building
                '* Users Field 1-4
                '* Manual Tag on Wo

                Select Case OldUID
                    Case 13390 : qtype = 1400
                    Case 13391 : qtype = 1300
                End Select
                ' The same filter as the main quick import applies: an unmapped field or a null
                ' QuickItem writes nothing.
                If qtype > 0 And Not IsDBNull(rdrSource.Item("QuickItem")) Then
                    PBar1.Value += 1
                    lblImporting.Text = "Import Quick Fields..."
                    AssignID = Guid.NewGuid()
                    Row = dsDest.Tables(TBDestination).NewRow()
                    Row.BeginEdit()
                    Row.Item("QItem") = Mid(CStr(rdrSource.Item("QuickItem")), 1, 50)
                    Row.Item("QType") = qtype
                    Row.EndEdit()
                    dsDest.Tables(TBDestination).Rows.Add(Row)
                    If ACCSave(dsDest, daDest, TBDestination) Then
                    End If
                    Row = Nothing
                End If
            Loop
            rdrSource.Close()
            connDes.Close()
        End If

        Exit Sub
Trap_Error:
        If Command$() = "WelriTia" Then
            Dim returnValue As Int16
            returnValue = MessageBox.Show(Err.Description, "Import Main Quick", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If returnValue = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next
            ElseIf returnValue = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            Else
                Resume
            End If
        Else
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Maps POQuick entries by their numeric Type into destination POQuick rows, both sides on the
    ''' PO connections: Type 3 becomes ItemType 5002, 7 becomes 5004, 8 becomes 5018 and 10 becomes
    ''' 5000. Any other Type, or a null Item, is skipped.
    ''' </summary>
    Public Sub ImportPOQuick()
        ' Like the tools import, this one is skipped entirely when ImportPM is set.
        If ImportPM Then Exit Sub

        On Error GoTo Trap_Error
        lblImporting.Text = "Import PO Quick Fields..."
        lblImporting.Refresh()

        Dim TBSource As String = "POQuick"
        Dim TBDestination As String = "POQuick"
        Dim connDestination As String = connDesPO
        Dim connSrc As String = connSrcPO
        Dim strUIDFieldsSource As String = "Type"
        Dim nUIDSource As Integer
        Dim strSQLselectSource As String = "SELECT * FROM POQuick ORDER BY Type"
        Dim strSQLSelectDestination As String = "SELECT * FROM POQuick ORDER BY ItemType"
        Dim rdrSource As OleDbDataReader
        Dim nRowCnt As Integer
        Dim oldfield As Integer

        nRowCnt = GetRowCount(TBSource, connSrc)
        ' The reader is built on its own connection to connSrcPO rather than through AccessReader,
        ' and that connection is closed after the loop.
        Dim connSource As OleDbConnection = New OleDbConnection(connSrc)
        connSource.Open()
        rdrSource = New OleDbCommand(strSQLselectSource, connSource).ExecuteReader
        If rdrSource.IsClosed Then Exit Sub

        If rdrSource.HasRows Then
            Dim connDes As OleDbConnection = New OleDbConnection(connDestination)
            Dim cmdDes As OleDbCommand = New OleDbCommand(strSQLSelectDestination, connDes)
            cmdDes.CommandTimeout = 30
            Dim daDest As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dsDest As DataSet
            Dim qtype As Integer
            Dim OldUID As Integer
            Dim Row As DataRow
            Dim AssignID As Guid

            daDest.SelectCommand = cmdDes
            connDes.Open()
            dsDest = New DataSet()
            daDest.Fill(dsDest, TBDestination)
            PBar1.Value = 0
            PBar1.Maximum = nRowCnt

            Do While rdrSource.Read()
                qtype = 0
                OldUID = 0
                ' A null Type leaves OldUID at 0, which matches no Case, so the entry is skipped.
                If Not IsDBNull(rdrSource.Item(strUIDFieldsSource)) Then
                    OldUID = CInt(rdrSource.Item(strUIDFieldsSource))
                End If

                '* Equipment Manufacturer
                '* Setup Unit
                '* Building
                '* Users Field 1-4
                '* Manual Tag on Wo

                Select Case OldUID
                    Case 3 : qtype = 5002
                    Case 8 : qtype = 5018
                    Case 7 : qtype = 5004
                    Case 10 : qtype = 5000
                End Select
                If qtype > 0 And Not IsDBNull(rdrSource.Item("Item")) Then
                    PBar1.Value += 1
                    lblImporting.Text = "Import Quick Fields..."
                    AssignID = Guid.NewGuid()
                    Row = dsDest.Tables(TBDestination).NewRow()
                    Row.BeginEdit()
                    ' Each written row gets a fresh Guid as AssignID; no key is taken from the
                    ' source for it.
                    Row.Item("AssignID") = AssignID
                    Row.Item("QItem") = Mid(CStr(rdrSource.Item("Item")), 1, 30)
                    Row.Item("ItemType") = qtype
                    Row.EndEdit()
                    dsDest.Tables(TBDestination).Rows.Add(Row)
                    ' The save result is ignored, as in the other quick imports.
                    If ACCSave(dsDest, daDest, TBDestination) Then
                    End If
                    Row = Nothing
                End If
            Loop
            rdrSource.Close()
            connDes.Close()
        End If
        connSource.Close()

        Exit Sub
Trap_Error:
        If Command$() = "WelriTia" Then
            Dim returnValue As Int16
            returnValue = MessageBox.Show(Err.Description, "Import PO Quick", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If returnValue = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next
            ElseIf returnValue = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            Else
                Resume
            End If
        Else
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Copies company details from the first source Configuration row, in Company order, onto the
    ''' existing first row of MainSettings instead of adding a new settings row. Only non-null
    ''' source fields overwrite, with ZipCode going to Postal and PhoneNo to Telephone.
    ''' </summary>
    Public Sub ImportMainSettings()
        On Error GoTo Trap_Error

        lblImporting.Text = "Import Main Settings..."
        lblImporting.Refresh()
        Dim TBSource As String = "Configuration"
        Dim TBDestination As String = "MainSettings"
        Dim connDestination As String = connDesMain
        Dim connSrc As String = connSrcMain
        Dim SQLGetSource As String = "SELECT * FROM Configuration ORDER BY Company"
        Dim SQLGetDestination As String = "SELECT * FROM MainSettings"
        Dim nRowCnt As Integer
        Dim rdr As OleDbDataReader
        Dim drDest As DataRow
        Dim daDest As OleDbDataAdapter
        Dim dsDest As DataSet
        Dim cmdDes As OleDbCommand
        Dim connDes As OleDbConnection

        nRowCnt = GetRowCount(TBSource, connSrc)
        rdr = AccessReader(SQLGetSource)
        ' A closed reader ends the import before the destination connection is created.
        If rdr.IsClosed Then Exit Sub
        PBar1.Value = 0
        PBar1.Maximum = nRowCnt
        connDes = New OleDbConnection(connDestination)
        cmdDes = New OleDbCommand(SQLGetDestination, connDes)
        cmdDes.CommandTimeout = 30
        daDest = New OleDbDataAdapter()
        daDest.SelectCommand = cmdDes

        connDes.Open()
        dsDest = New DataSet()
        daDest.Fill(dsDest, TBDestination)

        If rdr.HasRows Then
            ' Only one source row is read; any further Configuration rows are ignored.
            rdr.Read()
            PBar1.Value += 1
            lblImporting.Text = "Import Main Settings..."
            Dim NewUID As Integer = -1
            ' Rows(0) needs MainSettings to hold at least one row already; on an empty table it
            ' raises an error that goes to Trap_Error.
            drDest = dsDest.Tables(TBDestination).Rows(0)
            drDest.BeginEdit()

            If Not IsDBNull(rdr.Item("Address1")) Then
                drDest.Item("Address1") = rdr.Item("Address1")
            End If
            If Not IsDBNull(rdr.Item("Address2")) Then
                drDest.Item("Address2") = rdr.Item("Address2")
            End If
            If Not IsDBNull(rdr.Item("City")) Then
                drDest.Item("City") = rdr.Item("City")
            End If
            If Not IsDBNull(rdr.Item("ZipCode")) Then
                drDest.Item("Postal") = rdr.Item("ZipCode")
            End If
            If Not IsDBNull(rdr.Item("PhoneNo")) Then
                drDest.Item("Telephone") = rdr.Item("PhoneNo")
            End If
            If Not IsDBNull(rdr.Item("FaxNo")) Then
                drDest.Item("FaxNo") = rdr.Item("FaxNo")
            End If
            If Not IsDBNull(rdr.Item("Company")) Then
                drDest.Item("Company") = rdr.Item("Company")
            End If

            drDest.EndEdit()
            dsDest.Tables(TBDestination).Rows.Add(drDest)
            If ACCSave(dsDest, daDest, TBDestination) Then
            End If
            drDest = Nothing
        End If

        ' Unlike the other imports, the reader and destination connection are closed here whether
        ' or not the source had rows.
        rdr.Close()
        connDes.Close()

        Exit Sub
Trap_Error:
        If Command$() = "WelriTia" Then
            Dim returnValue As Int16
            returnValue = MessageBox.Show(Err.Description, "Import Main Settings", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If returnValue = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next
            ElseIf returnValue = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            Else
                Resume
            End If
        Else
            Resume Next
        End If

    End Sub


End Module
