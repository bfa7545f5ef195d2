' Helpers for a database upgrade over OleDb. Module-level connection strings, one per source and
' destination database, feed small lookup functions that turn old counters into new ids or names,
' and bulk routines that rewrite rows. The rewrite routines share one pattern: a forward-only
' reader walks the rows while a DataSet, filled through an OleDbDataAdapter on a second
' connection, holds the rows to change, and ACCSave is called after every edited or added row. The
' lookups swallow errors and return a default value, while the bulk routines use On Error with
' Resume Next, so a failing statement is skipped and the loop carries on. Error message boxes
' appear only when the command line is exactly DevDebug, and GetNewPartUID and GetNewPropertyUID
' query the oldID column name that ADDoldID and RemoveoldID pass to adCreateField and
' adRemoveField.
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Math

Module modUpgradeUtility2
    ''' <summary>
    ''' The progress bar and label fields read the controls of frmAccUpgrade's default form instance
    ''' once, when the module's fields are first initialized.
    ''' </summary>
    Public PBar1 As ProgressBar = frmAccUpgrade.ProgressBar
    Public PBar2 As ProgressBar = frmAccUpgrade.ProgressBar2
    ''' <summary>
    ''' Connection strings start empty and each function reads them at call time, so they must be
    ''' assigned before any import or lookup runs. connSrcMain feeds AccessReader and connDesMain
    ''' feeds the asset, part and property lookups. The PO, issues and safety destination strings
    ''' feed ADDoldID and RemoveoldID.
    ''' </summary>
    Public connSrcMain As String = ""
    Public connDesMain As String = ""
    Public connDesWO As String = ""
    Public connSrcPO As String = ""
    Public connDesPO As String = ""
    Public connScrISSUES As String = ""
    Public connDesIssues As String = ""
    Public connScrSAFE As String = ""
    Public connDesSafe As String = ""
    ''' <summary>
    ''' GetEmployeeName and the folder, motor and quick-assign rewrites use this connection, and the
    ''' rewrites both read and write through it.
    ''' </summary>
    Public MainConnection As String = ""
    Public lblImporting As Label = frmAccUpgrade.lblImportingTable
    Public ImportPM As Boolean = False

    ''' <summary>
    ''' Returns the folder of the running assembly by cutting its path at the last directory
    ''' separator, so C:\Apps\Upgrade\tool.exe becomes C:\Apps\Upgrade, with no trailing separator.
    ''' </summary>
    Public Function RunPath() As String

        Dim sPath As String
        Dim lngLen As Integer
        Dim X As Integer

        sPath = System.Reflection.Assembly.GetExecutingAssembly().Location
        lngLen = Len(sPath)

        ' Scanning from the end means the first separator found is the last one, and since Mid$
        ' positions start at 1, X - 1 keeps everything before it. With no separator the loop runs
        ' out and the full location is returned unchanged.
        For X = lngLen To 1 Step -1
            If Mid$(sPath, X, 1) = IO.Path.DirectorySeparatorChar Then
                sPath = Mid$(sPath, 1, X - 1)
                Exit For
            End If
        Next X

        Return sPath

    End Function

    ''' <summary>
    ''' Opens a reader on connSrcMain and returns it. The connection stays open while the returned
    ''' reader is in use and closes with it, so the caller must close the reader.
    ''' </summary>
    Public Function AccessReader(ByVal strSql As String) As System.Data.OleDb.OleDbDataReader

        Dim strError As String
        Dim cmdTemp As System.Data.OleDb.OleDbCommand
        Dim rdrTemp As System.Data.OleDb.OleDbDataReader
        Dim cnnCon As System.Data.OleDb.OleDbConnection
        Dim x As String
        Dim StrConn As String

        strError = "Bad SQL statement. Could not retreive information." & vbCrLf & vbCrLf & strSql
        AccessReader = Nothing

        ' Blank or whitespace-only SQL always gets a visible message, unlike connection errors,
        ' and the function returns Nothing.
        If Trim(strSql) = "" Then
            MessageBox.Show(strError, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Exit Function
        End If

        StrConn = connSrcMain
        cnnCon = New System.Data.OleDb.OleDbConnection(StrConn)

        Try
            cnnCon.Open()

        Catch excCon As Exception
            ' A failed open returns Nothing silently; the message with the SQL and connection
            ' string appears only when the whole command line equals DevDebug.
            If Command() = "DevDebug" Then
                x = excCon.Message & vbCrLf & vbCrLf & strSql & vbCrLf & vbCrLf & StrConn
                MessageBox.Show(x, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            End If
            Exit Function

        End Try


        cmdTemp = New System.Data.OleDb.OleDbCommand(strSql, cnnCon)
        ' CloseConnection ties the connection's lifetime to the reader, which is why no Close
        ' appears here. Errors from ExecuteReader are not caught and reach the caller.
        rdrTemp = cmdTemp.ExecuteReader(CommandBehavior.CloseConnection)

        AccessReader = rdrTemp

    End Function

    ''' <summary>
    ''' The table name is concatenated into the SQL unquoted, so it must be a plain valid table
    ''' name. Nothing is caught here, so a failed open or query raises to the caller.
    ''' </summary>
    Public Function GetRowCount(tblName As String, strConn As String) As Integer
        Dim CurrentRowCount As Integer = 0
        Dim sqlRowCount As String = "SELECT Count(*) FROM " & tblName
        Dim ocn1 As New OleDbConnection(strConn)
        ocn1.Open()
        Dim ocm1 As OleDbCommand
        ocm1 = New OleDbCommand(sqlRowCount, ocn1)
        'Get the number of rows
        CurrentRowCount = ocm1.ExecuteScalar
        ocn1.Close()

        Return CurrentRowCount

    End Function

    ''' <summary>
    ''' Looks up an employee's Name by EmployID through MainConnection. It returns an empty string
    ''' when no row matches or when the open or the query fails.
    ''' </summary>
    Public Function GetEmployeeName(RecCntNo As Integer) As String
        Dim RstTemp As OleDbDataReader
        Dim CmdTemp As OleDbCommand
        Dim CnnTemp As OleDbConnection
        Dim sSql As String
        Dim strConn As String = MainConnection
        Dim EmployName As String = ""

        ' Only the first row is read, so if several rows share the id, ORDER BY Name decides which
        ' name comes back.
        sSql = "SELECT * FROM Employees WHERE EmployID = " & RecCntNo & " ORDER BY Name"

        GetEmployeeName = ""

        CnnTemp = New OleDbConnection(strConn)

        Try
            CnnTemp.Open()
        Catch excCon As Exception
            If Command() = "DevDebug" Then
                MessageBox.Show(excCon.Message & "(Open Connection)" & vbCrLf & vbCrLf & sSql & vbCrLf & vbCrLf & strConn, "Get New Employee UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' Closing a connection that never opened does not raise, so the empty default is
            ' returned.
            CnnTemp.Close()
            Exit Function
        End Try

        CmdTemp = New OleDbCommand(sSql, CnnTemp)

        Try
            RstTemp = CmdTemp.ExecuteReader
            If RstTemp.HasRows Then
                RstTemp.Read()
                ' A DBNull Name cannot convert to String and lands in the catch block, so the
                ' function then returns the empty string.
                EmployName = RstTemp.Item("Name")
            End If

            RstTemp.Close()
            CnnTemp.Close()
        Catch excSQL As Exception
            If Command() = "DevDebug" Then
                Dim strError As String = excSQL.Message & "(Open Connection)" & vbCrLf & vbCrLf & sSql & vbCrLf & vbCrLf & strConn
                MessageBox.Show(strError, "Get New Employee UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            CnnTemp.Close()
        End Try

        GetEmployeeName = EmployName

    End Function

    ''' <summary>
    ''' Reads the Description of the matching Equipment row from connDesMain. It returns unknown
    ''' when the connection fails, no row matches, or the description is null or blank.
    ''' </summary>
    Public Function GetNewAssetName(CntNo As Integer) As String
        Dim RstTemp As OleDbDataReader
        Dim CmdTemp As OleDbCommand
        Dim CnnTemp As OleDbConnection
        Dim sSql As String
        Dim AssetName As String = "unknown"
        Dim strConn As String = connDesMain


        sSql = "SELECT EquipID, Description FROM Equipment WHERE EquipID = " & CntNo & " ORDER BY Description"
        CnnTemp = New OleDbConnection(strConn)
        Try
            CnnTemp.Open()
        Catch excCon As Exception
            If Command() = "DevDebug" Then
                Dim strError As String = excCon.Message & "(Open Connection)" & vbCrLf & vbCrLf & sSql & vbCrLf & vbCrLf & strConn
                MessageBox.Show(strError, "Get New Asset UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            CnnTemp.Close()
            Return AssetName
        End Try

        CmdTemp = New OleDbCommand(sSql, CnnTemp)

        ' Errors while executing or reading are not caught here and propagate to the caller.
        RstTemp = CmdTemp.ExecuteReader
        If RstTemp.HasRows Then
            RstTemp.Read()
            ' The DBNull test must come first because Trim on DBNull would throw; a description of
            ' only spaces keeps the default.
            If Not IsDBNull(RstTemp.Item("Description")) Then
                If Trim(RstTemp.Item("Description")) <> "" Then AssetName = RstTemp.Item("Description")
            End If
        End If

        RstTemp.Close()
        CnnTemp.Close()

        Return AssetName

    End Function

    ''' <summary>
    ''' Follows the same steps as GetNewAssetName but for the Reference column. Its default is a
    ''' single space rather than unknown, so an unmatched id still yields a non-empty string.
    ''' </summary>
    Public Function GetNewAssetRef(CntNo As Integer) As String
        Dim RstTemp As OleDbDataReader
        Dim CmdTemp As OleDbCommand
        Dim CnnTemp As OleDbConnection
        Dim sSql As String
        Dim AssetRef As String = " "
        Dim strConn As String = connDesMain


        ' Rows sharing an EquipID are sorted by Description, and only the first is read.
        sSql = "SELECT EquipID, Reference FROM Equipment WHERE EquipID = " & CntNo & " ORDER BY Description"
        CnnTemp = New OleDbConnection(strConn)
        Try
            CnnTemp.Open()
        Catch excCon As Exception
            If Command() = "DevDebug" Then
                Dim strError As String = excCon.Message & "(Open Connection)" & vbCrLf & vbCrLf & sSql & vbCrLf & vbCrLf & strConn
                MessageBox.Show(strError, "Get New Asset Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            CnnTemp.Close()
            Return AssetRef
        End Try

        CmdTemp = New OleDbCommand(sSql, CnnTemp)

        RstTemp = CmdTemp.ExecuteReader
        If RstTemp.HasRows Then
            RstTemp.Read()
            If Not IsDBNull(RstTemp.Item("Reference")) Then
                If Trim(RstTemp.Item("Reference")) <> "" Then AssetRef = RstTemp.Item("Reference")
            End If
        End If


        RstTemp.Close()
        CnnTemp.Close()

        Return AssetRef

    End Function

    ''' <summary>
    ''' Sets IsParent to True and ModuleID to 10000 on every DocFolders row reached through
    ''' MainConnection. It fills a DataSet with the whole table and edits each row in turn.
    ''' </summary>
    Public Sub UpdateProceduresFolders()
        On Error GoTo UpdateProceduresFolders_Err

        Dim sSQL As String = "SELECT * FROM DocFolders"
        Dim sTable As String = "DocFolders"
        Dim strConn As String = MainConnection
        Dim AdoCon1 As New OleDbConnection(strConn)
        Dim AdoCmd1 As New OleDbCommand(sSQL, AdoCon1)
        AdoCmd1.CommandTimeout = 30
        Dim AdoDa1 As New OleDbDataAdapter
        AdoDa1.SelectCommand = AdoCmd1
        'Create an empty DataSet object to hold information from the database
        AdoCon1.Open()
        Dim DatSet1 As New DataSet
        Dim DatRow As DataRow
        ' The connection is already open, so Fill uses it and leaves it open after filling.
        AdoDa1.Fill(DatSet1, sTable)
        For Each DatRow In DatSet1.Tables(sTable).Rows
            DatRow.BeginEdit()
            DatRow.Item("IsParent") = True
            DatRow.Item("ModuleID") = 10000
            DatRow.EndEdit()
            ' ACCSave is called inside the loop, once per edited row, with the whole DataSet and
            ' the adapter.
            ACCSave(DatSet1, AdoDa1, sTable)
        Next

        AdoCon1.Close()
        Exit Sub

' Resume Next continues at the statement after the one that failed, so a failing row edit or save
' does not stop the remaining rows.
UpdateProceduresFolders_Err:
        If Command() = "DevDebug" Then
            MessageBox.Show(Err.Description, "UpdateProceduresFolders", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Resume Next
    End Sub

    ''' <summary>
    ''' Makes the same edit as UpdateProceduresFolders, but a separate reader over DocFolders drives
    ''' the loop and each row is located in the DataSet by its FolderID.
    ''' </summary>
    Public Sub UpdateProceduresFolders2()
        On Error GoTo UpdateProceduresFolders_Err
        Dim sSqlR As String = "SELECT * FROM DocFolders"
        Dim sSqlW As String = "SELECT * FROM DocFolders"
        Dim sTable As String = "DocFolders"
        Dim strConn As String = MainConnection
        Dim strConn1 As String = MainConnection

        Dim sqlcmd As OleDbCommand
        Dim sqlRdr As OleDbDataReader
        Dim conn As OleDbConnection
        Dim AdoCon1 As OleDbConnection

        conn = New OleDbConnection(strConn1)
        conn.Open()

        sqlcmd = New OleDbCommand(sSqlR, conn)
        sqlRdr = sqlcmd.ExecuteReader
        ' A closed reader ends the routine before any DataSet is built or any row changed.
        If sqlRdr.IsClosed Then
            Exit Sub
        End If

        If IsNothing(sqlRdr) Then
            Exit Sub
        End If

        If sqlRdr.HasRows Then
            AdoCon1 = New OleDbConnection(strConn)
            Dim AdoCmd As New OleDbCommand(sSqlW, AdoCon1)

            AdoCmd.CommandTimeout = 30
            Dim AdoDa1 As New OleDbDataAdapter
            AdoDa1.SelectCommand = AdoCmd
            ' AddWithKey loads the table's primary key into the DataSet, which Rows.Find needs;
            ' Find throws on a table that has no key.
            AdoDa1.MissingSchemaAction = MissingSchemaAction.AddWithKey

            'Create an empty DataSet object to hold information from the database
            AdoCon1.Open()
            Dim DatSet1 As New DataSet
            Dim DatRow As DataRow
            AdoDa1.Fill(DatSet1, sTable)

            While sqlRdr.Read
                ' Rows with a null FolderID are skipped because Find needs a key value; every
                ' other reader row gets one Find, one edit and one ACCSave.
                If Not IsDBNull(sqlRdr.Item("FolderID")) Then
                    DatRow = DatSet1.Tables(sTable).Rows.Find(sqlRdr.Item("FolderID"))
                    DatRow.BeginEdit()
                    DatRow.Item("IsParent") = True
                    DatRow.Item("ModuleID") = 10000
                    DatRow.EndEdit()
                    ACCSave(DatSet1, AdoDa1, sTable)
                    DatRow = Nothing
                End If
            End While

            AdoCon1.Close()
        End If

        sqlRdr.Close()
        Exit Sub

UpdateProceduresFolders_Err:
        If Command() = "DevDebug" Then
            MessageBox.Show(Err.Description, "UpdateProceduresFolders", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Resume Next

    End Sub

    ''' <summary>
    ''' Copies each Motors row flagged as a motor or a pump into a new Special row. The new row
    ''' holds a group name, ten captions in Title1 to Title10 and the matching values in the Field
    ''' columns, and links back to the equipment through ParentID.
    ''' </summary>
    Public Sub ImportMotors()
        On Error GoTo ImportMotors_Err
        Dim sSqlR As String = "SELECT * FROM Motors ORDER BY MotorCnt"
        Dim sSqlW As String = "SELECT * FROM Special"
        Dim sTable As String = "Special"
        Dim strConn As String = MainConnection
        Dim strConn1 As String = MainConnection

        Dim newRow As DataRow
        Dim DatSet1 As DataSet
        Dim sqlcmd As OleDbCommand
        Dim sqlRdr As System.Data.OleDb.OleDbDataReader
        Dim conn As OleDbConnection
        Dim AdoCon1 As OleDbConnection
        Dim AdoCmd As OleDbCommand
        Dim AdoDa1 As OleDbDataAdapter


        conn = New OleDbConnection(strConn1)
        conn.Open()

        sqlcmd = New OleDbCommand(sSqlR, conn)
        sqlRdr = sqlcmd.ExecuteReader
        If sqlRdr.IsClosed Then
            Exit Sub
        End If

        If IsNothing(sqlRdr) Then
            Exit Sub
        End If

        If sqlRdr.HasRows Then
            Dim IsMotor As Boolean = False
            Dim IsPump As Boolean = False



            AdoCon1 = New OleDbConnection(strConn)
            AdoCmd = New OleDbCommand(sSqlW, AdoCon1)
            AdoCmd.CommandTimeout = 30
            AdoDa1 = New OleDbDataAdapter
            AdoDa1.SelectCommand = AdoCmd

            'Create an empty DataSet object to hold information from the database
            AdoCon1.Open()
            DatSet1 = New DataSet

            AdoDa1.Fill(DatSet1, sTable)
            While sqlRdr.Read

                ' Both flags are reset on every row, so a null flag counts as false instead of
                ' carrying over the previous row's value.
                IsMotor = False
                IsPump = False

                If Not IsDBNull(sqlRdr.Item("IsMotor")) Then
                    IsMotor = sqlRdr.Item("IsMotor")
                End If

                If Not IsDBNull(sqlRdr.Item("IsPump")) Then
                    IsPump = sqlRdr.Item("IsPump")
                End If

                ' A row with neither flag set produces no Special row.
                If IsMotor Or IsPump Then

                    newRow = DatSet1.Tables(sTable).NewRow()

                    newRow.BeginEdit()

                    ' When both flags are set the motor branch wins and no pump values are copied.
                    If IsMotor Then
                        newRow.Item("GroupName") = "Motor Information"
                        newRow.Item("Title1") = "Horse Power (HP)"
                        newRow.Item("Title2") = "Frame"
                        newRow.Item("Title3") = "Rated Voltage"
                        newRow.Item("Title4") = "Full Load Amps"
                        newRow.Item("Title5") = "Frequency"
                        newRow.Item("Title6") = "RPM"
                        newRow.Item("Title7") = "Brush Number"
                        newRow.Item("Title8") = "Date Last Checked"
                        newRow.Item("Title9") = "Condition"
                        ' Field3 to Field6 stay empty for motors, because no source value is
                        ' copied under the voltage, amps, frequency and RPM captions.
                        newRow.Item("Title10") = "Next Check Date"

                        If Not IsDBNull(sqlRdr.Item("HP")) Then
                            newRow.Item("Field1") = sqlRdr.Item("HP")
                        End If

                        If Not IsDBNull(sqlRdr.Item("Frame")) Then
                            newRow.Item("Field2") = sqlRdr.Item("Frame")
                        End If

                        If Not IsDBNull(sqlRdr.Item("Brush")) Then
                            newRow.Item("Field7") = sqlRdr.Item("Brush")
                        End If

                        If Not IsDBNull(sqlRdr.Item("LastCheck")) Then
                            ' Dates are stored as text through ToString, so their format follows
                            ' the current culture.
                            newRow.Item("Field8") = sqlRdr.Item("LastCheck").ToString
                        End If

                        If Not IsDBNull(sqlRdr.Item("Condition")) Then
                            newRow.Item("Field9") = sqlRdr.Item("Condition")
                        End If

                        If Not IsDBNull(sqlRdr.Item("NextCheck")) Then
                            newRow.Item("Field10") = sqlRdr.Item("NextCheck").ToString
                        End If

                    Else
                        'is Pump

                        newRow.Item("GroupName") = "Pump Information"
                        ' For pumps, Field6 and Field10 get no value under the fluid temperature
                        ' and memo captions.
                        newRow.Item("Title1") = "Pump Type"
                        newRow.Item("Title2") = "Gallons Per Minute (GPM)"
                        newRow.Item("Title3") = "Head in Feet (Feet)"
                        newRow.Item("Title4") = "Horse Power (HP)"
                        newRow.Item("Title5") = "Maximum PSI (Max PSI)"
                        newRow.Item("Title6") = "Max Fluid Temp (F Max)"
                        newRow.Item("Title7") = "Date Last Checked"
                        newRow.Item("Title8") = "Condition"
                        newRow.Item("Title9") = "Last Rebuilt"
                        newRow.Item("Title10") = "Memo"

                        If Not IsDBNull(sqlRdr.Item("PumpType")) Then
                            newRow.Item("Field1") = sqlRdr.Item("PumpType")
                        End If

                        If Not IsDBNull(sqlRdr.Item("PumpGPM")) Then
                            newRow.Item("Field2") = sqlRdr.Item("PumpGPM")
                        End If

                        If Not IsDBNull(sqlRdr.Item("PumpFeet")) Then
                            newRow.Item("Field3") = sqlRdr.Item("PumpFeet")
                        End If

                        If Not IsDBNull(sqlRdr.Item("PumpHP")) Then
                            newRow.Item("Field4") = sqlRdr.Item("PumpHP")
                        End If

                        If Not IsDBNull(sqlRdr.Item("PumpPSI")) Then
                            newRow.Item("Field5") = sqlRdr.Item("PumpPSI")
                        End If

                        If Not IsDBNull(sqlRdr.Item("PLastCheck")) Then
                            newRow.Item("Field7") = sqlRdr.Item("PLastCheck").ToString
                        End If

                        If Not IsDBNull(sqlRdr.Item("PCondition")) Then
                            newRow.Item("Field8") = sqlRdr.Item("PCondition")
                        End If

                        If Not IsDBNull(sqlRdr.Item("PRebuilt")) Then
                            newRow.Item("Field9") = sqlRdr.Item("PRebuilt").ToString
                        End If

                    End If

                    ' Every imported row gets ModuleNo 4000, and ParentID takes the EquipCnt of
                    ' the source row so the Special row points back to that equipment.
                    newRow.Item("ModuleNo") = 4000
                    newRow.Item("ParentID") = sqlRdr.Item("EquipCnt")
                    newRow.EndEdit()

                    ' The row is added to the table before ACCSave, so it is in the Added state
                    ' when the save runs.
                    DatSet1.Tables(sTable).Rows.Add(newRow)

                    ACCSave(DatSet1, AdoDa1, sTable)
                    newRow = Nothing

                End If
            End While
            sqlRdr.Close()
            AdoCon1.Close()
        End If

        sqlRdr.Close()
        Exit Sub

ImportMotors_Err:
        If Command() = "DevDebug" Then
            MessageBox.Show(Err.Description, "ImportMotors", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Resume Next
    End Sub

    ''' <summary>
    ''' Rewrites every QuickAssign ItemType through a fixed table of old-to-new codes and writes -1
    ''' for any code the table does not list. After the loop, all rows holding -1 are deleted.
    ''' </summary>
    Public Sub ConvertQuicK()
        On Error GoTo ConvertQuicK_Err
        Dim sSqlR As String = "SELECT * FROM QuickAssign ORDER BY ItemType"
        Dim sSqlW As String = "SELECT * FROM QuickAssign"
        Dim sTable As String = "QuickAssign"
        Dim strConn As String = MainConnection
        Dim strConn1 As String = MainConnection

        Dim DatSet1 As DataSet
        Dim sqlcmd As OleDbCommand
        Dim sqlRdr As System.Data.OleDb.OleDbDataReader
        Dim conn As OleDbConnection
        Dim AdoCon1 As OleDbConnection
        Dim AdoCmd As OleDbCommand
        Dim AdoDa1 As OleDbDataAdapter


        conn = New OleDbConnection(strConn1)
        conn.Open()

        sqlcmd = New OleDbCommand(sSqlR, conn)
        sqlRdr = sqlcmd.ExecuteReader
        If sqlRdr.IsClosed Then
            Exit Sub
        End If

        If IsNothing(sqlRdr) Then
            Exit Sub
        End If

        If sqlRdr.HasRows Then
            Dim ItemTyp As Integer = -1

            AdoCon1 = New OleDbConnection(strConn)
            AdoCmd = New OleDbCommand(sSqlW, AdoCon1)
            AdoCmd.CommandTimeout = 30
            AdoDa1 = New OleDbDataAdapter
            AdoDa1.SelectCommand = AdoCmd
            AdoDa1.MissingSchemaAction = MissingSchemaAction.AddWithKey

            'Create an empty DataSet object to hold information from the database
            AdoCon1.Open()
            DatSet1 = New DataSet
            Dim DatRow As DataRow
            AdoDa1.Fill(DatSet1, sTable)
            While sqlRdr.Read
                ' ItemTyp is reset for every row, so a null ItemType, or a code with no case
                ' below, is written as -1.
                ItemTyp = -1
                If Not IsDBNull(sqlRdr.Item("AssignID")) Then
                    ' Find relies on the primary key loaded by AddWithKey, so AssignID must be
                    ' that key for the lookup to return the row.
                    DatRow = DatSet1.Tables(sTable).Rows.Find(sqlRdr.Item("AssignID"))
                    If Not IsDBNull(sqlRdr.Item("ItemType")) Then
                        ' Select Case runs only the first matching case and never falls through,
                        ' so the empty cases 2878, 4852, 6604 and 6605 leave -1 and those rows are
                        ' deleted later. For example, a stored 4932 becomes 8200 and 6606 becomes
                        ' 16, while 6604 becomes -1.
                        Select Case sqlRdr.Item("ItemType")
                            Case 14041
                                ItemTyp = 20
                            Case 2878
                            Case 4852
                            Case 4932
                                ItemTyp = 8200
                            Case 4934
                                ItemTyp = 8202
                            Case 4945
                                ItemTyp = 8204
                            Case 6602
                                ItemTyp = 4010
                            Case 6604
                            Case 6605
                            Case 6606
                                ItemTyp = 16
                            Case 6607
                                ItemTyp = 4014
                            Case 6608
                                ItemTyp = 4016
                            Case 6663
                                ItemTyp = 3015
                            Case 6666
                                ItemTyp = 3025
                            Case 13390
                                ItemTyp = 4008
                            Case 14041
                                ItemTyp = 20
                            Case 6617
                                ItemTyp = 4012
                            Case 6663
                                ItemTyp = 3015
                            Case 6666
                                ItemTyp = 3025
                            Case 6670
                                ItemTyp = 3010
                            Case 4833
                                ItemTyp = 8010
                            Case 4848
                                ItemTyp = 8020
                            Case 4846
                                ItemTyp = 8024
                            Case 7836
                                ItemTyp = 6004
                        End Select
                    End If
                    DatRow.BeginEdit()
                    DatRow.Item("ItemType") = ItemTyp
                    DatRow.EndEdit()
                    ACCSave(DatSet1, AdoDa1, sTable)
                    DatRow = Nothing
                End If
            End While
        End If

        sqlRdr.Close()
        ' The delete runs after the reader is closed, whether or not any rows were read. It
        ' removes every row whose ItemType is -1, including rows that already held -1.
        oleDeleteRecs(MainConnection, "QuickAssign", "ItemType", "-1")
        Exit Sub

ConvertQuicK_Err:
        If Command() = "DevDebug" Then
            MessageBox.Show(Err.Description, "ConvertQuicK", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Resume Next
    End Sub

    ''' <summary>
    ''' Deletes all rows in tblName where fldName equals delValue and returns True on success, False
    ''' otherwise. No return type is declared, so the result comes back as an Object holding a
    ''' Boolean.
    ''' </summary>
    Public Function oleDeleteRecs(ByVal strConn As String, ByVal tblName As String, ByVal fldName As String, ByVal delValue As String)

        Dim AdoCon As OleDbConnection
        Dim AdoDA As New OleDbDataAdapter
        Dim AdoSQL As String

        oleDeleteRecs = False
        ' delValue is inserted without quotes, which suits numeric fields. For example,
        ' QuickAssign, ItemType and -1 give DELETE FROM QuickAssign WHERE ItemType = -1.
        AdoSQL = "DELETE FROM " & tblName & " WHERE " & fldName & " = " & delValue
        AdoCon = New OleDbConnection(strConn)
        Try
            AdoCon.Open()
            ' The adapter's DeleteCommand only carries the command; ExecuteNonQuery runs it
            ' directly on the open connection.
            AdoDA.DeleteCommand = AdoCon.CreateCommand()
            AdoDA.DeleteCommand.CommandText = AdoSQL
            AdoDA.DeleteCommand.ExecuteNonQuery()
            oleDeleteRecs = True
            If Command() = "DevDebug" Then
                MsgBox(tblName & " Row(s) Deleted !! ")
            End If
        Catch excError As Exception
            ' Failures here always show a message box, not only in DevDebug mode, and the function
            ' returns False.
            MsgBox(excError.ToString)
        End Try
        ' Close runs on both paths; closing a connection that never opened does not raise.
        AdoCon.Close()
    End Function

    ''' <summary>
    ''' Maps an old part counter to its new PartCnt by matching Inventory.oldID in connDesMain. It
    ''' returns -1 when the connection fails or no row carries that old counter.
    ''' </summary>
    Public Function GetNewPartUID(OldCntNo As Integer) As Integer
        Dim RstTemp As OleDbDataReader
        Dim CmdTemp As OleDbCommand
        Dim CnnTemp As OleDbConnection
        Dim sSql As String
        Dim NewCntNo As Integer = -1


        sSql = "SELECT OldID, PartCnt, Description FROM Inventory WHERE oldID = " & OldCntNo & " ORDER BY Description"
        CnnTemp = New OleDbConnection(connDesMain)
        Try
            CnnTemp.Open()
        Catch excCon As Exception
            If Command() = "DevDebug" Then
                Dim strError As String = excCon.Message & "(Open Connection)" & vbCrLf & vbCrLf & sSql & vbCrLf & vbCrLf & connDesMain
                MessageBox.Show(strError, "Get New Part UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            CnnTemp.Close()
            Return NewCntNo
        End Try

        CmdTemp = New OleDbCommand(sSql, CnnTemp)

        ' Query and read errors are not caught and reach the caller; if several parts share an
        ' oldID, only the first by Description is used.
        RstTemp = CmdTemp.ExecuteReader
        If RstTemp.HasRows Then
            RstTemp.Read()
            NewCntNo = RstTemp.Item("PartCnt")
        End If

        RstTemp.Close()
        CnnTemp.Close()

        Return NewCntNo

    End Function

    ''' <summary>
    ''' Finds the new UniqueID for an old property counter through the temporary oldID column in
    ''' the destination database. Returns -1 when there is no match or the connection fails.
    ''' </summary>
    Public Function GetNewPropertyUID(OldCntNo As Integer) As Integer
        Dim RstTemp As OleDbDataReader
        Dim CmdTemp As OleDbCommand
        Dim CnnTemp As OleDbConnection
        Dim sSql As String
        Dim NewCntNo As Integer = -1


        sSql = "SELECT oldID, UniqueID, Description FROM Properties WHERE oldID = " & OldCntNo & " ORDER BY Description"
        CnnTemp = New OleDbConnection(connDesMain)
        Try
            CnnTemp.Open()
        Catch excCon As Exception
            If Command() = "DevDebug" Then
                Dim strError As String = excCon.Message & "(Open Connection)" & vbCrLf & vbCrLf & sSql & vbCrLf & vbCrLf & connDesMain
                MessageBox.Show(strError, "Get New Property UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            CnnTemp.Close()
            Return NewCntNo
        End Try

        CmdTemp = New OleDbCommand(sSql, CnnTemp)

        ' Query and read errors are not caught and reach the caller; if several properties share
        ' an oldID, only the first by Description is read.
        RstTemp = CmdTemp.ExecuteReader
        If RstTemp.HasRows Then
            RstTemp.Read()
            NewCntNo = RstTemp.Item("UniqueID")
        End If

        RstTemp.Close()
        CnnTemp.Close()

        Return NewCntNo

    End Function

    ''' <summary>
    ''' Passes oldID with colType.adBigInt and 10 to adCreateField for each listed table. The tables
    ''' span the PO, main, issues and safety destination connections, and all four must be set
    ''' first.
    ''' </summary>
    Public Sub ADDoldID()
        adCreateField(connDesPO, "Purchase", "oldID", colType.adBigInt, 10)
        adCreateField(connDesPO, "BlanketPO", "oldID", colType.adBigInt, 10)
        adCreateField(connDesMain, "Inventory", "oldID", colType.adBigInt, 10)
        adCreateField(connDesMain, "Properties", "oldID", colType.adBigInt, 10)
        adCreateField(connDesMain, "Equipment", "oldID", colType.adBigInt, 10)
        adCreateField(connDesMain, "Employees", "oldID", colType.adBigInt, 10)
        adCreateField(connDesMain, "Procedures", "oldID", colType.adBigInt, 10)
        adCreateField(connDesMain, "DocFolders", "oldID", colType.adBigInt, 10)
        adCreateField(connDesMain, "Contacts", "oldID", colType.adBigInt, 10)
        adCreateField(connDesMain, "Tools", "oldID", colType.adBigInt, 10)
        adCreateField(connDesMain, "Users", "oldID", colType.adBigInt, 10)
        adCreateField(connDesIssues, "Issues", "oldID", colType.adBigInt, 10)
        adCreateField(connDesSafe, "Incidents", "oldID", colType.adBigInt, 10)
    End Sub

    ''' <summary>
    ''' Passes the same tables and column name to adRemoveField, in the same order as ADDoldID, so
    ''' the oldID lookups above must run before this.
    ''' </summary>
    Public Sub RemoveoldID()
        adRemoveField(connDesPO, "Purchase", "oldID")
        adRemoveField(connDesPO, "BlanketPO", "oldID")
        adRemoveField(connDesMain, "Inventory", "oldID")
        adRemoveField(connDesMain, "Properties", "oldID")
        adRemoveField(connDesMain, "Equipment", "oldID")
        adRemoveField(connDesMain, "Employees", "oldID")
        adRemoveField(connDesMain, "Procedures", "oldID")
        adRemoveField(connDesMain, "DocFolders", "oldID")
        adRemoveField(connDesMain, "Contacts", "oldID")
        adRemoveField(connDesMain, "Tools", "oldID")
        adRemoveField(connDesMain, "Users", "oldID")
        adRemoveField(connDesIssues, "Issues", "oldID")
        adRemoveField(connDesSafe, "Incidents", "oldID")
    End Sub

End Module
