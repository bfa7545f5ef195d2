' Builds printable property reports with the C1 preview library and hands each finished document
' to a preview window. Each public entry point starts a document from rptBasicSettings, then calls
' section builders in a fixed order. Each builder runs one query through MainDataReader. Only when
' rows come back does it append a section header plus a table or rich text to the document body,
' so sections appear in call order and empty ones are left out. Field values pass through InfoRow
' or fmtString, which turn database nulls into blanks and show read errors in a message box
' instead of stopping the report.
Imports C1.C1Preview

Module modc1PropReports

	''' -----------------------------------------------------------------------------------------------------
	''' <summary>
	'''   This routine initializes the rendering object for the report and sets up the
	'''   header and footer
	''' </summary>
	''' <param name="rptTitle">
	'''   Description of the report.  This also appears at the top of the document in 
	'''   terms of what is being listed.
	''' </param>
	''' <returns>C1PrintDocument object ready for printing</returns>
	''' <remarks>
	''' This routine should be called at the beginning of EVERY routine called "printProperty" by 
	''' each module for this to work properly.
	''' </remarks>
	''' -----------------------------------------------------------------------------------------------------
	Function rptBasicSettings(ByVal rptTitle As String, Optional ByVal oLandscape As Boolean = False) As C1PrintDocument
		'Create objects
		rptBasicSettings = New C1PrintDocument

		'Start the doc - Clear it
		'--------------------------------------------------
		rptBasicSettings.Clear()

		' The header and footer will now be rendered on every page in the
		' document.
		' Create a header with a text style shortcut and bottom border.
		rptBasicSettings.PageLayout.PageHeader = New RenderText(rptTitle)
		rptBasicSettings.PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right
		rptBasicSettings.PageLayout.PageHeader.Style.Spacing.Bottom = "0.5cm"
		rptBasicSettings.PageLayout.PageHeader.Style.Borders.Bottom = LineDef.Default

		' Create a footer with a text style shortcut and top border.
		rptBasicSettings.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
		' The footer text holds the [PageNo] and [PageCount] tags, which the document fills in
		' with the current page and the page total when pages are generated, so the second page of
		' a three-page report reads Page 2 of 3.
		rptBasicSettings.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
		rptBasicSettings.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
		rptBasicSettings.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default

		' Landscape defaults to False, so a caller that omits the flag gets portrait pages; every
		' caller in this module passes False explicitly.
		rptBasicSettings.PageLayout.PageSettings.Landscape = oLandscape

	End Function

	''' <summary>
	''' This procedure will put a section header on the top of the report over the top of 
	''' the section that follows.  
	''' </summary>
	''' <param name="doc">Document to be printed</param>
	''' <param name="strHeader">Text to be in the header</param>
	''' <remarks>
	''' This is called after the main property information
	''' </remarks>
	Private Sub SectionHeader(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal strHeader As String)
		'This gets the Property Title and makes it a header before moving on
		Dim area As New RenderArea
		' A one-row table is used so the title can span six columns and carry its own bold,
		' centred, lavender styling.
		Dim ctble As RenderTable
		ctble = New RenderTable
		ctble.Rows.Insert(0, 1)

		' Row 0, the only row inserted, is marked as the table's page header, so it repeats at the
		' top of any page the table is split onto.
		ctble.RowGroups(0, 1).PageHeader = True
		ctble.Cells(0, 0).SpanCols = 6
		ctble.Cells(0, 0).Text = strHeader
		ctble.Cells(0, 0).Style.FontBold = True
		ctble.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
		ctble.Cells(0, 0).Style.BackColor = Color.Lavender
		area.Children.Add(ctble)
		' The table is wrapped in its own area and appended to the body, so the header lands after
		' whatever was added before it and ahead of the block the caller appends next.
		doc.Body.Children.Add(area)
	End Sub

	''' <summary>
	''' Writes a label and value pair into one row. The label fills columns 0 to 2 (span 3) in
	''' regular 12-point text, and the value fills columns 3 to 10 (span 8) in bold 12-point text.
	''' Callers pass single spaces for both to make blank spacer rows around a block, and the value
	''' defaults to a single space.
	''' </summary>
	Private Sub rndrInfoRow(ByVal ctble As C1.C1Preview.RenderTable, ByVal cRow As Integer, ByVal rTitle As String, Optional ByVal rValue As String = " ")
		'Format the Row
		ctble.Cells(cRow, 0).Text = rTitle
		ctble.Cells(cRow, 0).SpanCols = 3
		ctble.Cells(cRow, 0).Style.FontSize = 12
		ctble.Cells(cRow, 0).Style.FontBold = False

		ctble.Cells(cRow, 3).Text = rValue
		ctble.Cells(cRow, 3).SpanCols = 8
		ctble.Cells(cRow, 3).Style.FontSize = 12
		ctble.Cells(cRow, 3).Style.FontBold = True
	End Sub

	''' <summary>
	''' Uses the same layout as rndrInfoRow, but reads the value from the reader's current record,
	''' so Read must already have positioned it on a row. A null field keeps the single-space
	''' default. A missing column or failed conversion shows the error and field name, then still
	''' writes the row with the blank value, so one bad field does not stop the report.
	''' </summary>
	Private Sub InfoRow(ByVal ctble As C1.C1Preview.RenderTable, ByVal cRow As Integer, ByVal rTitle As String, ByVal rdr As OleDb.OleDbDataReader, ByVal FieldName As String)
		Dim strValue As String = " "
		Try
			If Not IsDBNull(rdr(FieldName)) Then
				strValue = CStr(rdr(FieldName))
			End If
		Catch ex As Exception
			Dim strMsg As String
			strMsg = ex.Message & vbCrLf & vbCrLf & FieldName
			MessageBox.Show(strMsg, "InfoRow Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try

		ctble.Cells(cRow, 0).Text = rTitle
		ctble.Cells(cRow, 0).SpanCols = 3
		ctble.Cells(cRow, 0).Style.FontSize = 12
		ctble.Cells(cRow, 0).Style.FontBold = False

		ctble.Cells(cRow, 3).Text = strValue
		ctble.Cells(cRow, 3).SpanCols = 8
		ctble.Cells(cRow, 3).Style.FontSize = 12
		ctble.Cells(cRow, 3).Style.FontBold = True
	End Sub

	''' <summary>
	''' Returns the field as a string, or an empty string when it is null or cannot be read, naming
	''' the field in a message box in the error case. It serves where a bare string is needed, such
	''' as row labels and grid cells.
	''' </summary>
	Private Function fmtString(ByVal rdr As OleDb.OleDbDataReader, ByVal FieldName As String) As String
		fmtString = ""
		Try
			If Not IsDBNull(rdr(FieldName)) Then
				fmtString = CStr(rdr(FieldName))
			End If
		Catch ex As Exception
			Dim strMsg As String
			strMsg = ex.Message & vbCrLf & vbCrLf & FieldName
			MessageBox.Show(strMsg, "Format String Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Function

	''' <summary>
	''' Fills and styles one cell using string-coded options. cAlign accepts Left, Right, Center or
	''' Justify, and cBorder accepts Top, Bottom, All, Left or Right, each drawn as a 1pt black
	''' line. Any other string, including the default None, leaves that setting untouched.
	''' </summary>
	Private Sub RndrCell(ByVal ctble As C1.C1Preview.RenderTable, ByVal cRow As Integer, ByVal cCol As Integer, Optional ByVal cText As String = "", Optional ByVal cSize As Integer = 10, Optional ByVal cBold As Boolean = False, Optional ByVal cAlign As String = "Left", Optional ByVal cBorder As String = "None")
		Dim tmpCell As TableCell
		tmpCell = ctble.Cells(cRow, cCol)

		' Blank or whitespace-only text becomes a single space. For example, a null SerialNo that
		' fmtString turns into an empty string still gives its bordered cell content, and RndrCell
		' with an empty string serves as a spacer row.
		If Not Trim(cText) = "" Then
			tmpCell.Text = cText
		Else
			tmpCell.Text = " "
		End If
		tmpCell.Style.FontSize = cSize
		tmpCell.Style.FontBold = cBold

		Select Case cAlign
			Case "Left"
				tmpCell.Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Left
			Case "Right"
				tmpCell.Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Right
			Case "Center"
				tmpCell.Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Center
			Case "Justify"
				tmpCell.Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Justify
		End Select

		Select Case cBorder
			Case "Top"
				tmpCell.Style.Borders.Top = New C1.C1Preview.LineDef("1pt", Color.Black)
			Case "Bottom"
				tmpCell.Style.Borders.Bottom = New C1.C1Preview.LineDef("1pt", Color.Black)
			Case "All"
				tmpCell.Style.Borders.All = New C1.C1Preview.LineDef("1pt", Color.Black)
			Case "Left"
				tmpCell.Style.Borders.Left = New C1.C1Preview.LineDef("1pt", Color.Black)
			Case "Right"
				tmpCell.Style.Borders.Right = New C1.C1Preview.LineDef("1pt", Color.Black)
		End Select
	End Sub

	''' <summary>
	''' Adds the Property Information block for one Properties record: a section header, then a
	''' table with blank row 1, thirteen label and value rows from 2 to 14, and blank row 15.
	''' </summary>
	Private Sub PropertyInfo(ByVal RecID As Integer, ByVal doc As C1.C1Preview.C1PrintDocument)
		'This procedure will create the extra volume of information
		Dim area As New RenderArea
		Dim rdr As OleDb.OleDbDataReader
		Dim ctble As RenderTable
		Dim rText As RenderParagraph

		'Create Table, Rectangle, and Paragraph objects
		'------------------------------------------------------
		ctble = New RenderTable
		rText = New C1.C1Preview.RenderParagraph

		'Open Recordset and See What We Have
		'------------------------------------------------------------------------
		Dim sqlStr As String = "SELECT * FROM Properties WHERE UniqueID = " & RecID.ToString
		' Only opening the reader is guarded. On failure the message is shown and the sub returns
		' without adding anything, so the caller goes on to its next section.
		Try
			rdr = MainDataReader(sqlStr)
		Catch ex As Exception
			MessageBox.Show(ex.Message, "Property Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End Try

		If rdr.HasRows Then
			' Only the first returned row is used.
			rdr.Read()

			SectionHeader(doc, "Property Information")
			rndrInfoRow(ctble, 1, " ", " ")

			InfoRow(ctble, 2, "Description:", rdr, "Description")
			InfoRow(ctble, 3, "Contact Name:", rdr, "ContactName")
			InfoRow(ctble, 4, "Contact Title:", rdr, "ContactTitle")
			InfoRow(ctble, 5, "Contact Phone:", rdr, "ContactPhone")
			InfoRow(ctble, 6, "Extension:", rdr, "ContactExt")
			InfoRow(ctble, 7, "Contact Email:", rdr, "ContactEmail")
			InfoRow(ctble, 8, "Address:", rdr, "Address1")
			InfoRow(ctble, 9, "Address:", rdr, "Address2")
			InfoRow(ctble, 10, "City:", rdr, "City")
			InfoRow(ctble, 11, "Region:", rdr, "State")
			InfoRow(ctble, 12, "Postal Code:", rdr, "PostalCode")
			InfoRow(ctble, 13, "Country:", rdr, "Country")
			InfoRow(ctble, 14, "Directions:", rdr, "Directions")

			rndrInfoRow(ctble, 15, " ", " ")

			area.Children.Add(rText)
			area.Children.Add(ctble)

			doc.Body.Children.Add(area)
		End If

		rdr.Close()

	End Sub

	''' <summary>
	''' Adds one headed block per Special row whose ParentID matches the property, using that row's
	''' Title1 to Title8 as labels for Field1 to Field8.
	''' </summary>
	Private Sub SpecialFields(ByVal RecID As Integer, ByVal doc As C1.C1Preview.C1PrintDocument)
		'Do we have Special Fields Available for this Property Type 
		'-------------------------------------------------------------------------
		Dim rdr As OleDb.OleDbDataReader
		Dim sqlStr As String = "SELECT * FROM Special WHERE ParentID = " & RecID.ToString
		rdr = MainDataReader(sqlStr)

		If rdr.HasRows Then
			' Each Special row makes its own headed section. GroupName and Title1 to Title8 are
			' read through fmtString, so a null gives an empty string. The Field values get
			' the null check in InfoRow.
			While rdr.Read
				' A new area, table and paragraph are created on each pass, so every Special row
				' fills its own rows 1 to 10 instead of overwriting the previous group's table.
				Dim area As New RenderArea
				Dim ctble As RenderTable
				ctble = New RenderTable
				Dim rText As C1.C1Preview.RenderParagraph
				rText = New C1.C1Preview.RenderParagraph

				SectionHeader(doc, fmtString(rdr, "GroupName"))
				rndrInfoRow(ctble, 1, " ", " ")

				InfoRow(ctble, 2, fmtString(rdr, "Title1"), rdr, "Field1")
				InfoRow(ctble, 3, fmtString(rdr, "Title2"), rdr, "Field2")
				InfoRow(ctble, 4, fmtString(rdr, "Title3"), rdr, "Field3")
				InfoRow(ctble, 5, fmtString(rdr, "Title4"), rdr, "Field4")
				InfoRow(ctble, 6, fmtString(rdr, "Title5"), rdr, "Field5")
				InfoRow(ctble, 7, fmtString(rdr, "Title6"), rdr, "Field6")
				InfoRow(ctble, 8, fmtString(rdr, "Title7"), rdr, "Field7")
				InfoRow(ctble, 9, fmtString(rdr, "Title8"), rdr, "Field8")

				rndrInfoRow(ctble, 10, " ", " ")

				area.Children.Add(rText)
				area.Children.Add(ctble)

				doc.Body.Children.Add(area)
			End While
		End If

		rdr.Close()

	End Sub

	''' <summary>
	'''   This procedure will show the Printing of a Property for all the Property Attributes
	''' </summary>
	Public Sub printProperty(ByVal PropID As Integer, _
	  Optional ByVal pAction As modProperties.pntAction = modProperties.pntAction.pPreview, _
	  Optional ByVal SaveFileTo As String = "")
		'Heading String
		Dim rptTitle As String = "Property Information"

		'Start the doc
		Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, False)
		' Sections are appended in this order, each skipped when its query returns nothing, so a
		' property with no equipment goes straight from its special fields to its inventory.
		PropertyInfo(PropID, doc)
		SpecialFields(PropID, doc)
		AssignedAssets(PropID, doc)
		PropInventory(PropID, doc)
		PropNotes(PropID, doc)

		'Put Print Preview in its window
		Dim prtView As New DALTATOPreview.daltatoPreview
		Dim sIsOK As Boolean
		' pAction defaults to preview and SaveFileTo to an empty string; both are handed unchanged
		' to the preview object along with the document.
		sIsOK = prtView.ShowDocument(doc, pAction, SaveFileTo)
	End Sub

	''' <summary>
	''' Lists the property's Equipment rows, sorted by Description, in an eight-column grid:
	''' Reference in column 0, Description over columns 1 to 3, Manufacturer over 4 and 5, Model No
	''' in 6 and Serial No in 7.
	''' </summary>
	Private Sub AssignedAssets(ByVal RecID As Integer, ByVal doc As C1.C1Preview.C1PrintDocument)
		Dim area As New RenderArea
		Dim rdr As OleDb.OleDbDataReader
		Dim ctble As RenderTable
		Dim rText As RenderParagraph
		Dim xRow As Integer
		Dim sqlStr As String

		'Create Table, Rectangle, and Paragraph objects
		'------------------------------------------------------
		ctble = New RenderTable
		rText = New C1.C1Preview.RenderParagraph

		sqlStr = "SELECT * FROM Equipment WHERE PropertyID = " & RecID.ToString & " ORDER BY Description"
		rdr = MainDataReader(sqlStr)

		If rdr.HasRows Then
			SectionHeader(doc, "Assigned Assets")

			' Row 1 is a blank spacer and row 2 holds the bold, centred column titles. Data starts
			' at row 3 because xRow is incremented before each record is written.
			RndrCell(ctble, 1, 1, "")
			xRow = 2
			RndrCell(ctble, xRow, 0, "Reference", 8, True, "Center")
			RndrCell(ctble, xRow, 1, "Description", 8, True, "Center")
			' SpanCols is set after RndrCell because RndrCell only fills and styles the single
			' cell it is given.
			ctble.Cells(xRow, 1).SpanCols = 3
			RndrCell(ctble, xRow, 4, "Manufacturer", 8, True, "Center")
			ctble.Cells(xRow, 4).SpanCols = 2
			RndrCell(ctble, xRow, 6, "Model No", 8, True, "Center")
			RndrCell(ctble, xRow, 7, "Serial No", 8, True, "Center")

			' With four equipment records the data fills rows 3 to 6, xRow ends at 6, and the
			' closing spacer goes to row 7.
			While rdr.Read
				xRow = xRow + 1

				RndrCell(ctble, xRow, 0, fmtString(rdr, "Reference"), 8, False, "Left", "All")
				RndrCell(ctble, xRow, 1, fmtString(rdr, "Description"), 8, False, "Left", "All")
				ctble.Cells(xRow, 1).SpanCols = 3
				RndrCell(ctble, xRow, 4, fmtString(rdr, "Manufacturer"), 8, False, "Left", "All")
				ctble.Cells(xRow, 4).SpanCols = 2
				RndrCell(ctble, xRow, 6, fmtString(rdr, "ModelNo"), 8, False, "Left", "All")
				RndrCell(ctble, xRow, 7, fmtString(rdr, "SerialNo"), 8, False, "Left", "All")
			End While

			RndrCell(ctble, xRow + 1, 1, "")

			area.Children.Add(rText)
			area.Children.Add(ctble)

			doc.Body.Children.Add(area)
		End If

		rdr.Close()
	End Sub

	''' <summary>
	''' Uses the same grid as AssignedAssets, built from Prop_Inventory rows whose ParentUID
	''' matches. Qty sits centred in column 0 in place of Reference, and the model is read from the
	''' field named Model rather than ModelNo.
	''' </summary>
	Private Sub PropInventory(ByVal RecID As Integer, ByVal doc As C1.C1Preview.C1PrintDocument)
		Dim area As New RenderArea
		Dim rdr As OleDb.OleDbDataReader
		Dim ctble As RenderTable
		Dim rText As RenderParagraph
		Dim xRow As Integer
		Dim sqlStr As String

		'Create Table, Rectangle, and Paragraph objects
		'------------------------------------------------------
		ctble = New RenderTable
		rText = New C1.C1Preview.RenderParagraph

		sqlStr = "SELECT * FROM Prop_Inventory WHERE ParentUID = " & RecID.ToString & " ORDER BY Description"
		rdr = MainDataReader(sqlStr)

		If rdr.HasRows Then

			SectionHeader(doc, "Inventory Items")
			RndrCell(ctble, 1, 1, "")
			xRow = 2
			RndrCell(ctble, xRow, 0, "Quantity", 8, True, "Center")
			RndrCell(ctble, xRow, 1, "Description", 8, True, "Center")
			ctble.Cells(xRow, 1).SpanCols = 3
			RndrCell(ctble, xRow, 4, "Manufacturer", 8, True, "Center")
			ctble.Cells(xRow, 4).SpanCols = 2
			RndrCell(ctble, xRow, 6, "Model No", 8, True, "Center")
			RndrCell(ctble, xRow, 7, "Serial No", 8, True, "Center")

			While rdr.Read
				xRow = xRow + 1

				RndrCell(ctble, xRow, 0, fmtString(rdr, "Qty"), 8, False, "Center", "All")
				RndrCell(ctble, xRow, 1, fmtString(rdr, "Description"), 8, False, "Left", "All")
				ctble.Cells(xRow, 1).SpanCols = 3
				RndrCell(ctble, xRow, 4, fmtString(rdr, "Manufacturer"), 8, False, "Left", "All")
				ctble.Cells(xRow, 4).SpanCols = 2
				RndrCell(ctble, xRow, 6, fmtString(rdr, "Model"), 8, False, "Left", "All")
				RndrCell(ctble, xRow, 7, fmtString(rdr, "SerialNo"), 8, False, "Left", "All")
			End While

			RndrCell(ctble, xRow + 1, 1, "")

			area.Children.Add(rText)
			area.Children.Add(ctble)

			doc.Body.Children.Add(area)
		End If

		rdr.Close()
	End Sub

	''' <summary>
	''' Works like PropInventory, but sorts by RoomArea first and inserts a bold 11-point Room row,
	''' spanning five columns, each time the room changes between consecutive records.
	''' </summary>
	Private Sub PropInventorybyRooms(ByVal RecID As Integer, ByVal doc As C1.C1Preview.C1PrintDocument)
		Dim RoomArea As String
		Dim CurArea As String
		Dim area As New RenderArea
		Dim rdr As OleDb.OleDbDataReader
		Dim ctble As RenderTable
		Dim rText As RenderParagraph
		Dim xRow As Integer
		Dim sqlStr As String

		'Create Table, Rectangle, and Paragraph objects
		'------------------------------------------------------
		ctble = New RenderTable
		rText = New C1.C1Preview.RenderParagraph

		sqlStr = "SELECT * FROM Prop_Inventory WHERE ParentUID = " & RecID.ToString & " ORDER BY RoomArea, Description"
		rdr = MainDataReader(sqlStr)

		' CurArea starts at a marker value that differs from the second marker given to RoomArea,
		' so the first record read normally opens a room row.
		CurArea = "StartAreaX"
		RoomArea = "StartAreaY"
		If rdr.HasRows Then

			SectionHeader(doc, "Inventory Items")
			RndrCell(ctble, 1, 1, "")
			xRow = 2
			RndrCell(ctble, xRow, 0, "Quantity", 8, True, "Center")
			RndrCell(ctble, xRow, 1, "Description", 8, True, "Center")
			ctble.Cells(xRow, 1).SpanCols = 3
			RndrCell(ctble, xRow, 4, "Manufacturer", 8, True, "Center")
			ctble.Cells(xRow, 4).SpanCols = 2
			RndrCell(ctble, xRow, 6, "Model No", 8, True, "Center")
			RndrCell(ctble, xRow, 7, "Serial No", 8, True, "Center")

			While rdr.Read

				' A null RoomArea is treated as Unassigned, and since nulls sort together,
				' consecutive records without a room share one Unassigned heading.
				RoomArea = "Unassigned"
				If Not IsDBNull(rdr("RoomArea")) Then RoomArea = rdr("RoomArea")
				' For rooms Kitchen, Kitchen, Office: Room: Kitchen goes in row 3, its two items
				' in rows 4 and 5, Room: Office in row 6, its item in row 7, and the closing
				' spacer in row 8.
				If CurArea <> RoomArea Then
					xRow = xRow + 1
					RndrCell(ctble, xRow, 0, "Room: " & RoomArea, 11, True)
					ctble.Cells(xRow, 0).SpanCols = 5
				End If

				xRow = xRow + 1

				RndrCell(ctble, xRow, 0, fmtString(rdr, "Qty"), 8, False, "Center", "All")
				RndrCell(ctble, xRow, 1, fmtString(rdr, "Description"), 8, False, "Left", "All")
				ctble.Cells(xRow, 1).SpanCols = 3
				RndrCell(ctble, xRow, 4, fmtString(rdr, "Manufacturer"), 8, False, "Left", "All")
				ctble.Cells(xRow, 4).SpanCols = 2
				RndrCell(ctble, xRow, 6, fmtString(rdr, "Model"), 8, False, "Left", "All")
				RndrCell(ctble, xRow, 7, fmtString(rdr, "SerialNo"), 8, False, "Left", "All")

				' CurArea is updated only after the record is written, so the next pass compares
				' against the room just printed.
				CurArea = RoomArea
			End While

			RndrCell(ctble, xRow + 1, 1, "")

			area.Children.Add(rText)
			area.Children.Add(ctble)

			doc.Body.Children.Add(area)
		End If

		rdr.Close()
	End Sub

	''' <summary>
	''' Adds the notes block only when the Properties record exists and its Notes field is not null.
	''' Otherwise the reader is closed and nothing, not even the header, is added.
	''' </summary>
	Private Sub PropNotes(ByRef RecID As Integer, ByVal doc As C1PrintDocument)
		Dim rdr As OleDb.OleDbDataReader

		'Get the Property Information
		Dim sqlStr As String = "SELECT * FROM Properties WHERE UniqueID = " & RecID.ToString & " ORDER BY Description"
		rdr = MainDataReader(sqlStr)

		Dim area As New RenderArea
		Dim rText As New RenderRichText

		Dim strNotes As String = ""
		If Not rdr.HasRows Then
			rdr.Close()
			Exit Sub
		End If
		rdr.Read()

		If IsDBNull(rdr("Notes")) Then
			rdr.Close()
			Exit Sub
		End If

		SectionHeader(doc, "PROPERTY NOTES")
		Try
			' The notes are trimmed and passed to a rich-text render object. The header has
			' already been added at this point, so if this step throws, the message box appears
			' and the header stays without notes.
			strNotes = Trim(rdr("Notes"))
			rText = New RenderRichText(strNotes)
			area.Children.Add(rText)
			doc.Body.Children.Add(area)

		Catch ex As Exception
			MessageBox.Show(ex.Message, "Print Notes", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
		rdr.Close()
	End Sub

	''' <summary>
	''' Prints the Property Information block plus one chosen section. A value of 1 gives assigned
	''' assets, 2 gives inventory, and any other value, 3 included, gives the notes. The document
	''' opens in preview mode with no file path.
	''' </summary>
	Public Sub printPropertyElements(ByVal PropID As Integer, ByVal ElementToPrint As Short)
		Dim eAssets As Short = 1
		Dim eInventory As Short = 2
		Dim eNotes As Short = 3
		'Heading String
		Dim rptTitle As String = "Property Information"

		'Start the doc
		Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, False)
		PropertyInfo(PropID, doc)

		Select Case ElementToPrint
			Case eAssets
				AssignedAssets(PropID, doc)
			Case eInventory
				PropInventory(PropID, doc)
			Case Else
				PropNotes(PropID, doc)
		End Select

		'Put Preview in it's window
		Dim prtView As DALTATOPreview.daltatoPreview = New DALTATOPreview.daltatoPreview
		Dim sIsOK As Boolean
		sIsOK = prtView.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")

	End Sub

	Public Sub PrintInventorybyRooms(ByVal PropID As Integer)
		'Heading String
		Dim rptTitle As String = "Property Information"

		'Start the doc
		Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, False)

		'Print the information
		PropertyInfo(PropID, doc)
		' Only the property block and the room-grouped inventory are added; the plain inventory
		' list and the other sections are left out.
		PropInventorybyRooms(PropID, doc)

		'Put Preview in it's window
		Dim prtView As DALTATOPreview.daltatoPreview = New DALTATOPreview.daltatoPreview
		Dim sIsOK As Boolean
		sIsOK = prtView.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")

	End Sub

	''' <summary>
	''' PropID selects the property block and InvGuid selects the single Prop_Inventory record by
	''' its UniqueID, so the two are looked up independently of each other.
	''' </summary>
	Public Sub PrintCurrentInventory(ByVal PropID As Integer, ByVal InvGuid As Integer)
		'Heading String
		Dim rptTitle As String = "Property Information"

		'Start the doc
		Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, False)

		'Print the information
		PropertyInfo(PropID, doc)
		SingleInventory(InvGuid, doc)

		'Put Preview in it's window
		Dim prtView As DALTATOPreview.daltatoPreview = New DALTATOPreview.daltatoPreview
		Dim sIsOK As Boolean
		sIsOK = prtView.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
	End Sub

	''' <summary>
	'''   This shows the information in a single inventory item
	''' </summary>
	Private Sub SingleInventory(ByRef RecID As Integer, ByVal doc As C1.C1Preview.C1PrintDocument)
		Dim area As New RenderArea
		Dim rdr As OleDb.OleDbDataReader
		Dim ctble As RenderTable
		Dim rText As RenderParagraph

		'Create Table, Rectangle, and Paragraph objects
		'------------------------------------------------------
		ctble = New RenderTable
		rText = New C1.C1Preview.RenderParagraph

		'Open Recordset and See What We Have
		'------------------------------------------------------------------------
		Dim sqlStr As String = "SELECT * FROM Prop_Inventory WHERE UniqueID = " & RecID.ToString
		Try
			rdr = MainDataReader(sqlStr)
		Catch ex As Exception
			MessageBox.Show(ex.Message, "Property Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End Try

		If rdr.HasRows Then
			rdr.Read()

			SectionHeader(doc, "Inventory Item")
			rndrInfoRow(ctble, 1, " ", " ")

			InfoRow(ctble, 2, "Description:", rdr, "Description")
			InfoRow(ctble, 3, "Classification:", rdr, "Classification")
			InfoRow(ctble, 4, "Manufacturer:", rdr, "Manufacturer")
			InfoRow(ctble, 5, "Model:", rdr, "Model")
			InfoRow(ctble, 6, "Serial No:", rdr, "SerialNo")
			InfoRow(ctble, 7, "Supplier:", rdr, "SupplierName")
			InfoRow(ctble, 8, "Room/Area:", rdr, "RoomArea")
			InfoRow(ctble, 9, "Notes:", rdr, "Notes")

			rndrInfoRow(ctble, 10, " ", " ")

			area.Children.Add(rText)
			area.Children.Add(ctble)

			doc.Body.Children.Add(area)
		End If

		rdr.Close()

	End Sub

	''' <summary>
	''' Builds and previews a report for one TreeDocs record. The document is created only after the
	''' record is found, because its Description becomes both the page header title and the section
	''' header.
	''' </summary>
	Public Sub PrintTreeDocument(ByVal RecNo As Integer)
		Dim area As New RenderArea
		Dim rdr As OleDb.OleDbDataReader
		Dim ctble As RenderTable
		Dim rText As RenderParagraph

		'Create Table, Rectangle, and Paragraph objects
		'------------------------------------------------------
		ctble = New RenderTable
		rText = New C1.C1Preview.RenderParagraph

		'Open Recordset and See What We Have
		'------------------------------------------------------------------------
		Dim sqlStr As String = "SELECT * FROM TreeDocs WHERE UniqueID = " & RecNo.ToString
		Try
			rdr = MainDataReader(sqlStr)
		Catch ex As Exception
			MessageBox.Show(ex.Message, "Print Tree Doc", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End Try

		If rdr.HasRows Then
			rdr.Read()

			Dim hText As String
			hText = rdr("Description")
			Dim doc As C1PrintDocument = rptBasicSettings(hText, False)

			SectionHeader(doc, hText)
			rndrInfoRow(ctble, 1, " ", " ")

			InfoRow(ctble, 2, "Description:", rdr, "Description")
			InfoRow(ctble, 3, "Link:", rdr, "Link")

			rndrInfoRow(ctble, 4, " ", " ")

			' MainDoc sits after its own spacer row 4, so the rows read blank, Description, Link,
			' blank, Information, blank.
			InfoRow(ctble, 5, "Information:", rdr, "MainDoc")

			rndrInfoRow(ctble, 6, " ", " ")

			area.Children.Add(rText)
			area.Children.Add(ctble)

			doc.Body.Children.Add(area)

			'Put Preview in it's window
			Dim prtView As DALTATOPreview.daltatoPreview = New DALTATOPreview.daltatoPreview
			Dim sIsOK As Boolean
			sIsOK = prtView.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")

		End If

		' When no record matches, no document is built and nothing is shown, but the reader is
		' still closed.
		rdr.Close()

	End Sub

End Module
