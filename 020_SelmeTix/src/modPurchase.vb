Module modPurchase

    ''' <summary>
    ''' Drives the whole purchase-order import, one PO at a time, so each PO's items are written
    ''' right after the PO itself gets its new key. Errors go to ErrorHandler, which also catches
    ''' errors raised inside ImportPOItems and the lookup helpers, since those have no handler of
    ''' their own.
    ''' </summary>
    Public Sub ImportPurchasing()

        ' When ImportPM is True the purchasing import is skipped before anything is touched,
        ' including the progress bars.
        If ImportPM = True Then Exit Sub
        On Error GoTo ErrorHandler

        ' PBar2 is the per-PO item bar filled by ImportPOItems; it is hidden again at the normal
        ' end and on an Abort in the error handler.
        PBar2.Visible = True

        'update database
        adCreateField(connDesPO, "POItems", "InvoiceNo", colType.adText, 40)

        If ImportPM = True Then Exit Sub
        On Error GoTo ErrorHandler
        lblImporting.Text = "Importing Purchasing Documents..."
        lblImporting.Refresh()

        Dim sql As String = "SELECT * FROM Purchase ORDER BY Date"
        Dim sqlNew As String = "SELECT * FROM Purchase ORDER BY PODate"
        Dim tbl As String = "Purchase"
        Dim tblNew As String = "Purchase"

        Dim aConn As String = connDesPO
        Dim cConn As String = connSrcPO

        ' The source row count becomes PBar1's maximum, so the bar advances one step per source PO
        ' read.
        Dim RowCount As Integer = GetRowCount(tbl, cConn)

        Dim cn As New OleDb.OleDbConnection(cConn)
        cn.Open()

        Dim cm As New OleDb.OleDbCommand(sql, cn)
        Dim dtr As OleDb.OleDbDataReader = cm.ExecuteReader

        If dtr.IsClosed = True Then Exit Sub

        Dim acc As OleDb.OleDbDataAdapter
        Dim Accn As OleDb.OleDbConnection
        Dim ds As DataSet
        Dim Acm As OleDb.OleDbCommand
        Dim RWMaster As DataRow
        Dim OldCnt As Integer
        Dim NewCnt As Integer
        Dim ACin As OleDb.OleDbCommand
        Dim lngCnt As Short

        ' With no source rows the destination database is never opened and nothing is written.
        If dtr.HasRows = True Then
            Accn = New OleDb.OleDbConnection(aConn)
            Acm = New OleDb.OleDbCommand(sqlNew, Accn)
            Acm.CommandTimeout = 30
            acc = New OleDb.OleDbDataAdapter
            acc.SelectCommand = Acm
            Accn.Open()
            ds = New DataSet
            ' Fill loads the existing destination Purchase table so that ds has the right columns
            ' for NewRow and the adapter has a select command for ACCSave to build its updates
            ' from.
            acc.Fill(ds, tblNew)
            PBar1.Value = 0
            PBar1.Maximum = RowCount

            Do While dtr.Read
                PBar1.Value += 1
                lblImporting.Text = "Importing Purchasing Documents..."

                ' Reset for every PO so a failed save can't leave the previous PO's new key in
                ' NewCnt.
                NewCnt = -1
                OldCnt = CInt(dtr.Item("POCnt"))

                'create a working record set
                RWMaster = ds.Tables(tblNew).NewRow()

                'add the data
                RWMaster.BeginEdit()
                ' Keeps the source POCnt on the new row so the old key can still be traced after
                ' the import.
                RWMaster.Item("oldID") = OldCnt
                ' A missing status is stored as 0 rather than null.
                If IsDBNull(dtr.Item("Status")) = False Then RWMaster.Item("Status") = dtr.Item("Status") Else RWMaster.Item("Status") = 0
                If IsDBNull(dtr.Item("Approval1")) = False Then RWMaster.Item("Approval1") = GetNewEmployeeUID(CInt(dtr.Item("Approval1")))
                If IsDBNull(dtr.Item("Approval2")) = False Then RWMaster.Item("Approval2") = GetNewEmployeeUID(CInt(dtr.Item("Approval2")))
                If IsDBNull(dtr.Item("Approval3")) = False Then RWMaster.Item("Approval3") = GetNewEmployeeUID(CInt(dtr.Item("Approval3")))
                If IsDBNull(dtr.Item("Buyer")) = False Then RWMaster.Item("Buyer") = GetNewEmployeeUID(CInt(dtr.Item("Buyer")))
                ' Carrier, Category, CostCenter, Project and UsedOn hold numeric POQuick codes in
                ' the source; GetPOQuick turns each code into its trimmed text, and Mid keeps at
                ' most the first 30 characters (a 42-character item is cut to 30, a 10-character
                ' one is kept whole).
                If IsDBNull(dtr.Item("Carrier")) = False Then RWMaster.Item("Carrier") = Mid(GetPOQuick(CInt(dtr.Item("Carrier"))), 1, 30)
                If IsDBNull(dtr.Item("Category")) = False Then RWMaster.Item("Category") = Mid(GetPOQuick(CInt(dtr.Item("Category"))), 1, 30)
                If IsDBNull(dtr.Item("CostCenter")) = False Then RWMaster.Item("CostCenter") = Mid(GetPOQuick(CInt(dtr.Item("CostCenter"))), 1, 30)
                If IsDBNull(dtr.Item("Project")) = False Then RWMaster.Item("Project") = Mid(GetPOQuick(CInt(dtr.Item("Project"))), 1, 30)
                If IsDBNull(dtr.Item("UsedOn")) = False Then RWMaster.Item("UsedOn") = Mid(GetPOQuick(CInt(dtr.Item("UsedOn"))), 1, 30)
                If IsDBNull(dtr.Item("Classification")) = False Then RWMaster.Item("Classification") = Mid(CStr(dtr.Item("Classification")), 1, 30)
                If IsDBNull(dtr.Item("Date")) = False Then RWMaster.Item("PODate") = dtr.Item("Date")
                ' DatePromised may be set here and then overwritten by the source Promised column
                ' further down when that column is not null.
                If IsDBNull(dtr.Item("DatePromised")) = False Then RWMaster.Item("DatePromised") = dtr.Item("DatePromised")
                If IsDBNull(dtr.Item("DateRequired")) = False Then RWMaster.Item("DateRequired") = dtr.Item("DateRequired")
                If IsDBNull(dtr.Item("Department")) = False Then RWMaster.Item("Department") = Mid(CStr(dtr.Item("Department")), 1, 30)
                ' RequesterID comes from EmployCnt here, but a non-null Requester column below
                ' replaces it, so Requester wins when both are present.
                If IsDBNull(dtr.Item("EmployCnt")) = False Then RWMaster.Item("RequesterID") = GetNewEmployeeUID(CInt(dtr.Item("EmployCnt")))
                If IsDBNull(dtr.Item("Freight")) = False Then RWMaster.Item("CostFreight") = dtr.Item("Freight")
                If IsDBNull(dtr.Item("InvoiceNo")) = False Then RWMaster.Item("InvoiceNo") = Mid(CStr(dtr.Item("InvoiceNo")), 1, 25)
                ' A null MailTo becomes a single space instead of staying null.
                If IsDBNull(dtr.Item("MailTo")) = False Then RWMaster.Item("MailTo") = Trim(CStr(dtr.Item("MailTo"))) Else RWMaster.Item("MailTo") = " "
                If IsDBNull(dtr.Item("OrderDate")) = False Then RWMaster.Item("DateOrdered") = dtr.Item("OrderDate")
                If IsDBNull(dtr.Item("OtherCosts")) = False Then RWMaster.Item("CostOther") = dtr.Item("OtherCosts")
                If IsDBNull(dtr.Item("PONum")) = False Then RWMaster.Item("PONum") = Mid(CStr(dtr.Item("PONum")), 1, 25)
                If IsDBNull(dtr.Item("POPrinted")) = False Then RWMaster.Item("POPrinted") = dtr.Item("POPrinted")
                If IsDBNull(dtr.Item("Priority")) = False Then RWMaster.Item("Priority") = Mid(CStr(dtr.Item("Priority")), 1, 30)
                If IsDBNull(dtr.Item("Promised")) = False Then RWMaster.Item("DatePromised") = dtr.Item("Promised")
                If IsDBNull(dtr.Item("Received")) = False Then RWMaster.Item("DateCompleted") = dtr.Item("Received")
                If IsDBNull(dtr.Item("ReqNotes")) = False Then RWMaster.Item("ReqNotes") = dtr.Item("ReqNotes")
                If IsDBNull(dtr.Item("ReqPrinted")) = False Then RWMaster.Item("ReqPrinted") = dtr.Item("ReqPrinted")
                If IsDBNull(dtr.Item("Requester")) = False Then RWMaster.Item("RequesterID") = GetNewEmployeeUID(CInt(dtr.Item("Requester")))
                If IsDBNull(dtr.Item("SentEmail")) = False Then RWMaster.Item("SentEmail") = dtr.Item("SentEmail")
                If IsDBNull(dtr.Item("ShipTo")) = False Then RWMaster.Item("ShipTo") = dtr.Item("ShipTo")
                If IsDBNull(dtr.Item("Supplier")) = False Then RWMaster.Item("Supplier") = Mid(CStr(dtr.Item("Supplier")), 1, 30)
                If IsDBNull(dtr.Item("Tax")) = False Then RWMaster.Item("CostTaxes") = dtr.Item("Tax")
                If IsDBNull(dtr.Item("Taxable")) = False Then RWMaster.Item("Taxable") = dtr.Item("Taxable")
                If IsDBNull(dtr.Item("TotalCost")) = False Then RWMaster.Item("CostTotal") = dtr.Item("TotalCost")
                If IsDBNull(dtr.Item("Type")) = False Then RWMaster.Item("DocType") = dtr.Item("Type")
                If IsDBNull(dtr.Item("UseEmail")) = False Then RWMaster.Item("UseEmail") = dtr.Item("UseEmail")
                If IsDBNull(dtr.Item("User1")) = False Then RWMaster.Item("User1") = Mid(CStr(dtr.Item("User1")), 1, 30)
                If IsDBNull(dtr.Item("User2")) = False Then RWMaster.Item("User2") = Mid(CStr(dtr.Item("User2")), 1, 30)
                If IsDBNull(dtr.Item("User3")) = False Then RWMaster.Item("User3") = Mid(CStr(dtr.Item("User3")), 1, 30)
                If IsDBNull(dtr.Item("User4")) = False Then RWMaster.Item("User4") = Mid(CStr(dtr.Item("User4")), 1, 30)
                ' Vendor is a source contact key; GetNewContactUID translates it into the
                ' destination contact key.
                If IsDBNull(dtr.Item("Vendor")) = False Then RWMaster.Item("VendorID") = GetNewContactUID(CInt(dtr.Item("Vendor")))
                RWMaster.EndEdit()

                'append the record
                ds.Tables(tblNew).Rows.Add(RWMaster)

                ' Only when the save succeeds is the new key read and the items copied, so a PO
                ' that fails to save gets no items. @@IDENTITY returns the last autonumber
                ' generated on Accn, so it matches this PO only if ACCSave inserted through that
                ' same connection.
                If ACCSave(ds, acc, tblNew) = True Then
                    ACin = New OleDb.OleDbCommand("SELECT @@IDENTITY", Accn)
                    NewCnt = ACin.ExecuteScalar
                    ImportPOItems(OldCnt, NewCnt)
                End If

                ' The row now belongs to the table, so dropping this reference does not remove it.
                RWMaster = Nothing

            Loop

            ' Reader and both connections are closed only on this path; the error handler's Abort
            ' branch leaves them open.
            dtr.Close()
            Accn.Close()
            cn.Close()

        End If
        PBar2.Visible = False
        Exit Sub

ErrorHandler:
        ' Command() is the program's command line. Only with DevTrace does an error show
        ' Abort/Retry/Ignore: Ignore continues after the failing statement, Retry runs it again
        ' and Abort hides PBar2 and leaves. Without it every error is silently skipped with Resume
        ' Next, and an error inside ImportPOItems resumes at the statement after that call here.
        If Command() = "DevTrace" Then
            lngCnt = CShort(MessageBox.Show(Err.Description, "Import Purchasing", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error))
            If lngCnt = vbIgnore Then Resume Next
            If lngCnt = vbAbort Then
                PBar2.Visible = False
                Exit Sub
            Else
                Resume
            End If
        Else
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Copies the line items of one source PO (oldID is the source POCnt) into the destination
    ''' POItems table, linking each one to NewID, the destination key of the PO just saved.
    ''' </summary>
    Private Sub ImportPOItems(ByVal oldID As Integer, ByVal NewID As Integer)

        Dim sql As String = ""
        Dim sqlNew As String = ""
        Dim Accn As OleDb.OleDbConnection
        Dim NewPartCnt As Integer
        Dim dtr As OleDb.OleDbDataReader
        Dim tbl As String = ""
        Dim tblNew As String = ""
        Dim conn As String = ""
        Dim cConn As String = ""
        Dim NewCnt As String = ""

        NewPartCnt = -1

        'define the select statement
        sql = "SELECT * FROM POItems WHERE POCnt = " & oldID & " ORDER BY PartNo"
        sqlNew = "SELECT * FROM POItems ORDER BY PartNo"

        tbl = "POItems"
        tblNew = "POItems"

        'define the connection
        conn = connDesPO
        cConn = connSrcPO

        Dim cn As New OleDb.OleDbConnection(cConn)
        'open the database connection
        Try
            ' If the source can't be opened this PO's items are skipped and no message is shown.
            cn.Open()
        Catch ex As Exception
            Dim es As String = ex.Message & vbNewLine & vbNewLine & sql & vbNewLine & vbNewLine & cConn
            cn.Close()
            Exit Sub
        End Try

        'create the new command object
        Dim cm As New OleDb.OleDbCommand(sql, cn)

        'get a data reader
        dtr = cm.ExecuteReader

        If dtr.IsClosed = True Then Exit Sub
        If IsNothing(dtr) = True Then Exit Sub

        'update the progress bar if it isnt already full
        Dim Rowcount As Integer
        Dim acc As OleDb.OleDbDataAdapter
        Dim Accon As OleDb.OleDbConnection
        Dim ds As DataSet
        Dim ACm As OleDb.OleDbCommand
        Dim RWMaster As DataRow
        Dim lngCnt As Integer

        If dtr.HasRows = True Then

            ' The item count per PO is not looked up, so the bar uses a fixed maximum of 50, and
            ' the check inside the loop stops it at 50 for POs with more items.
            RowCount = 50
            PBar2.Value = 0
            PBar2.Maximum = RowCount

            Accon = New OleDb.OleDbConnection(conn)
            ACm = New OleDb.OleDbCommand(sqlNew, Accon)
            ACm.CommandTimeout = 30
            acc = New OleDb.OleDbDataAdapter
            acc.SelectCommand = ACm
            Accon.Open()
            ds = New DataSet
            ' Fills ds with the whole destination POItems table on every call, giving NewRow and
            ' ACCSave the table's columns to work with.
            acc.Fill(ds, tblNew)

            Do Until dtr.Read = False

                If PBar2.Value < 50 Then
                    PBar2.Value += 1
                    PBar2.Refresh()
                End If

                ' -1 marks "no part"; it is reset for every item so one item's part is never
                ' carried into the next.
                NewPartCnt = -1
                ' PartCnt is a source part key; GetNewPartUID gives the destination part key.
                If IsDBNull(dtr("PartCnt")) = False Then NewPartCnt = GetNewPartUID(CInt(dtr("PartCnt")))

                'create a working record set
                RWMaster = ds.Tables(tblNew).NewRow()

                'add the data
                RWMaster.BeginEdit()
                lngCnt = -1
                ' Every item is linked to the new PO key, not the source POCnt.
                RWMaster.Item("PO_ID") = NewID
                ' PartID is written only when a part key was found, so items without a part keep
                ' the new row's default.
                If NewPartCnt > -1 Then RWMaster.Item("PartID") = NewPartCnt
                If IsDBNull(dtr.Item("Account")) = False Then RWMaster.Item("Account") = Mid(CStr(dtr.Item("Account")), 1, 30)
                If IsDBNull(dtr.Item("Completed")) = False Then RWMaster.Item("Completed") = dtr.Item("Completed")
                ' The date is copied only when it is both non-null and readable as a date;
                ' otherwise PODate keeps the new row's default.
                If IsDBNull(dtr.Item("Date")) = False Then If IsDate(dtr.Item("Date")) = True Then RWMaster.Item("PODate") = dtr.Item("Date")
                If IsDBNull(dtr.Item("Description")) = False Then RWMaster.Item("Description") = dtr.Item("Description")
                If IsDBNull(dtr.Item("PartNo")) = False Then RWMaster.Item("PartNo") = dtr.Item("PartNo")
                If IsDBNull(dtr.Item("Qty")) = False Then RWMaster.Item("Qty") = dtr.Item("Qty")
                If IsDBNull(dtr.Item("QtyReceived")) = False Then RWMaster.Item("QtyReceived") = dtr.Item("QtyReceived")
                If IsDBNull(dtr.Item("Unit")) = False Then RWMaster.Item("UnitType") = dtr.Item("Unit")
                If IsDBNull(dtr.Item("UnitCost")) = False Then RWMaster.Item("UnitPrice") = dtr.Item("UnitCost")
                RWMaster.EndEdit()

                'append the record
                ds.Tables(tblNew).Rows.Add(RWMaster)

                ' Each item is saved on its own right after it is added; a failed save is not
                ' acted on and the loop goes on to the next item.
                If ACCSave(ds, acc, tblNew) = True Then
                End If

            Loop

        End If

        ' Closes the source reader and connection; the destination connection Accon is not closed
        ' here.
        dtr.Close()
        cn.Close()

    End Sub

    ''' <summary>
    ''' Copies BlanketPO rows from the source into the destination with the same read, map, add and
    ''' save cycle as ImportPurchasing, but without reading back new keys or copying child rows. Its
    ''' error handler works like ImportPurchasing's but never touches PBar2.
    ''' </summary>
    Public Sub ImportBlanketPOs()

        ' Skipped entirely when ImportPM is True, just like the PO import.
        If ImportPM = True Then Exit Sub
        On Error GoTo ErrorHandler
        lblImporting.Text = "Importing Blanket POs..."
        lblImporting.Refresh()

        Dim sql As String = "SELECT * FROM BlanketPO ORDER BY Date"
        Dim sqlNew As String = "SELECT * FROM BlanketPO ORDER BY DateOpen"
        Dim tbl As String = " BlanketPO"
        Dim tblNew As String = " BlanketPO"

        Dim aConn As String = connDesPO
        Dim cConn As String = connSrcPO

        Dim RowCount As Integer = GetRowCount(tbl, cConn)

        Dim cn As New OleDb.OleDbConnection(cConn)
        cn.Open()

        Dim cm As New OleDb.OleDbCommand(sql, cn)
        Dim dtr As OleDb.OleDbDataReader = cm.ExecuteReader

        If dtr.IsClosed = True Then Exit Sub

        Dim acc As OleDb.OleDbDataAdapter
        Dim Accn As OleDb.OleDbConnection
        Dim ds As DataSet
        Dim Acm As OleDb.OleDbCommand
        Dim RWMaster As DataRow
        Dim OldCnt As Integer
        Dim NewCnt As Integer
        Dim ACin As OleDb.OleDbCommand
        Dim lngCnt As Short

        If dtr.HasRows = True Then
            Accn = New OleDb.OleDbConnection(aConn)
            Acm = New OleDb.OleDbCommand(sqlNew, Accn)
            Acm.CommandTimeout = 30
            acc = New OleDb.OleDbDataAdapter
            acc.SelectCommand = Acm
            Accn.Open()
            ds = New DataSet
            acc.Fill(ds, tblNew)
            PBar1.Value = 0
            PBar1.Maximum = RowCount

            Do While dtr.Read
                PBar1.Value += 1
                lblImporting.Text = "Importing Blanket POs..."

                NewCnt = -1
                ' BlanketCnt is the source key; it is kept in oldID, which is what
                ' GetNewBlanketUID searches on.
                OldCnt = CInt(dtr.Item("BlanketCnt"))

                'create a working record set
                RWMaster = ds.Tables(tblNew).NewRow()

                'add the data
                RWMaster.BeginEdit()
                RWMaster.Item("oldID") = OldCnt
                If IsDBNull(dtr.Item("Amount")) = False Then RWMaster.Item("Amount") = dtr.Item("Amount")
                If IsDBNull(dtr.Item("Balance")) = False Then RWMaster.Item("Balance") = dtr.Item("Balance")
                ' The source Closed and Date columns are mapped to DateClosed and DateOpened.
                If IsDBNull(dtr.Item("Closed")) = False Then RWMaster.Item("DateClosed") = dtr.Item("Closed")
                If IsDBNull(dtr.Item("Date")) = False Then RWMaster.Item("DateOpened") = dtr.Item("Date")
                If IsDBNull(dtr.Item("Notes")) = False Then RWMaster.Item("Notes") = dtr.Item("Notes")
                ' PONum is cut to 25 characters and Supplier to 30, the same limits the PO import
                ' uses.
                If IsDBNull(dtr.Item("PONum")) = False Then RWMaster.Item("PONum") = Mid(CStr(dtr.Item("PONum")), 1, 25)
                If IsDBNull(dtr.Item("Status")) = False Then RWMaster.Item("Status") = dtr.Item("Status")
                If IsDBNull(dtr.Item("Supplier")) = False Then RWMaster.Item("Supplier") = Mid(CStr(dtr.Item("Supplier")), 1, 30)
                If IsDBNull(dtr.Item("Vendor")) = False Then RWMaster.Item("VendorID") = GetNewContactUID(CInt(dtr.Item("Vendor")))
                RWMaster.EndEdit()

                'append the record
                ds.Tables(tblNew).Rows.Add(RWMaster)

                ' The save result is not used; a failed save just moves on to the next blanket PO.
                If ACCSave(ds, acc, tblNew) = True Then
                End If

                RWMaster = Nothing

            Loop

            dtr.Close()
            Accn.Close()
            cn.Close()

        End If
        Exit Sub

ErrorHandler:
        If Command() = "DevTrace" Then
            lngCnt = CShort(MessageBox.Show(Err.Description, "Import Blanket POs", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error))
            If lngCnt = vbIgnore Then Resume Next
            If lngCnt = vbAbort Then
                Exit Sub
            Else
                Resume
            End If
        Else
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Turns a source blanket key into the destination BlanketID by finding the row whose oldID was
    ''' set to it during ImportBlanketPOs. For example, if source blanket 17 was saved as BlanketID
    ''' 203, passing 17 returns 203. The result is -1 when there is no such row or the destination
    ''' can't be opened.
    ''' </summary>
    Public Function GetNewBlanketUID(ByVal OldCntNo As Integer) As Integer

        Dim sql As String
        Dim conn As String
        Dim cn As OleDb.OleDbConnection
        Dim cm As OleDb.OleDbCommand
        Dim dtr As OleDb.OleDbDataReader
        Dim NewUID As Integer

        NewUID = -1
        ' OldCntNo is an Integer, so it is concatenated into the SQL as a plain number. If several
        ' rows share the oldID, ordering by PONum decides that the one with the lowest PONum is
        ' returned.
        sql = "SELECT oldID, BlanketID, PONum FROM BlanketPO WHERE oldID = " & OldCntNo & " ORDER BY PONum"
        conn = connDesPO
        cn = New OleDb.OleDbConnection(conn)

        'open the database connection
        Try
            cn.Open()
        Catch ex As Exception
            ' The error is only shown with DevTrace on the command line; otherwise the failure
            ' just returns -1.
            If Command() = "DevTrace" Then
                Dim es As String = ex.Message & "(Open Connection)" & vbNewLine & vbNewLine & sql & vbNewLine & vbNewLine & conn
                MessageBox.Show(es, "Get Blanket UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            cn.Close()
            Return NewUID
        End Try

        'create the new command object
        cm = New OleDb.OleDbCommand(sql, cn)
        dtr = cm.ExecuteReader

        If dtr.HasRows = True Then
            'disply the data
            dtr.Read()
            NewUID = CInt(dtr.Item("BlanketID"))
        End If

        dtr.Close()
        cn.Close()

        Return NewUID

    End Function

    ''' <summary>
    ''' Looks up a POQuick code in the source database and returns its Item text trimmed of spaces,
    ''' or an empty string when the code isn't found or the connection fails. ImportPurchasing uses
    ''' it to turn coded fields into text and cuts the result to 30 characters.
    ''' </summary>
    Private Function GetPOQuick(ByVal UID As Integer) As String

        Dim sql As String
        Dim conn As String
        Dim cn As OleDb.OleDbConnection
        Dim cm As OleDb.OleDbCommand
        Dim dtr As OleDb.OleDbDataReader
        Dim strItem As String

        strItem = ""
        ' UID is an Integer, so the WHERE clause always gets a plain number.
        sql = "Select * FROM POQuick WHERE QWKCnt = " & UID.ToString
        conn = connSrcPO
        cn = New OleDb.OleDbConnection(conn)

        'open the database connection
        Try
            cn.Open()
        Catch ex As Exception
            ' As in GetNewBlanketUID, the error is only shown when the program was started with
            ' DevTrace.
            If Command() = "DevTrace" Then
                Dim es As String = ex.Message & "(Open Connection)" & vbNewLine & vbNewLine & sql & vbNewLine & vbNewLine & conn
                MessageBox.Show(es, "Get POQuick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            cn.Close()
            Return strItem
        End Try

        'create the new command object
        cm = New OleDb.OleDbCommand(sql, cn)
        dtr = cm.ExecuteReader

        If dtr.HasRows = True Then
            ' Only the first matching row is used if the code appears more than once.
            dtr.Read()
            strItem = Trim(CStr(dtr.Item("Item")))
        End If

        dtr.Close()
        cn.Close()

        Return strItem

    End Function

End Module
