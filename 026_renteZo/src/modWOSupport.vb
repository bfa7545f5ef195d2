' Shared work-order helpers. GetTaskTypes loads the single WOSettings row into the module's set*
' fields and the TaskType/TaskColor arrays, and other code reads those values afterwards. When
' that table is empty, GetTaskTypes uses built-in type names and has CreateWOSettings insert a
' default row. Option strings are flag strings read by position with GetElement and
' GetElementValue, and RecurFrequencies and WOStatus turn stored zero-based indexes into display
' text. The remaining functions look up one value by ID through the WODataReader and
' MainDataReader helpers, or load the company logo from MainSettings as an image.
Imports C1.C1Report
Imports DevExpress
Imports DALTATOPreview
Imports System.Drawing.Imaging
Imports System.IO

Module modWOSupport
    ''' <summary>
    ''' Filled from DefStart and DefEnd only when those columns are not null, so a null column keeps
    ''' whatever value was loaded before; the default row stores "8:00 AM" and "5:00 PM".
    ''' </summary>
    Public setStartTime As String
    Public setEndTime As String
    Public setSkipWeekends As Boolean
    Public setInServiceOnly As Boolean
    ''' <summary>
    ''' Becomes 30 when DaysAdvance is null.
    ''' </summary>
    Public setDaysInAdvance As Integer
	Public setWOControl As String
	Public setPMControl As String
	Public setUseUser As Boolean
    Public setUser1 As String
    Public setUser2 As String
	Public setUseCustom As Boolean
	Public setComments As String
	''' <summary>
	''' Positional flag strings of '1' and '0' read with GetElementValue; the default row stores 20
	''' characters with the first nine set to '1'.
	''' </summary>
	Public setPMOpts As String
	Public setWOOpts As String
    Public setUseAudit As Boolean
	''' <summary>
	''' Each line count is reset to its default (3 parts, 5 steps, 3 sign lines) on every
	''' GetTaskTypes call before the column is read, so a null column gives the default rather than
	''' an older value.
	''' </summary>
	Public setWOPartLines As Short
	Public setWOStepsLines As Short
	Public setWOSignLines As Short
	Public setPMPartLines As Short
	Public setPMStepsLines As Short
	Public setPMSignLines As Short
	Public SettingsGuid As Guid
	''' <summary>
	''' TaskType and TaskColor hold the 12 work order types (0-11) that GetTaskTypes fills.
	''' </summary>
	Public TaskType(11) As String
	Public TaskColor(11) As Integer

	''' <summary>
	''' Mid is 1-based and returns "" when the offset is past the end, so
	''' GetElement("11111111100000000000", 9) gives "1", offset 10 gives "0" and offset 25 gives "".
	''' A blank or whitespace-only string short-circuits to "".
	''' </summary>
	Public Function GetElement(ByVal ElementStr As String, ByVal ElemOffset As Integer, Optional ByVal ElemLength As Integer = 1) As String
		If Trim(ElementStr) = "" Then
			GetElement = ""
		Else
			GetElement = Mid(ElementStr, ElemOffset, ElemLength)
		End If
	End Function

	''' <summary>
	''' True only when the character at the 1-based offset is "1"; a blank string, an offset past
	''' the end or any other character gives False. With the default option string, offset 9 is True
	''' and offset 10 is False.
	''' </summary>
	Public Function GetElementValue(ByVal ElementStr As String, ByVal ElemOffset As Integer) As Boolean
		If Trim(ElementStr) = "" Then
			GetElementValue = False
		ElseIf Mid(ElementStr, ElemOffset, 1) = "1" Then 
			GetElementValue = True
		Else
            GetElementValue = False
        End If

    End Function

    ''' <summary>
    ''' Choose is 1-based, hence FreqIndex + 1: index 0 gives "None", 2 gives "Every XX Days" and 15
    ''' gives "Every XX Years". An index outside 0 to 15 makes Choose return Nothing.
    ''' </summary>
    Public Function RecurFrequencies(ByVal FreqIndex As Integer) As String
		RecurFrequencies = Choose(FreqIndex + 1, "None", "Every XX Units", "Every XX Days", "XX Days (Mon-Fri)", "Daily", "Daily (Mon-Fri)", "Weekly", "Bi-Weekly", "Every XX Weeks", "Monthly", "Bi-Monthly", "Every XX Months", "Quarterly", "Semi-Annually", "Annually", "Every XX Years")
	End Function

	''' <summary>
	''' Same index shift as RecurFrequencies: 0 is "New Request", 9 is "Completed" and 11 is
	''' "Other"; indexes outside 0 to 11 give Nothing.
	''' </summary>
	Public Function WOStatus(ByVal StatusIndex As Integer) As String
		WOStatus = Choose(StatusIndex + 1, "New Request", "Waiting Approval", "Waiting on Parts", "Waiting on Labor", "Waiting on Production", "Waiting on Contractor", "On Hold (General)", "Ready", "In-Progress", "Completed", "Disapproved", "Other")
	End Function

	''' <summary>
	''' Loads the work-order settings into the module fields. It reads the first WOSettings row, or
	''' on an empty table writes a default row through CreateWOSettings.
	''' </summary>
	Public Sub GetTaskTypes()
		'       Oct. 21, 2021

		Dim cKey As String

		cKey = "SELECT * FROM WOSettings"
		Dim dRead As OleDb.OleDbDataReader = WODataReader(cKey)
		
		' Colors are reset before any read, so every color column that is null, and every color on
		' the empty-table path, ends up with this default value.
		For a As Short = 0 To 11
			TaskColor(a) = -1644806
		Next
		
		Try
			' On an empty table only the names are set; the set* fields keep their earlier values
			' (for example setDaysInAdvance stays 0 on a first run) until a later call reads the
			' row just inserted.
			If Not dRead.HasRows Then
				TaskType(0) = "Planned Maintenance"
				TaskType(1) = "Recurring Inspection"
				TaskType(2) = "Recurring Calibration"
				TaskType(3) = "Recurring Mini-PM"
				TaskType(4) = "Contracted PM"
				TaskType(5) = "Contracted Work Order"
				TaskType(6) = "Safety - Imminent Danger"
				TaskType(7) = "Safety - Safety Hazard"
				TaskType(8) = "Safety - Safety Concern"
				TaskType(9) = "Standard Work Order"
				TaskType(10) = "Emergency Repair"
                TaskType(11) = "Urgent Repair"
                dRead.Close()

                CreateWOSettings()
                dRead.Close()
                Exit Sub
            End If
			' Only the first row is read; any further WOSettings rows are ignored.
			dRead.Read()

            TaskType(0) = (dRead("PM1"))
            TaskType(1) = (dRead("PM2"))
            TaskType(2) = (dRead("PM3"))
            TaskType(3) = (dRead("PM4"))
			TaskType(4) = (dRead("Contract1"))
			TaskType(5) = (dRead("Contract2"))
			TaskType(6) = (dRead("WO1"))
			TaskType(7) = (dRead("WO2"))
			TaskType(8) = (dRead("WO3"))
			TaskType(9) = (dRead("WO4"))
			TaskType(10) = (dRead("WO5"))
            TaskType(11) = (dRead("WO6"))

            If Not IsDBNull(dRead("colorPM1")) Then TaskColor(0) = dRead("colorPM1")
            If Not IsDBNull(dRead("colorPM2")) Then TaskColor(1) = dRead("colorPM2")
            If Not IsDBNull(dRead("colorPM3")) Then TaskColor(2) = dRead("colorPM3")
            If Not IsDBNull(dRead("colorPM4")) Then TaskColor(3) = dRead("colorPM4")
            If Not IsDBNull(dRead("colorContract1")) Then TaskColor(4) = dRead("colorContract1")
            If Not IsDBNull(dRead("colorContract2")) Then TaskColor(5) = dRead("colorContract2")
            If Not IsDBNull(dRead("colorWO1")) Then TaskColor(6) = dRead("colorWO1")
            If Not IsDBNull(dRead("colorWO2")) Then TaskColor(7) = dRead("colorWO2")
            If Not IsDBNull(dRead("colorWO3")) Then TaskColor(8) = dRead("colorWO3")
            If Not IsDBNull(dRead("colorWO4")) Then TaskColor(9) = dRead("colorWO4")
            If Not IsDBNull(dRead("colorWO5")) Then TaskColor(10) = dRead("colorWO5")
            If Not IsDBNull(dRead("colorWO6")) Then TaskColor(11) = dRead("colorWO6")

            If Not IsDBNull(dRead("DaysAdvance")) Then
                setDaysInAdvance = dRead("DaysAdvance")
            Else
                setDaysInAdvance = 30
            End If

            If Not IsDBNull(dRead("DefEnd")) Then setEndTime = dRead("DefEnd")
            If Not IsDBNull(dRead("InServiceOnly")) Then setInServiceOnly = dRead("InServiceOnly")
            If Not IsDBNull(dRead("PMControlNo")) Then setPMControl = dRead("PMControlNo")
            If Not IsDBNull(dRead("WOControlNo")) Then setWOControl = dRead("WOControlNo")
            If Not IsDBNull(dRead("PMOpts")) Then setPMOpts = dRead("PMOpts")
            If Not IsDBNull(dRead("SkipWeekends")) Then setSkipWeekends = dRead("SkipWeekends")
            If Not IsDBNull(dRead("DefStart")) Then setStartTime = dRead("DefStart")
            If Not IsDBNull(dRead("UseAudits")) Then setUseAudit = dRead("UseAudits")
            If Not IsDBNull(dRead("PMUseComments")) Then setUseCustom = dRead("PMUseComments")
            If Not IsDBNull(dRead("User1")) Then setUser1 = dRead("User1")
            If Not IsDBNull(dRead("User2")) Then setUser2 = dRead("User2")
            If Not IsDBNull(dRead("UseDefined")) Then setUseUser = dRead("UseDefined")
            If Not IsDBNull(dRead("WOOpts")) Then setWOOpts = dRead("WOOpts")
            ' The default is assigned first and replaced only by a non-null column, so null means
            ' 3.
            setWOPartLines = 3
            If Not IsDBNull(dRead("WOPartsLines")) Then setWOPartLines = dRead("WOPartsLines")

            setWOStepsLines = 5
            If Not IsDBNull(dRead("WOStepsLine")) Then setWOStepsLines = dRead("WOStepsLine")

            setWOSignLines = 3
            If Not IsDBNull(dRead("WOSignLines")) Then setWOSignLines = dRead("WOSignLines")

            setPMPartLines = 3
            If Not IsDBNull(dRead("PMPartsLines")) Then setPMPartLines = dRead("PMPartsLines")

            setPMStepsLines = 5
            If Not IsDBNull(dRead("PMStepsLines")) Then setPMStepsLines = dRead("PMStepsLines")

            setPMSignLines = 3
            If Not IsDBNull(dRead("PMSignLines")) Then setPMSignLines = dRead("PMSignLines")

        Catch ex As Exception
			Throw (ex)
		End Try

		dRead.Close()

	End Sub
    ''' <summary>
    ''' Inserts one default WOSettings row and returns True once it is written. Filling the adapter
    ''' gives the DataSet the table's columns so NewRow has the right schema. The command builder
    ''' then derives an INSERT from the adapter's SELECT, and Update sends only the added row. Any
    ''' failure is rethrown, so the function never returns False.
    ''' </summary>
    Public Function CreateWOSettings() As Boolean
        Dim r As OleDb.OleDbDataAdapter
        Dim DS As DataSet
        Dim objRow As DataRow
        Dim tkey As String
        Dim cBuild As OleDb.OleDbCommandBuilder
        Dim sKey As String
        Dim cConn As String

        CreateWOSettings = False
        tkey = "SELECT * FROM WOSettings"
        ' The adapter is given a connection string rather than an open connection, so Fill and
        ' Update open and close their own connection.
        r = New OleDb.OleDbDataAdapter(tkey, WOConnect())
        DS = New DataSet("WOSettings")
        r.Fill(DS, "WOSettings")

        objRow = DS.Tables("WOSettings").NewRow
        objRow.BeginEdit()
        With objRow
            .Item("NextWO") = 1
            .Item("DaysAdvance") = 30
            ' Same 20-position layout that GetElementValue reads; here positions 1 to 9 are on and
            ' 10 to 20 are off.
            .Item("PMOpts") = "11111111100000000000"
            .Item("WOOpts") = "11111111100000000000"
            .Item("MiscOpts") = "00000000000000000000"
            .Item("DefStart") = "8:00 AM"
            .Item("DefEnd") = "5:00 PM"
            .Item("PMComments") = "Comments"
            .Item("PMUseComments") = False
            .Item("UseDefined") = False
            .Item("InServiceOnly") = False
            .Item("SkipWeekends") = False
            .Item("UseAudits") = False
            .Item("PM1") = "Planned Maintenance"
            .Item("PM2") = "Recurring Inspection"
            .Item("PM3") = "Recurring Calibration"
            .Item("PM4") = "Recurring Mini-PM"
            .Item("Contract1") = "Contracted PM"
            .Item("Contract2") = "Contracted Work Order"
            .Item("WO1") = "Safety - Imminent Danger"
            .Item("WO2") = "Safety - Safety Hazard"
            .Item("WO3") = "Safety - Safety Concern"
            .Item("WO4") = "Standard Work Orders"
            .Item("WO5") = "Emergency Repair"
            .Item("WO6") = "Urgent Repair"
        End With
        objRow.EndEdit()
        DS.Tables("WOSettings").Rows.Add(objRow)

        Try

            cConn = WOConnect()
            sKey = "SELECT * FROM WOSettings "

            ' GetInsertCommand builds its column list from the SELECT on the same adapter, so the
            ' inserted columns match what Fill loaded.
            cBuild = New OleDb.OleDbCommandBuilder(r)
            r.InsertCommand = cBuild.GetInsertCommand()
            ' Update issues the INSERT for the row in Added state; AcceptChanges then marks it
            ' unchanged in the local DataSet.
            r.Update(DS, "WOSettings")
            DS.AcceptChanges()
            CreateWOSettings = True

        Catch ex As Exception
            Throw (ex)
        End Try
    End Function

    ''' <summary>
    ''' Returns "" for a negative ID or when no employee matches; otherwise it returns the Name of
    ''' the first matching row. The Finally block closes the reader on both the success and the
    ''' exception path.
    ''' </summary>
    Public Function EmployeeName(ByVal EmployID As Integer) As String
        'Purpose: Return the Employee Name for the given EmployID
        Dim sKey As String
        Dim eRead As OleDb.OleDbDataReader

        sKey = "SELECT * FROM Employees WHERE EmployID = " & EmployID.ToString
        EmployeeName = ""
        If EmployID < 0 Then Exit Function

        eRead = MainDataReader(sKey)

        Try
            If eRead.HasRows Then
                eRead.Read()
                EmployeeName = eRead("Name")
            End If

        Catch ex As Exception
            Throw (ex)
        Finally
            eRead.Close()
        End Try
    End Function

    ''' <summary>
    ''' Both ByRef outputs are reset before any check, so the caller gets "" and 0 for a negative
    ''' ID, an unmatched ID or null columns.
    ''' </summary>
    Public Sub EmployeeNamePay(ByVal EmployID As Integer, ByRef empName As String, ByRef empHourRate As Double)
        'Purpose: Return the Employee Name and Hourly Pay Rate
        '         for the given EmployID
        Dim sKey As String
        Dim eRead As OleDb.OleDbDataReader

        sKey = "SELECT * FROM Employees WHERE EmployID = " & EmployID.ToString
        empName = ""
        empHourRate = 0
        If EmployID < 0 Then Exit Sub

        eRead = MainDataReader(sKey)

        Try
            If eRead.HasRows Then
                eRead.Read()
                If Not IsDBNull(eRead("Name")) Then empName = eRead("Name")
                ' Val parses the leading number of the value, so "12.50" gives 12.5 and
                ' non-numeric text gives 0.
                If Not IsDBNull(eRead("PayRate")) Then empHourRate = Val(eRead("PayRate"))
            End If

        Catch ex As Exception
            Throw (ex)
        End Try
        eRead.Close()
    End Sub

    ''' <summary>
    ''' Looks up the part by the PartCnt column and returns 0 for a negative ID, no matching row or
    ''' a null UnitPrice.
    ''' </summary>
    Public Function PartUnitPrice(ByVal PartID As Integer) As Double
        'Purpose: Return the Part Unit Price for the given Part ID.
        Dim sKey As String
        Dim iRead As OleDb.OleDbDataReader

        sKey = "SELECT * FROM Inventory WHERE PartCnt = " & PartID.ToString
        PartUnitPrice = 0
        If PartID < 0 Then Exit Function
        iRead = MainDataReader(sKey)

        Try
            If iRead.HasRows Then
                iRead.Read()
                If Not IsDBNull(iRead("UnitPrice")) Then PartUnitPrice = iRead("UnitPrice")
            End If
        Catch ex As Exception
            Throw (ex)
        End Try
        iRead.Close()
    End Function

    ''' <summary>
    ''' Starts with a space plus newline so callers get non-empty text when the instruction row is
    ''' missing or its text is null. Unlike the employee and part lookups, this one reads from the
    ''' work-order database through WODataReader.
    ''' </summary>
    Public Function GetInstructions(ByVal RecID As Integer) As String
        'Purpose:  Return the instructions associated with the given id
        Dim sKey As String
        Dim dRead As OleDb.OleDbDataReader

        sKey = "SELECT * FROM Instructions WHERE InstructID = " & RecID.ToString

        GetInstructions = " " & vbNewLine
        dRead = WODataReader(sKey)

        Try
            If dRead.HasRows Then
                dRead.Read()
                If Not IsDBNull(dRead("Instructions")) Then GetInstructions = dRead("Instructions")
            End If

        Catch ex As Exception
            Throw (ex)
        End Try

        dRead.Close()
    End Function

    ''' <summary>
    ''' Loads the whole MainSettings table and decodes the Logo bytes of its last row; it returns
    ''' Nothing when the table is empty. Fill opens and closes the connection itself.
    ''' </summary>
    Public Function GetCoLogo2() As Image
        '       Oct. 24, 2021
        'Piece of code to read the database and return the picture field of Company Logo
		Dim cKey As String
		Dim mCmd As OleDb.OleDbCommand
		Dim mCon As OleDb.OleDbConnection
		Dim mRead As OleDb.OleDbDataAdapter
		Dim mData As DataSet
		Dim MaxRec As Integer

        GetCoLogo2 = Nothing
		cKey = "SELECT * FROM MainSettings"
		mCon = New OleDb.OleDbConnection(MainConnect)
		mCmd = New OleDb.OleDbCommand(cKey, mCon)
		mRead = New OleDb.OleDbDataAdapter(mCmd)
		mData = New DataSet
		mRead.Fill(mData, "MainSettings")
		MaxRec = mData.Tables("MainSettings").Rows.Count

		If MaxRec > 0 Then
			Dim Pic() As Byte = mData.Tables("MainSettings").Rows(MaxRec - 1).Item("Logo")
			Dim ms As New MemoryStream(Pic)
			' The MemoryStream is not closed, because Image.FromStream needs its stream to stay
			' open for as long as the image is used.
			GetCoLogo2 = Image.FromStream(ms)
		End If
		mCon.Close()
	End Function

    ''' <summary>
    ''' Reads the Logo column of the first MainSettings row through a sequential-access reader,
    ''' copies it into a byte buffer with GetBytes and decodes that buffer as an image. Errors jump
    ''' to Err_Handler, which shows a message box.
    ''' </summary>
    Public Function GetCoLogo() As Image
        '       Feb. 8, 2022

        Dim CnMain As New OleDb.OleDbConnection(MainConnect())
        Dim Cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT Logo FROM MainSettings", CnMain)

        On Error GoTo Err_Handler

        Dim bufferImage As System.Byte()
        Dim msBuffer As System.IO.MemoryStream
        Dim imageOut As System.Drawing.Image

        CnMain.Open()
        Dim dr As OleDb.OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.SequentialAccess)

        dr.Read()

        ' assumes the 0 column is "the image column"

        ' get the size of the return column value

        Dim size As Integer = dr(0).Length

        ' setup a place to put the temp return image
        bufferImage = New Byte(size - 1) {}

        ' Read the bytes into the buffer
        Dim retval As Long
        Dim startIndex As Integer = 0
        ' GetBytes copies from field offset 0 into the whole buffer, which was sized from the
        ' column's length.
        retval = dr.GetBytes(0, startIndex, bufferImage, 0, bufferImage.Length)

        ' transfer your temp buffer into a wrapped stream
        msBuffer = New System.IO.MemoryStream(bufferImage)

        ' Create the return image back from the wrapped stream
        imageOut = System.Drawing.Image.FromStream(msBuffer)
' Reached both by falling through after success and by the On Error jump, so the reader and
' connection are closed on either path. Err.Number is greater than 0 only on the error path, and
' imageOut stays unassigned if the failure came before decoding.
Err_Handler:
        If dr IsNot Nothing Then dr.Close()
        CnMain.Close()

        If Err.Number > 0 Then
            MessageBox.Show(Err.Description, "GetCoLogo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Return imageOut
    End Function

    ''' <summary>
    ''' Returns the first MainSettings logo as a Bitmap, or Nothing when there is no row or decoding
    ''' fails; both kinds of failure are shown in a message box.
    ''' </summary>
    Public Function GetImageFromDB() As System.Drawing.Bitmap
        '       Feb. 8, 2022

        GetImageFromDB = Nothing

        Try
            Dim DBCon As New OleDb.OleDbConnection()
            DBCon.ConnectionString = MainConnect()
            DBCon.Open()

            Dim tbcmd2 As OleDb.OleDbCommand = DBCon.CreateCommand
            tbcmd2.CommandText = "SELECT Logo FROM MainSettings"

            Dim dr2 As OleDb.OleDbDataReader = tbcmd2.ExecuteReader

            If (dr2.Read = True) Then

                Try

                    Dim imgData As Byte() = DirectCast(dr2.Item(0), Byte())

                    Dim ms As New MemoryStream(imgData)
                    ' store it in bitmap
                    Dim bmp As Bitmap
                    ' Copying into a new Bitmap separates the result from the stream, which is why
                    ' ms can be closed before the bitmap is returned.
                    Using src As New Bitmap(ms)
                        bmp = New Bitmap(src)
                    End Using
                    ms.Close()

                    GetImageFromDB = bmp

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Return Nothing
                End Try

            End If

            dr2.Close()

            DBCon.Close()

            tbcmd2.Dispose()

            DBCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            GetImageFromDB = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Opens its own connection from My.Settings.MCMainConnectionString instead of going through
    ''' MainDataReader. It returns 0 when there is no matching employee or when PayRate is null, and
    ''' it parses PayRate with Val like EmployeeNamePay.
    ''' </summary>
    Public Function EmployPayRate(ByVal RecNo As Integer) As Double
        'Purpose: Return the employee hourly rate
        Dim cmd As OleDb.OleDbCommand
        Dim CN As OleDb.OleDbConnection
        Dim cReader As OleDb.OleDbDataReader
        Dim cKey As String
        Dim EmployRate As Double
        Dim mConnection As String

        EmployRate = 0
        cKey = "SELECT * FROM Employees WHERE EmployID = " & RecNo.ToString
        mConnection = My.Settings.MCMainConnectionString
        CN = New OleDb.OleDbConnection(mConnection)

        Try
            CN.Open()
        Catch ex As Exception
            Dim ErrMsg As String

            ErrMsg = ex.Message & vbNewLine & vbNewLine & mConnection
            MessageBox.Show(ErrMsg, "Open Report Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Exit Function returns the unassigned function value, so an open failure yields 0
            ' after the message, which includes the connection string.
            Exit Function
        End Try

        cmd = New OleDb.OleDbCommand(cKey, CN)
        cReader = cmd.ExecuteReader

        If cReader.HasRows Then
            cReader.Read()
            If Not IsDBNull(cReader("PayRate")) Then EmployRate = Val(cReader("PayRate"))
        End If

        cReader.Close()
        CN.Close()

        Return EmployRate
    End Function
End Module
