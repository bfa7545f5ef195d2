Partial Public Class ExcelReports
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents SS1 As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents rbExportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExportHTML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExportPDF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbZoomIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbZoomOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgZoom As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbCreateChart As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgChart As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem

#Region "New Report Code"

    Private Sub rbNewReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbNewReport.ItemClick

        If frmRptWizard.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            ' Get the sql string from Tag.
            RptSQL = frmRptWizard.Tag

            RptConn = frmRptWizard.txtConnection.Text

            If Command() = "WelriTia" Then MessageBox.Show(RptSQL, "Development", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ShowReport(RptSQL, RptConn)
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End If

        ' Disposing the default instance means the next use of the wizard gets a new form rather
        ' than the one just closed.
        frmRptWizard.Dispose()


    End Sub

    Private Sub GetFields(ByVal strSQL As String, ByVal FNames() As String, ByRef FCount As Integer)
        ' Extract the Field Count and Field Names from the SQL statement.

        Dim X As Short
        Dim TempStr As String

        ' Skips the first six characters, so the statement is expected to start with SELECT. The
        ' field list is whatever lies between there and the first "FROM".
        TempStr = Mid(strSQL, 7, Len(strSQL))
        X = InStr(TempStr, "FROM")
        TempStr = Mid(TempStr, 1, X - 1)

        ' Step thru and extract the field names.
        FCount = 0
        ' Names are stored from index 1, and index 0 is never used. The loop stops at 99 commas,
        ' and the last piece can make 100, which still fits the array of 0 to 100 that ShowReport
        ' allocates. For example, "SELECT a.Name, b.Qty FROM t" gives "a.Name" and "b.Qty".
        Do While InStr(TempStr, ",") > 0 And FCount < 99
            X = InStr(TempStr, ",")
            If X > 0 Then
                FCount = FCount + 1
                ' Pieces are split on every comma, including commas inside expressions.
                FNames(FCount) = Trim(Mid(TempStr, 1, X - 1))
                TempStr = Trim(Mid(TempStr, X + 1, Len(TempStr)))
            End If
        Loop
        ' Get the last piece.
        If Len(TempStr) > 0 Then
            FCount = FCount + 1
            FNames(FCount) = Trim(TempStr)
        End If

    End Sub

    Private Sub ShowReport(ByVal strSQL As String, ByVal strConn As String)
        Dim cmd As OleDb.OleDbCommand
        Dim OConn As OleDb.OleDbConnection
        Dim HeaderName As String
        Dim dr As OleDb.OleDbDataReader
        Dim rnbr As Integer
        Dim rpos As Integer
        Dim Field_Names() As String
        Dim FCnt As Integer
        Dim workbook1 As DevExpress.Spreadsheet.IWorkbook
        Dim workSheet1 As DevExpress.Spreadsheet.Worksheet
        Dim MDot As Integer

        ' Used to edit SQL if needed for testing.
        If Command() = "WelriTia" Then strSQL = InputBox("Report SQL" & vbCrLf & strSQL, "Report SQL-DEV", strSQL)

        ReDim Field_Names(100)
        FCnt = 0

        ' Create the new workbook & initial worksheet.
        SS1.Document.CreateNewDocument()
        ' Get a reference to the default Workbook
        workbook1 = SS1.Document
        ' Get the first worksheet in the workbook. 
        workSheet1 = workbook1.Worksheets(0)

        ' Connect to the database.
        OConn = New OleDb.OleDbConnection(strConn)
        cmd = New OleDb.OleDbCommand

        Try
            OConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & strConn, "Show Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Try
            cmd.Connection = OConn
            cmd.CommandText = strSQL
            dr = cmd.ExecuteReader
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & strSQL, "Show Report (Open Reader)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Field names come from the SQL text actually executed, after any edit above, not from the
        ' reader's schema.
        GetFields(strSQL, Field_Names, FCnt)

        rnbr = 0
        rpos = -1

        ' Header Names
        MDot = 0
        HeaderName = ""
        For rpos = 1 To FCnt
            ' The header is the text after the first dot, so "a.Name" gives "Name". The same rule
            ' is repeated below for the column lookup, and both must stay in step.
            If InStr(Field_Names(rpos), ".") > 0 Then
                MDot = InStr(Field_Names(rpos), ".")
                HeaderName = Mid(Field_Names(rpos), MDot + 1, Len(Field_Names(rpos)))
            Else
                HeaderName = Field_Names(rpos)
            End If
            If Trim(HeaderName) <> "" Then
                ' Put in the header.
                workSheet1.Cells(0, rpos - 1).Value = Trim(HeaderName)
                With workSheet1.Cells(0, rpos - 1)
                    .Font.FontStyle = DevExpress.Spreadsheet.SpreadsheetFontStyle.Bold
                    .Font.UnderlineType = DevExpress.Spreadsheet.UnderlineType.Single
                    .Alignment.Horizontal = DevExpress.Spreadsheet.SpreadsheetHorizontalAlignment.Center
                End With
            End If
        Next

        If dr.HasRows Then
            Do While dr.Read
                ' The counter is raised before writing, so data starts on row 1, under the
                ' headers.
                rnbr = rnbr + 1
                For rpos = 1 To FCnt
                    If InStr(Field_Names(rpos), ".") > 0 Then
                        MDot = InStr(Field_Names(rpos), ".")
                        HeaderName = Mid(Field_Names(rpos), MDot + 1, Len(Field_Names(rpos)))
                    Else
                        HeaderName = Field_Names(rpos)
                    End If
                    ' The lookup is by column name, so each header text must match a column name
                    ' the reader returns. Null values leave the cell blank.
                    If Not IsDBNull(dr.Item(HeaderName)) Then
                        ' Any value IsDate accepts, including a string that parses as a date, is
                        ' written as short-date text. Everything else is written as its string
                        ' form, so cells hold text rather than numbers.
                        If IsDate(dr.Item(HeaderName)) Then
                            workSheet1.Cells(rnbr, rpos - 1).Value = FormatDateTime(dr.Item(HeaderName), DateFormat.ShortDate)
                        Else
                            workSheet1.Cells(rnbr, rpos - 1).Value = dr.Item(HeaderName).ToString
                        End If
                    End If
                Next
            Loop
        End If

        ' Columns need X number of characters.
        For rpos = 1 To FCnt
            ' Autofit only runs over the FCnt columns taken from the SQL.
            workSheet1.Columns(rpos - 1).AutoFit()
        Next

        ' Close  
        dr.Close()
        OConn.Close()

    End Sub

    Private Sub rbSaveSetup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveSetup.ItemClick
        ' Save the Conn, SQL, and Title to a setup file, split with a "|".
        Dim SetupString As String
        Dim strFilePath As String
        Dim objWriter As System.IO.FileStream
        Dim ByteBuffer() As Byte

        If Trim(RptConn) <> "" And Trim(RptSQL) <> "" Then
            ' The file format is Conn|SQL|Title. Neither the connection nor the SQL may contain
            ' "|", or the fields shift when the file is read back.
            SetupString = Trim(RptConn) & "|" & Trim(RptSQL) & "|" & RptTitle

            With SaveDialog
                .AddExtension = True
                .FileName = "Report"
                .Filter = "Report Setup|*.rps"
                .Title = "Save Setup"
            End With

            If SaveDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                strFilePath = SaveDialog.FileName
                Try
                    If System.IO.File.Exists(strFilePath) Then System.IO.File.Delete(strFilePath)
                    objWriter = System.IO.File.Create(strFilePath)
                    ' GetBytes never writes the byte-order mark, so the file is plain UTF-8 text.
                    ByteBuffer = New System.Text.UTF8Encoding(True).GetBytes(SetupString)
                    objWriter.Write(ByteBuffer, 0, ByteBuffer.Length)
                    objWriter.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try
            End If
        Else
            MessageBox.Show("Cannot save the report setup because it is not setup correctly.", "Save Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub


    Private Sub rbLoadSetup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbLoadSetup.ItemClick
        OpenSetup()
    End Sub


    Public Sub OpenSetup()
        ' Read the setup and then connect and run the sql to get the data and create the columns..
        Dim strFilePath As String
        Dim objReader As System.IO.FileStream
        Dim ByteBuffer() As Byte
        Dim SavedFile As String
        Dim ECoder As System.Text.UTF8Encoding

        With OpenDialog
            .FileName = "*.rps"
            .Filter = "Report Setup|*.rps"
            .Title = "Open Setup"
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                strFilePath = .FileName

                ' Open a file using usual parameters (as reading).
                Try
                    ' Open the file
                    objReader = System.IO.File.Open(strFilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                    ' ReDim with 1024 gives a buffer of 1025 bytes.
                    ReDim ByteBuffer(1024)
                    SavedFile = ""
                    ECoder = New System.Text.UTF8Encoding(True)
                    ' Fill the byte array from the content of the file
                    Do While objReader.Read(ByteBuffer, 0, ByteBuffer.Length) > 0
                        ' Display the content of the file
                        SavedFile = SavedFile & ECoder.GetString(ByteBuffer)
                    Loop

                    ' Closes the text file
                    objReader.Close()

                    ' This sets RptConn, RptSQL and RptTitle before the wizard is loaded from
                    ' them.
                    BreakupFileString(SavedFile)

                    ' Send Connection and SQL to frmWizard and call to test inside of the wizard.
                    frmRptWizard.LoadSql(RptSQL, RptConn)

                    If frmRptWizard.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' Get the sql string from Tag.
                        RptSQL = frmRptWizard.Tag
                        RptConn = frmRptWizard.txtConnection.Text
                        ShowReport(RptSQL, RptConn)
                    End If
                    ' The wizard is disposed on both the OK and cancel paths, so the next open
                    ' starts from a new form.
                    frmRptWizard.Dispose()

                    ' Unable to open the file.
                Catch ex As Exception
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    MessageBox.Show(ex.Message, "Open Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try
            End If
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End With

    End Sub

    Private Sub BreakupFileString(ByVal SavedFile As String)
        ' Extract the SQL, Conn, and Title from the setup file. Each are split with a "|". 
        ' (Conn|SQL|Title)

        Dim n As Integer

        ' Each field is taken only when a "|" follows it. A field without a following "|" leaves
        ' its variable unchanged.
        n = InStr(SavedFile, "|")
        If n > 0 Then
            RptConn = Mid(SavedFile, 1, n - 1)
            SavedFile = Mid(SavedFile, n + 1, Len(SavedFile))
        End If

        n = InStr(SavedFile, "|")
        If n > 0 Then
            RptSQL = Mid(SavedFile, 1, n - 1)
            SavedFile = Mid(SavedFile, n + 1, Len(SavedFile))
        End If

        n = InStr(SavedFile, "|")
        If n > 0 Then
            RptTitle = Mid(SavedFile, 1, n - 1)
            SavedFile = Mid(SavedFile, n + 1, Len(SavedFile))
        End If

    End Sub

    Private Sub rbSaveReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveReport.ItemClick
        SaveFileAS(1)
    End Sub

    Private Sub rbPageSetup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPageSetup.ItemClick
        PrintSetup()
    End Sub

    Public Sub PrintSetup()
        ' Connect and run Print Setup.
        frmPrintSetup.LoadandConnect(SS1)
        frmPrintSetup.ShowDialog()
        frmPrintSetup.Dispose()

    End Sub

    Private Sub SaveFileAS(Optional FileType As Short = 1)
        ' FileType   0 = ss, 1 = rxml, 2 = xml

        ' Save as...       
        With SaveDialog
            .AddExtension = True

            .Filter = "Native Format (rxml)|*.rxml|XML (xml)|*.xml|Excel (xls)|*.xls|Web Page (html)|*.html"
            ' FilterIndex counts from 1, so 1 selects rxml, 2 xml, 3 xls and 4 html.
            .FilterIndex = FileType
        End With

        ' or show the dialog box and process the result
        If SaveDialog.ShowDialog() = DialogResult.OK Then
            SaveTheFile(SaveDialog.FileName)
        End If

    End Sub
    Private Sub SaveTheFile(ByVal SaveFileName As String)

        Dim workbook1 As DevExpress.Spreadsheet.IWorkbook
        ' Get a reference to the default Workbook
        workbook1 = SS1.Document

        Using saveStream As System.IO.FileStream = New System.IO.FileStream(SaveFileName, _
                                                                             System.IO.FileMode.Create, System.IO.FileAccess.ReadWrite)
            ' The content is always written as OpenXml, whatever extension or filter was chosen.
            workbook1.SaveDocument(saveStream, DevExpress.Spreadsheet.DocumentFormat.OpenXml)

        End Using


    End Sub

    Private Sub SaveFile()
        Dim FileNameCheck As String

        FileNameCheck = sbFileName.Caption

        ' The status bar caption serves as the current file path. When no file exists at that
        ' path, the user is asked for a name.
        If Not System.IO.File.Exists(FileNameCheck) Then
            SaveFileAS()
        Else
            ' Save As Spreadsheetl XMl.
            SaveTheFile(FileNameCheck)
        End If

    End Sub

    Private Sub FileOpen()

        Try
            With OpenDialog
                .FileName = ""
                .Filter = "All Files|*.*|DALTATO Reports|*.rxml|Excel File|*.xls|Extensive Markup|*.xml|Older Format|*.ss"
                ' Index 2 makes the rxml filter the default.
                .FilterIndex = 2
            End With
            If OpenDialog.ShowDialog() = DialogResult.OK Then
                If OpenDialog.FileName <> "" Then
                    OpenFile(OpenDialog.FileName)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description, "Error Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub OpenFile(ByVal FileName As String)
        ' Load a new document (DevXpress says only .Net Excel format can be opened. Other formats can be 
        ' imported into a .Net document... so only allowing xls to be opened.
        Dim workbook1 As DevExpress.Spreadsheet.IWorkbook
        ' Get a reference to the default Workbook

        If Trim(FileName) = "" Then
            MessageBox.Show("No file was selected to open.", "Open Document", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Not System.IO.File.Exists(FileName) Then
            MessageBox.Show(String.Format("File does not exist: {0}", FileName), "Open File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        workbook1 = SS1.Document

        'Loads a document from a stream.
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            ' The match is a substring test over the whole path, not just the extension. The first
            ' listed text found anywhere in the path decides which branch runs.
            If InStr(FileName, "xlsx") Then
                Using inStream As System.IO.FileStream = New System.IO.FileStream(FileName, System.IO.FileMode.Open)
                    workbook1.LoadDocument(inStream, DevExpress.Spreadsheet.DocumentFormat.OpenXml)
                End Using
            ElseIf InStr(FileName, ".rxml") Then
                Using inStream As System.IO.FileStream = New System.IO.FileStream(FileName, System.IO.FileMode.Open)
                    workbook1.LoadDocument(inStream, DevExpress.Spreadsheet.DocumentFormat.OpenXml)
                End Using
            ElseIf InStr(FileName, ".xml") Then
                Using inStream As System.IO.FileStream = New System.IO.FileStream(FileName, System.IO.FileMode.Open)
                    workbook1.LoadDocument(inStream, DevExpress.Spreadsheet.DocumentFormat.OpenXml)
                End Using
            ElseIf InStr(FileName, ".ss") Then
                ' This format is being deprecated. Should not happen except for testing as I work on this.
            End If
            ' The caption is set once any branch has run without error, and later saves write to
            ' this path.
            sbFileName.Caption = FileName
            Me.Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As Exception
            MessageBox.Show(Err.Description, "Error Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub rbOpenReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOpenReport.ItemClick
        FileOpen()
    End Sub

#End Region


End Class
