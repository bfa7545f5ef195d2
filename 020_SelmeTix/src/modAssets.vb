' Copies equipment rows read through AccessReader into the Equipment table of the database named
' by connDesMain, and declares two fixed-length settings structures. ImportEquipment maps and
' truncates each row's columns, lets ImportEquip2 add the matching Equip2 columns to the same
' DataRow, then saves that row. Only after a successful save does it read the new key. It then
' hands the old counter and the new key to ImportAttachments, ImportHistory and ImportAssetParts,
' which copy child rows from connSrcMain and point them at the new key. The oldID column written
' on every new row is what GetNewAssetUID searches to turn an old counter into a new EquipID.
Option Strict Off
Option Explicit On

Module modAssets
    Public DESPaths As DatabasePathsFile
    Public SCRPaths As AccessPathsFile
	''' <summary>
	''' These are declared without a type, so under Option Strict Off they hold Object. mAssets is
	''' the module number ImportEquipment passes to ImportAttachments, where it both filters source
	''' attachments and is stored in each new row's Module column.
	''' </summary>
	Public mParts = 3
	Public mAssets = 4

    ''' <summary>
    ''' VBFixedString fixes each string's length when the structure is read or written with
    ''' FileGet/FilePut, so field order and sizes define the record layout. Changing either would
    ''' stop it matching records written with the current layout.
    ''' </summary>
    Public Structure DatabasePathsFile
        <VBFixedString(300)> Public MainDB As String 'SCR Main SQLite db
        <VBFixedString(300)> Public WorkDB As String 'Issues SQLite db
        <VBFixedString(300)> Public BuyDB As String 'Purchasing SQLite db
        <VBFixedString(300)> Public UserDB As String 'Personal  db
        <VBFixedString(300)> Public ProDB As String 'Client Properties db
        <VBFixedString(300)> Public Future1 As String 'Safety db
        <VBFixedString(300)> Public Future2 As String 'Future db
        <VBFixedString(30)> Public UserUID As String 'Last user running application
        Public IsDemo As Boolean 'Singler major User
        Public RemoteWO As Boolean 'Unused value
        Public Future3 As Boolean 'Unused value
        Public Future4 As Boolean 'Unused value
    End Structure
    ''' <summary>
    ''' Same fixed-length rule as DatabasePathsFile: each field's byte offset depends on the sizes
    ''' of all fields before it, so resizing or reordering one shifts every later field.
    ''' </summary>
    Public Structure AccessPathsFile
        <VBFixedString(300)> Public Primary As String 'Asset, Storeroom, Parts  db
        <VBFixedString(300)> Public Issues As String 'Scheduler db
        <VBFixedString(300)> Public Personal As String 'Personal Information db
        <VBFixedString(300)> Public Client As String 'Client Properties db
        <VBFixedString(300)> Public Purchase As String 'Purchasing db
        <VBFixedString(300)> Public SafeDB As String 'MSDS db
        <VBFixedString(300)> Public FutureDB As String 'Unused db
        <VBFixedString(30)> Public LastUser As String 'Unused value
        Public UserCnt As Integer 'Unused value
        Public UseClients As Boolean 'Unused value
        Public RemoteWO As Boolean 'Setting for using remote work orders in scheduler
        Public UseOutlook As Boolean 'Unused value
        <VBFixedString(50)> Public SMTP As String 'Unused value
        <VBFixedString(60)> Public EAddress As String 'Unused value
        <VBFixedString(60)> Public EFrom As String 'Unused value
        <VBFixedString(60)> Public Password As String 'Unused value
        Public UseSPA As Boolean 'Unused value
        Public EPort As Short 'Unused value
        <VBFixedString(60)> Public EUser As String 'Unused value
        <VBFixedString(60)> Public EPassword As String 'Unused value
        <VBFixedString(216)> Public Future As String 'Unusded value
    End Structure
    ''' <summary>
    ''' Copies the reader's RTF column into the given field only when it is not null. Any exception,
    ''' for example when the reader has no RTF column, is caught and the field is left unset.
    ''' </summary>
    Sub ImportRTF(ByVal rdr As OleDb.OleDbDataReader, ByVal dr As DataRow, ByVal FieldName As String)
        Try
            If IsDBNull(rdr.Item("RTF")) = False Then dr.Item(FieldName) = rdr.Item("RTF")
        Catch ex As Exception

        End Try
    End Sub
    Sub ImportEquipment()
        On Error GoTo ErrorHandler
        lblImporting.Text = "Importing Equipment and Assets..."
        lblImporting.Refresh()

        Dim nuConn As String = connDesMain
        Dim DaoConn As String = connSrcMain

        Dim DAOSQL As String = "SELECT * FROM Equipment ORDER BY Description"
        Dim SQLStr As String = DAOSQL
        Dim DAOTable As String = "Equipment"
        Dim ADOTable As String = "Equipment"
        Dim SqlCon, AcCon As String
        SqlCon = nuConn : AcCon = DaoConn

        ' The row count becomes the progress bar maximum, so the bar assumes the reader yields no
        ' more rows than this count.
        Dim iCount As Integer = GetRowCount(DAOTable, AcCon)

        Dim dr As OleDb.OleDbDataReader = AccessReader(SQLStr)
        If dr.IsClosed = True Then Exit Sub
        If dr.HasRows Then

            Dim cnAccess As New OleDb.OleDbConnection(SqlCon)
            Dim appCmd As New OleDb.OleDbCommand(SQLStr, cnAccess)
            appCmd.CommandTimeout = 30
            Dim adaptTable As New OleDb.OleDbDataAdapter
            adaptTable.SelectCommand = appCmd
            cnAccess.Open()
            Dim DTS As New DataSet

            ' Filling with the destination's Equipment rows gives DTS the table schema that NewRow
            ' needs, and gives the adapter the table it saves appended rows from.
            adaptTable.Fill(DTS, ADOTable)

            PBar1.Value = 0 : PBar1.Maximum = iCount

            While dr.Read
                PBar1.Value += 1
                lblImporting.Text = "Importing Equipment and Assets..."
                Dim NewKey As Integer = -1
                ' The old counter is kept both as oldID on the new row and as the key ImportEquip2
                ' and the child imports search the source by.
                Dim CntNo As Integer = dr.Item("EquipCnt")
                Dim newDR As DataRow = DTS.Tables(ADOTable).NewRow
                With newDR
                    .BeginEdit()
                    .Item("oldID") = CntNo
                    ImportRTF(dr, newDR, "Notes")
                    ' Both tests must pass, and DateValue keeps only the date part, so a value
                    ' such as 3/5/2010 14:30 is stored as 3/5/2010.
                    If IsDBNull(dr.Item("AppDate")) = False Then If IsDate(dr.Item("AppDate")) = True Then .Item("AppDate") = DateValue(dr.Item("AppDate"))
                    ' Val reads the leading numeric text, so an Appraisal of "12.50" is stored as
                    ' 12.5; values failing IsNumeric leave the field unset.
                    If IsDBNull(dr.Item("Appraisal")) = False Then If IsNumeric(dr.Item("Appraisal")) = True Then .Item("AppraisedValue") = Val(dr.Item("Appraisal"))
                    ' Mid$ from position 1 truncates to the destination width, so a 35-character
                    ' Asset keeps only its first 30 characters; the same pattern caps the other
                    ' text fields.
                    If IsDBNull(dr.Item("Asset")) = False Then .Item("AssetNo") = Mid$(dr.Item("Asset"), 1, 30)
                    If IsDBNull(dr.Item("Assignment")) = False Then .Item("AssignedTo") = Mid$(dr.Item("Assignment"), 1, 40)
                    If IsDBNull(dr.Item("Barcode")) = False Then .Item("Barcode") = dr.Item("BarCode")
                    If IsDBNull(dr.Item("Building")) = False Then .Item("Building") = Mid$(dr.Item("Building"), 1, 30)
                    If IsDBNull(dr.Item("Cost")) = False Then If IsNumeric(dr.Item("Cost")) = True Then .Item("Cost") = Val(dr.Item("Cost"))
                    If IsDBNull(dr.Item("Description")) = False Then .Item("Description") = Mid$(dr.Item("Description"), 1, 60)
                    If IsDBNull(dr.Item("EquipPict")) = False Then .Item("Picture") = dr.Item("EquipPict")
                    If IsDBNull(dr.Item("Inservice")) = False Then .Item("InService") = dr.Item("InService")
                    If IsDBNull(dr.Item("IsSub")) = False Then .Item("IsSub") = dr.Item("IsSub")
                    If IsDBNull(dr.Item("Location")) = False Then .Item("Location") = Mid$(dr.Item("Location"), 1, 30)
                    If IsDBNull(dr.Item("Manufacturer")) = False Then .Item("Manufacturer") = Mid$(dr.Item("Manufacturer"), 1, 40)
                    If IsDBNull(dr.Item("Meter")) = False Then .Item("MeterValue") = dr.Item("Meter")
                    If IsDBNull(dr.Item("MeterType")) = False Then .Item("MeterType") = dr.Item("MeterType")
                    If IsDBNull(dr.Item("Model")) = False Then .Item("ModelNo") = Mid$(dr.Item("Model"), 1, 30)
                    If IsDBNull(dr.Item("ParentName")) = False Then .Item("ParentName") = Mid$(dr.Item("ParentName"), 1, 50)
                    If IsDBNull(dr.Item("Reference")) = False Then .Item("Reference") = Mid$(dr.Item("Reference"), 1, 30)
                    If IsDBNull(dr.Item("Room")) = False Then .Item("Room") = Mid$(dr.Item("Room"), 1, 30)
                    ' The old safety counter is translated through GetNewInstructionsUID rather
                    ' than copied as is.
                    If IsDBNull(dr.Item("SafetyCnt")) = False Then .Item("SafetyInsID") = GetNewInstructionsUID(dr.Item("SafetyCnt"))
                    ' Selected is only carried over when ImportPM is False.
                    If ImportPM = False Then If IsDBNull(dr.Item("Selected")) = False Then .Item("Selected") = dr.Item("Selected")
                    If IsDBNull(dr.Item("Serial")) = False Then .Item("SerialNo") = Mid$(dr.Item("Serial"), 1, 40)
                    If IsDBNull(dr.Item("ServiceDate")) = False Then .Item("ServiceDate") = dr.Item("ServiceDate")
                    If IsDBNull(dr.Item("Special")) = False Then .Item("Special") = Mid$(dr.Item("Special"), 1, 30)
                    If IsDBNull(dr.Item("Vendor")) = False Then .Item("VendorName") = Mid$(dr.Item("Vendor"), 1, 40)
                    If IsDBNull(dr.Item("Warrenty")) = False Then .Item("WarrantyInfo") = dr.Item("Warrenty")
                End With
                ' ImportEquip2 writes extra columns into this same row before EndEdit, so the row
                ' is saved once with both sets of fields.
                ImportEquip2(CntNo, newDR)

                newDR.EndEdit()
                DTS.Tables(ADOTable).Rows.Add(newDR)
                ' Children are imported only when ACCSave reports success; otherwise NewKey stays
                ' -1 and this asset gets no attachments, history or parts.
                If ACCSave(DTS, adaptTable, ADOTable) Then
                    ' @@IDENTITY is read on cnAccess. NewKey is the key of the row just saved only
                    ' if that save ran on this connection, and all three child imports depend on
                    ' that key.
                    Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT @@IDENTITY", cnAccess)
                    NewKey = cmd.ExecuteScalar
                    ImportAttachments(CntNo, NewKey, mAssets)
                    ImportHistory(CntNo, NewKey)
                    ImportAssetParts(CntNo, NewKey)
                End If
                newDR = Nothing
            End While
            cnAccess.Close()
        End If
        dr.Close()
        Exit Sub
ErrorHandler:
        ' The dialog runs only when the command line is exactly DevTestUser. The DialogResult
        ' values compared are Ignore (5), which skips the failing line, and Abort (3), which stops
        ' the import.
        If Command() = "DevTestUser" Then
            Dim MSG As Short = MessageBox.Show(Err.Description, "Import Assets", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If MSG = 5 Then Resume Next
            If MSG = 3 Then Exit Sub
            ' Any other answer is Retry, which runs the failing statement again.
            Resume
        End If
        ' Without the DevTestUser switch, every error is passed over and the import carries on at
        ' the next statement.
        Resume Next
    End Sub
    ''' <summary>
    ''' Reads only the first Equip2 row for the old counter and fills its columns into the caller's
    ''' DataRow. The row stays unchanged when Equip2 has no match.
    ''' </summary>
    Private Sub ImportEquip2(ByVal oldID As Integer, ByRef dr As DataRow)
        On Error GoTo ErrorHandler
        ' The counter is compared as quoted text, and the ORDER BY has no effect because every
        ' returned row has the same EquipCnt.
        Dim sql As String = "SELECT * FROM Equip2 WHERE EquipCnt = '" & oldID.ToString & "' ORDER BY EquipCnt"
        Dim admin As String = "Equip2"
        Dim drDAO As OleDb.OleDbDataReader = AccessReader(sql)
        If drDAO.HasRows Then
            drDAO.Read()
            If IsDBNull(drDAO.Item("Account")) = False Then dr.Item("Account") = Mid$(drDAO.Item("Account"), 1, 30)
            If IsDBNull(drDAO.Item("BarText")) = False Then dr.Item("BarcodeText") = Mid$(drDAO.Item("BarText"), 1, 40)
            If IsDBNull(drDAO.Item("Class")) = False Then dr.Item("Classification") = Mid$(drDAO.Item("Class"), 1, 30)
            If IsDBNull(drDAO.Item("LeaseCompany")) = False Then dr.Item("LeaseCompany") = Mid$(drDAO.Item("LeaseCompany"), 1, 40)
            If IsDBNull(drDAO.Item("LeaseEnd")) = False Then dr.Item("LeaseEnd") = drDAO.Item("LeaseEnd")
            If IsDBNull(drDAO.Item("LeaseStart")) = False Then dr.Item("LeaseStart") = drDAO.Item("LeaseStart")
            If IsDBNull(drDAO.Item("License")) = False Then dr.Item("PlateNo") = Mid$(drDAO.Item("License"), 1, 20)
            If IsDBNull(drDAO.Item("LicState")) = False Then dr.Item("LicState") = Mid$(drDAO.Item("LicState"), 1, 20)
            If IsDBNull(drDAO.Item("LicRenewal")) = False Then dr.Item("LicRenewal") = drDAO.Item("LicRenewal")
            If IsDBNull(drDAO.Item("Ownership")) = False Then dr.Item("Ownership") = drDAO.Item("OwnerShip")
            ' The old property counter is mapped to a new ID, and a result of -1 leaves PropertyID
            ' unset.
            If IsDBNull(drDAO.Item("PropCnt")) = False Then
                Dim NewProp As Integer = GetNewPropertyUID(drDAO.Item("PropCnt"))
                If NewProp <> -1 Then dr.Item("PropertyID") = NewProp
            End If
            If IsDBNull(drDAO.Item("UseMeter")) = False Then dr.Item("UserMeter") = drDAO.Item("UseMeter")
            If IsDBNull(drDAO.Item("VehicleNotes")) = False Then dr.Item("VehicleNotes") = drDAO.Item("VehicleNotes")
            If IsDBNull(drDAO.Item("WarrantyEnd")) = False Then dr.Item("WarrantyEnd") = drDAO.Item("WarrantyEnd")
            If IsDBNull(drDAO.Item("WarrantyStart")) = False Then dr.Item("WarrantyStart") = drDAO.Item("WarrantyStart")
            If IsDBNull(drDAO.Item("Year")) = False Then dr.Item("LicYear") = Mid$(drDAO.Item("Year"), 1, 4)
        End If
' Control reaches this label both after normal completion and after an error, so the reader is
' closed on both paths. The Nothing check covers an error raised before the reader was assigned.
ErrorHandler:
        If drDAO IsNot Nothing Then drDAO.Close()
    End Sub
    ''' <summary>
    ''' Copies the source attachments whose RecCnt equals the old ID and whose ModuleNo equals
    ''' ModNo, re-parenting each one to NewID. Errors after the connection opens are not handled
    ''' here, so they surface in the caller's handler.
    ''' </summary>
    Sub ImportAttachments(ByVal oldID As Integer, ByVal NewID As Integer, ByVal ModNo As Short)

        Dim DAOSQL As String = "SELECT * FROM Attachments WHERE RecCnt = " & oldID & " AND ModuleNo = " & CInt(ModNo)
        DAOSQL &= " ORDER BY Description"
        ' The destination select loads the whole Attachments table only to supply the schema and
        ' adapter for the appended rows; it is not filtered.
        Dim SQLStr As String = "SELECT * FROM Attachments ORDER BY Description"
        Dim DAOTable As String = "Attachments"
        Dim ADOTable As String = "Attachments"
        Dim SqlCon, AcCon As String
        SqlCon = connDesMain : AcCon = connSrcMain
        Dim cnDAO As New OleDb.OleDbConnection(AcCon)
        Try
            cnDAO.Open()
        Catch ex As Exception
            If Command() = "DevTestUser" Then
                Dim S As String = ex.Message & "(Open Connection)" & vbCrLf & vbCrLf & DAOSQL & vbCrLf & vbCrLf & AcCon
                MessageBox.Show(S, "Import Attachments", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            cnDAO.Close()
            Exit Sub
        End Try
        Dim dao_cmd As New OleDb.OleDbCommand(DAOSQL, cnDAO)
        Dim drDAO As OleDb.OleDbDataReader = dao_cmd.ExecuteReader
        If drDAO.IsClosed Then Exit Sub
        If IsNothing(drDAO) Then Exit Sub
        If drDAO.HasRows Then

            Dim cnAccess As New OleDb.OleDbConnection(SqlCon)
            Dim appCmd As New OleDb.OleDbCommand(SQLStr, cnAccess)
            appCmd.CommandTimeout = 30
            Dim adaptTable As New OleDb.OleDbDataAdapter
            adaptTable.SelectCommand = appCmd
            cnAccess.Open()
            Dim DTS As New DataSet

            adaptTable.Fill(DTS, ADOTable)
            While drDAO.Read
                Dim newDR As DataRow = DTS.Tables(ADOTable).NewRow
                With newDR
                    .BeginEdit()
                    ' Each new attachment points at the new parent key and keeps the module number
                    ' it was selected by.
                    .Item("ParentID") = NewID
                    .Item("Module") = ModNo
                    ' The Try lets a source without a usable Description column still import its
                    ' Path as Link.
                    Try
                        If IsDBNull(drDAO.Item("Description")) = False Then .Item("Description") = drDAO.Item("Description")
                    Catch ex As Exception

                    End Try

                    If IsDBNull(drDAO.Item("Path")) = False Then .Item("Link") = drDAO.Item("Path")
                    Debug.Print("Added Attachment")
                    .EndEdit()
                    DTS.Tables(ADOTable).Rows.Add(newDR)
                    ' Saving after every row writes each attachment separately, so rows saved
                    ' before a later failure stay in the destination.
                    ACCSave(DTS, adaptTable, ADOTable)
                End With
            End While
            cnAccess.Close()
        End If
        drDAO.Close()
        cnDAO.Close()
    End Sub
    ''' <summary>
    ''' Copies the source EquipLog entries for the old counter into the destination EquipLog,
    ''' writing the new asset key into both ParentID and EquipCnt and renaming Date to LogDate.
    ''' </summary>
    Private Sub ImportHistory(ByVal oldID As Integer, ByVal NewID As Integer)
        ' The handler is empty, so any error ends this asset's history import at once and returns
        ' to ImportEquipment.
        On Error GoTo ErrorHandler
        Dim DAOSQL As String = "SELECT * FROM EquipLog WHERE EquipCnt = " & oldID & " ORDER BY Date"
        Dim SQLStr As String = "SELECT * FROM EquipLog ORDER BY LogDate"
        Dim DAOTable As String = "EquipLog"
        Dim ADOTable As String = "EquipLog"
        Dim SqlCon, AcCon As String
        SqlCon = connDesMain : AcCon = connSrcMain
        Dim cnDAO As New OleDb.OleDbConnection(AcCon)
        cnDAO.Open()
        Dim dao_cmd As New OleDb.OleDbCommand(DAOSQL, cnDAO)
        Dim drDAO As OleDb.OleDbDataReader = dao_cmd.ExecuteReader
        If drDAO.IsClosed Then Exit Sub
        If IsNothing(drDAO) Then Exit Sub
        If drDAO.HasRows Then

            Dim cnAccess As New OleDb.OleDbConnection(SqlCon)
            Dim appCmd As New OleDb.OleDbCommand(SQLStr, cnAccess)
            appCmd.CommandTimeout = 30
            Dim adaptTable As New OleDb.OleDbDataAdapter
            adaptTable.SelectCommand = appCmd
            cnAccess.Open()
            Dim DTS As New DataSet

            adaptTable.Fill(DTS, ADOTable)
            While drDAO.Read
                Dim newDR As DataRow = DTS.Tables(ADOTable).NewRow
                With newDR
                    .BeginEdit()
                    .Item("ParentID") = NewID
                    .Item("EquipCnt") = NewID
                    If IsDBNull(drDAO.Item("Entry")) = False Then .Item("Entry") = drDAO.Item("Entry")
                    If IsDBNull(drDAO.Item("Details")) = False Then .Item("Details") = drDAO.Item("Details")
                    If IsDBNull(drDAO.Item("Date")) = False Then .Item("LogDate") = drDAO.Item("Date")
                    .EndEdit()
                    DTS.Tables(ADOTable).Rows.Add(newDR)
                    ACCSave(DTS, adaptTable, ADOTable)
                End With
            End While
            cnAccess.Close()
        End If
        drDAO.Close()
        cnDAO.Close()
        Exit Sub
ErrorHandler:
    End Sub
    ''' <summary>
    ''' Maps an old equipment counter to its new EquipID through the oldID column written during
    ''' ImportEquipment. For example, OldCntNo 17 returns the EquipID of the row whose oldID is 17.
    ''' </summary>
    Public Function GetNewAssetUID(ByVal OldCntNo As Integer) As Integer
        Dim dr As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim nuConn As String = connDesMain
        ' -1 is returned when the connection fails to open or no row has that oldID. When several
        ' rows match, the one first by Description wins.
        GetNewAssetUID = -1
        Dim SQL As String = "SELECT oldID, EquipID, Description FROM Equipment WHERE oldID = " & OldCntNo & " ORDER BY Description"
        Dim cnAccess As New OleDb.OleDbConnection(nuConn)
        Try
            cnAccess.Open()
        Catch ex As Exception
            If Command() = "DevTestUser" Then
                Dim S As String = ex.Message & "(Open Connection)" & vbCrLf & vbCrLf & SQL & vbCrLf & vbCrLf & nuConn
                MessageBox.Show(S, "Get New Asset UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            cnAccess.Close()
            Exit Function
        End Try

        cmd = New OleDb.OleDbCommand(SQL, cnAccess)

        dr = cmd.ExecuteReader
        If dr.HasRows Then
            dr.Read()
            GetNewAssetUID = dr.Item("EquipID")
        End If
        dr.Close()
        cnAccess.Close()
    End Function
    ''' <summary>
    ''' Creates one Asset_Parts link for each source EquipParts row of the old counter, using the
    ''' new asset key and the part's translated ID.
    ''' </summary>
    Private Sub ImportAssetParts(ByVal oldID As Integer, ByVal NewID As Integer)
        ' Part links are skipped entirely whenever ImportPM is True, matching how ImportEquipment
        ' then also skips Selected.
        If ImportPM = True Then Exit Sub
        Dim DAOSQL As String = "SELECT * FROM EquipParts WHERE EquipCnt = " & oldID & " ORDER BY EquipCnt"
        Dim SQLStr As String = "SELECT * FROM Asset_Parts"
        Dim DAOTable As String = "EquipParts"
        Dim ADOTable As String = "Asset_Parts"
        Dim SqlCon, AcCon As String
        SqlCon = connDesMain : AcCon = connSrcMain
        Dim cnDAO As New OleDb.OleDbConnection(AcCon)
        Try
            cnDAO.Open()
        Catch ex As Exception
            If Command() = "DevTestUser" Then
                Dim S As String = ex.Message & vbCrLf & vbCrLf & DAOSQL & vbCrLf & vbCrLf & AcCon
                MessageBox.Show(S, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' On open failure the import leaves without any part links for this asset.
            Exit Sub
        End Try
        Dim dao_cmd As New OleDb.OleDbCommand(DAOSQL, cnDAO)
        Dim drDAO As OleDb.OleDbDataReader = dao_cmd.ExecuteReader
        If drDAO.IsClosed Then Exit Sub
        If IsNothing(drDAO) Then Exit Sub
        If drDAO.HasRows Then

            Dim cnAccess As New OleDb.OleDbConnection(SqlCon)
            Dim appCmd As New OleDb.OleDbCommand(SQLStr, cnAccess)
            appCmd.CommandTimeout = 30
            Dim adaptTable As New OleDb.OleDbDataAdapter
            adaptTable.SelectCommand = appCmd
            cnAccess.Open()
            Dim DTS As New DataSet

            adaptTable.Fill(DTS, ADOTable)
            While drDAO.Read

                Dim newDR As DataRow = DTS.Tables(ADOTable).NewRow
                With newDR
                    .BeginEdit()
                    .Item("EquipCnt") = NewID
                    ' The old part counter is translated through GetNewPartUID, and whatever it
                    ' returns is stored as the link's PartCnt.
                    .Item("PartCnt") = GetNewPartUID(drDAO.Item("PartCnt"))
                    ' QtyNeed is set to 0 for every link; no quantity is read from the source row.
                    .Item("QtyNeed") = 0
                    .EndEdit()
                    DTS.Tables(ADOTable).Rows.Add(newDR)
                    ACCSave(DTS, adaptTable, ADOTable)
                End With
                newDR = Nothing
            End While
            cnAccess.Close()
        End If
        drDAO.Close()
        cnDAO.Close()
    End Sub

End Module
