' Copies part records from a source database into the destination Inventory table, then copies
' each part's cost history, attachments and movement history. After that it copies part
' substitutions. ImportInventory drives the work. It saves one part at a time through ACCSave,
' reads the new autonumber with SELECT @@IDENTITY, and hands the old PartCnt and the new key to
' the child importers. DoPartSubs runs only after the whole parts loop and fills its keys through
' GetNewPartUID. Progress is shown in lblImporting and PBar1, and each importer except GetPartInfo
' returns at once when ImportPM is set.
Imports System.Data.OleDb
Module modInventory
    Public Sub ImportInventory()
        If ImportPM Then Exit Sub

        On Error GoTo errHandler
        ' The destination Date columns are renamed before any child import runs, because
        ' ImportPartsCosts and ImportPartsMove order by and write to CostDate and ActDate. An
        ' error here jumps to errHandler, which outside debug mode resumes with the next line.
        adoxRenameField(connDesMain, "Parts_Move", "Date", "ActDate")
        adoxRenameField(connDesMain, "Parts_Costs", "Date", "CostDate")

        lblImporting.Text = "Importing Parts and Inventory..."
        lblImporting.Refresh()

        Dim SQL As String = "SELECT * FROM Parts ORDER BY Description"
        Dim Str2 As String = "SELECT * FROM Inventory ORDER BY Description"


        Dim tblDes As String = "Parts"
        Dim tblName As String = "Inventory"
        ' TotalRows counts the source Parts table and becomes the progress bar maximum. PBar1 then
        ' steps once per row read.
        Dim TotalRows As Integer = GetRowCount(tblDes, connSrcMain)
        Dim rMS As OleDbDataReader = AccessReader(SQL)
        ' A closed reader cannot be read, so the import stops here and DoPartSubs is skipped as
        ' well.
        If rMS.IsClosed Then Exit Sub

        If rMS.HasRows Then
            Dim accCN As New OleDbConnection(connDesMain)
            Dim accCmd As New OleDbCommand(Str2, accCN)
            accCmd.CommandTimeout = 30
            Dim ACCADAP As New OleDbDataAdapter
            ACCADAP.SelectCommand = accCmd
            accCN.Open()

            Dim accDS As New DataSet
            ' The whole destination Inventory table is loaded into accDS. New rows are appended to
            ' it and ACCSave is given the DataSet, adapter and table name to write them.
            ACCADAP.Fill(accDS, tblName)

            PBar1.Value = 0
            PBar1.Maximum = TotalRows
            Dim newUID As Integer
            Dim OldUID As Integer
            While rMS.Read
                PBar1.Value += 1
                lblImporting.Text = "Importing Parts and Inventory..."
                newUID = -1
                OldUID = rMS("PartCnt")

                Dim accDR As DataRow
                accDR = accDS.Tables(tblName).NewRow()
                accDR.BeginEdit()
                ' The source PartCnt is kept in oldID so GetPartInfo can later find the imported
                ' row by its old number.
                accDR("oldID") = OldUID
                ImportRTF(rMS, accDR, "Notes")
                ' Mid(text, 1, n) keeps at most the first n characters. For example, a
                ' 45-character Description at the line below keeps its first 40, and a
                ' 12-character Account is copied whole.
                If Not IsDBNull(rMS("Account")) Then accDR("Account") = Mid(rMS("Account"), 1, 30)
                If Not IsDBNull(rMS("ActivityType")) Then accDR("ActivityType") = Mid(rMS("ActivityType"), 1, 30)
                If Not IsDBNull(rMS("Class")) Then accDR("Classification") = Mid(rMS("Class"), 1, 30)

                If Not IsDBNull(rMS("Description")) Then accDR("Description") = Mid(rMS("Description"), 1, 40)
                If Not IsDBNull(rMS("Discontinued")) Then accDR("Discontinue") = rMS("Discontinued")
                If Not IsDBNull(rMS("Equipment")) Then accDR("EquipmentName") = Mid(rMS("Equipment"), 1, 40)
                If Not IsDBNull(rMS("InStockQty")) Then accDR("InStockQty") = rMS("InStockQty")
                If Not IsDBNull(rMS("ItemsUnit")) Then accDR("ItemUnit") = rMS("ItemsUnit")
                If Not IsDBNull(rMS("LastActivity")) Then accDR("LastActivity") = Mid(rMS("LastActivity"), 1, 30)
                If Not IsDBNull(rMS("Manufacturer")) Then accDR("Manufacturer") = Mid(rMS("Manufacturer"), 1, 40)
                If Not IsDBNull(rMS("MaxLevel")) Then accDR("MaxLevel") = rMS("MaxLevel")
                If Not IsDBNull(rMS("MinLevel")) Then accDR("MinLevel") = rMS("MinLevel")
                If Not IsDBNull(rMS("OnOrder")) Then accDR("OnOrder") = rMS("OnOrder")
                If Not IsDBNull(rMS("PartID")) Then accDR("Reference") = Mid(rMS("PartID"), 1, 30)
                If Not IsDBNull(rMS("PartNo")) Then accDR("PartNo") = Mid(rMS("PartNo"), 1, 40)
                If Not IsDBNull(rMS("PartPict")) Then accDR("Picture") = rMS("PartPict")
                If Not IsDBNull(rMS("Reorder")) Then accDR("Reorder") = rMS("Reorder")
                If Not IsDBNull(rMS("Selected")) Then accDR("Selected") = rMS("Selected")
                If Not IsDBNull(rMS("SellPrice")) Then accDR("SellPrice") = rMS("SellPrice")
                If Not IsDBNull(rMS("Specs")) Then accDR("Specs") = rMS("Specs")
                If Not IsDBNull(rMS("Storage")) Then accDR("StorageLocation") = Mid(rMS("Storage"), 1, 40)
                If Not IsDBNull(rMS("UnitPrice")) Then accDR("UnitPrice") = rMS("UnitPrice")
                If Not IsDBNull(rMS("UnitType")) Then accDR("UnitType") = Mid(rMS("UnitType"), 1, 30)
                If Not IsDBNull(rMS("Vendor")) Then accDR("Vendor") = Mid(rMS("Vendor"), 1, 40)
                ' The vendor number is not copied as is; it is translated through GetNewContactUID
                ' before being stored in VendorID.
                If Not IsDBNull(rMS("VendorCnt")) Then accDR("VendorID") = GetNewContactUID(rMS("VendorCnt"))
                accDR.EndEdit()

                accDS.Tables(tblName).Rows.Add(accDR)
                ' Child records are imported only when ACCSave reports success. @@IDENTITY returns
                ' the last autonumber created on accCN, and that value becomes newUID, the parent
                ' key passed to the three child importers.
                If ACCSave(accDS, ACCADAP, tblName) Then
                    Dim Cmd As OleDbCommand = New OleDbCommand("SELECT @@IDENTITY", accCN)
                    newUID = Cmd.ExecuteScalar
                    ' Costs, attachments and movements each receive the same pair: the source
                    ' PartCnt, used to find child rows, and the new key, written as their parent.
                    ImportPartsCosts(OldUID, newUID)
                    ImportAttachments(OldUID, newUID, mParts)
                    ImportPartsMove(OldUID, newUID)
                End If
                accDR = Nothing
            End While
            accCN.Close()

        End If
        rMS.Close()

        'Parts Subs
        DoPartSubs()

        Exit Sub
errHandler:
        ' When the program is started with the ImportDebug command line, the error is shown with
        ' Abort/Retry/Ignore. Ignore continues with the next statement, Abort leaves the sub
        ' without closing rMS or running DoPartSubs, and Retry (Case Else) runs the failing
        ' statement again. Without that flag, every error is passed over with Resume Next.
        If Command() = "ImportDebug" Then
            Select Case MessageBox.Show(Err.Description, "Import Inventory", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
                Case Windows.Forms.DialogResult.Ignore
                    Resume Next
                Case Windows.Forms.DialogResult.Abort
                    Exit Sub
                Case Else
                    Resume
            End Select
        Else
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Reads the first Parts2 row for the old part number and copies its barcode fields into dr.
    ''' Fields that are null in the source leave dr unchanged.
    ''' </summary>
    Private Sub ImportParts2(oldID As Integer, ByRef dr As DataRow)
        On Error GoTo errHandler
        Dim SQL As String = "SELECT * FROM Parts2 WHERE PartCnt = '" & oldID.ToString & "' ORDER BY PartCnt"
        Dim Des As String = "Parts2"
        Dim rMS As OleDbDataReader = AccessReader(SQL)

        If rMS.HasRows Then
            rMS.Read()
            If Not IsDBNull(rMS("BarCode")) Then dr("BarCode") = rMS("BarCode")
            If Not IsDBNull(rMS("BarText")) Then dr("BarcodeText") = rMS("BarText")
        End If

' Normal flow also falls through this label, so the reader is closed both after success and after
' an error.
errHandler:
        rMS.Close()
    End Sub

    ''' <summary>
    ''' Copies substitution rows, rewriting both the owning part and the substitute part to
    ''' destination keys. Each row is saved as soon as it is built.
    ''' </summary>
    Private Sub DoPartSubs()

        If ImportPM Then Exit Sub


        Dim SQL As String = "SELECT * FROM Parts_Subs ORDER BY PartCnt"
        Dim Str As String = "SELECT * FROM Parts_Subs ORDER BY Description"


        Dim tblDes As String = "Parts_Subs"
        Dim tblName As String = "Parts_Subs"
        Dim TotalRows As Integer = GetRowCount(tblDes, connSrcMain)
        Dim rMS As OleDbDataReader = AccessReader(SQL)
        If rMS.IsClosed Then Exit Sub

        If rMS.HasRows Then
            Dim accCN As New OleDbConnection(connDesMain)
            Dim accCmd As New OleDbCommand(Str, accCN)
            accCmd.CommandTimeout = 30
            Dim ACCADAP As New OleDbDataAdapter
            ACCADAP.SelectCommand = accCmd
            accCN.Open()
            Dim accDS As New DataSet
            ACCADAP.Fill(accDS, tblName)

            lblImporting.Text = "Importing Parts substitutions..."
            PBar1.Value = 0
            PBar1.Maximum = TotalRows
            Dim newUID As Integer = -1
            ' OldUID and CUID start with different values so the first row always triggers a
            ' lookup.
            Dim OldUID As Integer = -33
            Dim CUID As Integer = -22

            Do While rMS.Read
                PBar1.Value += 1
                lblImporting.Text = "Importing Parts substitutions..."

                Dim accDR As DataRow
                OldUID = rMS("PartCnt")
                ' Rows come ordered by PartCnt, so consecutive rows for one part reuse newUID. For
                ' PartCnt values 5, 5, 7, GetNewPartUID is called for 5 and then for 7 only.
                If OldUID <> CUID Then
                    newUID = GetNewPartUID(rMS("PartCnt"))
                End If
                CUID = OldUID
                accDR = accDS.Tables(tblName).NewRow()
                accDR.BeginEdit()
                accDR("PartCnt") = newUID
                ' Unlike PartCnt, SubID is looked up on every row because substitutes differ from
                ' row to row.
                If Not IsDBNull(rMS("SubPart")) Then accDR("SubID") = GetNewPartUID(rMS("SubPart"))
                If Not IsDBNull(rMS("Description")) Then accDR("Description") = Mid(rMS("Description"), 1, 50)
                If Not IsDBNull(rMS("PartID")) Then accDR("Reference") = Mid(rMS("PartID"), 1, 50)
                accDR.EndEdit()

                accDS.Tables(tblName).Rows.Add(accDR)
                ' The result of ACCSave is not checked here; a row that fails to save does not
                ' stop the loop.
                ACCSave(accDS, ACCADAP, tblName)

                accDR = Nothing
            Loop
            accCN.Close()

        End If
        rMS.Close()

    End Sub

    ''' <summary>
    ''' Copies the cost rows of one source part, setting ParentID on each to NewID. The source query
    ''' orders by the original Date column, while the destination query uses CostDate, which exists
    ''' only after the rename at the start of ImportInventory.
    ''' </summary>
    Private Sub ImportPartsCosts(oldID As Integer, NewID As Integer)
        If ImportPM Then Exit Sub

        Dim sql As String = "SELECT * FROM Parts_Costs WHERE PartCnt = " & oldID & " ORDER BY Date"
        Dim Str As String = "SELECT * FROM Parts_Costs ORDER BY CostDate"
        Dim tblDes As String = "Parts_Costs"
        Dim tblName As String = "Parts_Costs"
        Dim connDes As String = connDesMain
        Dim connSrc As String = connSrcMain

        Dim scn As New OleDb.OleDbConnection(connSrc)
        Try
            ' This opens its own source connection rather than using AccessReader. If opening
            ' fails, a message is shown only in ImportDebug mode and the sub exits.
            scn.Open()
        Catch ex As Exception
            If Command() = "ImportDebug" Then MessageBox.Show(ex.Message & vbCrLf & vbCrLf & sql & vbCrLf & vbCrLf & connSrc, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim scmd As New OleDb.OleDbCommand(sql, scn)
        Dim sRS As OleDbDataReader = scmd.ExecuteReader
        If sRS.IsClosed Then Exit Sub
        If IsNothing(sRS) Then Exit Sub

        If sRS.HasRows Then
            Dim accCN As New OleDbConnection(connDes)
            Dim accCmd As New OleDbCommand(Str, accCN)
            accCmd.CommandTimeout = 30
            Dim ACCADAP As New OleDbDataAdapter
            ACCADAP.SelectCommand = accCmd
            accCN.Open()
            Dim accDS As New DataSet
            ACCADAP.Fill(accDS, tblName)

            Dim accDR As DataRow

            Dim ContactUID As Integer
            While sRS.Read

                accDR = accDS.Tables(tblName).NewRow()

                accDR.BeginEdit()
                accDR("ParentID") = NewID
                If Not IsDBNull(sRS("ContactCnt")) Then
                    ContactUID = GetNewContactUID(sRS("ContactCnt"))
                    ' VendorID and ContactCnt are set only when the lookup returns 0 or more; any
                    ' negative result leaves both fields empty.
                    If ContactUID > -1 Then accDR("VendorID") = ContactUID
                    If ContactUID > -1 Then accDR("ContactCnt") = ContactUID
                End If
                ' The source Date value is written to the renamed CostDate column.
                If Not IsDBNull(sRS("Date")) Then accDR("CostDate") = sRS("Date")
                If Not IsDBNull(sRS("Qty")) Then accDR("Qty") = sRS("Qty")
                If Not IsDBNull(sRS("UnitCost")) Then accDR("UnitCost") = sRS("UnitCost")
                If Not IsDBNull(sRS("Vendor")) Then accDR("VendorName") = sRS("Vendor")
                accDR.EndEdit()

                accDS.Tables(tblName).Rows.Add(accDR)
                ACCSave(accDS, ACCADAP, tblName)

            End While
            accCN.Close()

        End If
        sRS.Close()
        scn.Close()

    End Sub

    ''' <summary>
    ''' Copies the movement rows of one source part under NewID, in the same way as
    ''' ImportPartsCosts. It reads the source Date column and writes to the renamed ActDate column.
    ''' </summary>
    Private Sub ImportPartsMove(oldID As Integer, NewID As Integer)
        If ImportPM Then Exit Sub

        Dim sql As String = "SELECT * FROM Parts_Move WHERE PartCnt = " & oldID & " ORDER BY Date"
        Dim Str As String = "SELECT * FROM Parts_Move ORDER BY ActDate"
        Dim tblDes As String = "Parts_Move"
        Dim tblName As String = "Parts_Move"
        Dim connDes As String = connDesMain
        Dim connSrc As String = connSrcMain

        Dim scn As New OleDb.OleDbConnection(connSrc)
        Try
            scn.Open()
        Catch ex As Exception
            If Command() = "ImportDebug" Then MessageBox.Show(ex.Message & vbCrLf & vbCrLf & sql & vbCrLf & vbCrLf & connSrc, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim scmd As New OleDb.OleDbCommand(sql, scn)
        Dim sRS As OleDbDataReader = scmd.ExecuteReader
        If sRS.IsClosed Then Exit Sub
        If IsNothing(sRS) Then Exit Sub

        If sRS.HasRows Then
            Dim accCN As New OleDbConnection(connDes)
            Dim accCmd As New OleDbCommand(Str, accCN)
            accCmd.CommandTimeout = 30
            Dim ACCADAP As New OleDbDataAdapter
            ACCADAP.SelectCommand = accCmd
            accCN.Open()
            Dim accDS As New DataSet
            ACCADAP.Fill(accDS, tblName)

            Dim accDR As DataRow

            While sRS.Read

                accDR = accDS.Tables(tblName).NewRow()

                accDR.BeginEdit()
                accDR("ParentID") = NewID
                ' ActivityType is cut to 20 characters, while UserName and Account are cut to 30.
                If Not IsDBNull(sRS("ActivityType")) Then accDR("ActivityType") = Mid(sRS("ActivityType"), 1, 20)
                If Not IsDBNull(sRS("Date")) Then accDR("ActDate") = sRS("Date")
                If Not IsDBNull(sRS("Qty")) Then accDR("Qty") = sRS("Qty")
                If Not IsDBNull(sRS("UserName")) Then accDR("UserName") = Mid(sRS("UserName"), 1, 30)
                If Not IsDBNull(sRS("Acct")) Then accDR("Account") = Mid(sRS("Acct"), 1, 30)
                accDR.EndEdit()

                accDS.Tables(tblName).Rows.Add(accDR)
                ACCSave(accDS, ACCADAP, tblName)

            End While
            accCN.Close()

        End If
        sRS.Close()
        scn.Close()


    End Sub

    ''' <summary>
    ''' Looks up an already imported Inventory row by its source number and returns its key and
    ''' descriptive fields through the ByRef arguments.
    ''' </summary>
    Public Sub GetPartInfo(OldCntNo As Integer, ByRef PartRef As String, ByRef PartUID As Integer, ByRef Descript As String, ByRef PartNo As String, ByRef UnitType As String)
        ' The string outputs are cleared first, so a caller gets empty strings when no row matches
        ' or the connection fails. PartUID is left unchanged in those cases.
        PartRef = ""
        Descript = ""
        PartNo = ""
        UnitType = ""

        Dim SQL As String = "SELECT * FROM Inventory WHERE oldID = " & OldCntNo & " ORDER BY Description"
        Dim connDes As String = connDesMain
        Dim conn As New OleDb.OleDbConnection(connDes)
        Try
            conn.Open()
        Catch ex As Exception
            If Command() = "ImportDebug" Then MessageBox.Show(ex.Message & "(Open Connection)" & vbCrLf & vbCrLf & SQL & vbCrLf & vbCrLf & connDes, "Get New Part UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Exit Sub
        End Try

        Dim cmd As New OleDb.OleDbCommand(SQL, conn)
        Dim rs As OleDbDataReader = cmd.ExecuteReader

        If rs.HasRows Then
            rs.Read()
            ' Only the first row, in Description order, is used when several rows share the same
            ' oldID. Null text fields stay as empty strings.
            PartUID = rs("UniqueID")
            If Not IsDBNull(rs("Reference")) Then PartRef = rs("Reference")
            If Not IsDBNull(rs("Description")) Then Descript = rs("Description")
            If Not IsDBNull(rs("PartNo")) Then PartNo = rs("PartNo")
            If Not IsDBNull(rs("UnitType")) Then UnitType = rs("UnitType")
        End If
        rs.Close()

        conn.Close()

    End Sub
End Module
