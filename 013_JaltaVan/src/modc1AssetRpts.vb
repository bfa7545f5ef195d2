' Builds printable reports about assets, sub-assemblies, work orders, parts, maintenance history,
' meters, properties, fuel and trips as C1PrintDocument objects, and hands each finished document
' to daltatoPreview.ShowDocument. Each report entry point reads rows through AssetsData readers or
' its own OleDb connection, and starts from rptBasicSettings for the page header and footer. It
' then appends sections built by private helpers, which lay out RenderTable cells through
' RndrCell, rndrInfoRow, InfoRow and SectionHeader. Sections go into doc.Body in the order they
' are called, so call order is page order. The module-level AssFields array carries labels between
' calls: AssemblyHeader fills it through GetAssemblyFields, and AssemblyInfo reads it afterwards.
Option Explicit On
Imports System.Drawing
Imports C1.C1Preview
Imports DALTATOPreview.daltatoPreview
Imports zalsaRex

Module modc1AssetRpts
    Private UserFields(9) As String
    ''' <summary>
    ''' Eleven slots, indices 0 to 10. Slot 0 holds a section title and slots 1 to 10 hold the
    ''' labels for Value1 to Value10. GetAssemblyFields writes it and AssemblyInfo reads it, so
    ''' AssemblyHeader must run first. If the lookup finds no row, the slots keep whatever an
    ''' earlier report left in them.
    ''' </summary>
    Private AssFields(10) As String

    ''' <summary>
    ''' Creates the page frame every report starts from. The caller's title sits right-aligned in
    ''' the page header above a rule, and a right-aligned page counter sits in the footer below a
    ''' rule; each is kept 0.5 cm from the body. Callers append sections to Body afterwards, so this
    ''' must run before any section helper. Pages are portrait unless oLandscape is True, which the
    ''' wide tabular reports pass.
    ''' </summary>
    Public Function rptBasicSettings(ByVal rptTitle As String, Optional ByVal oLandscape As Boolean = False) As C1PrintDocument

        Dim MyDoc As New C1PrintDocument

        MyDoc.Clear()

        MyDoc.PageLayout.PageHeader = New RenderText(rptTitle)
        MyDoc.PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right
        MyDoc.PageLayout.PageHeader.Style.Spacing.Bottom = New Unit("0.5cm")
        MyDoc.PageLayout.PageHeader.Style.Borders.Bottom = LineDef.Default

        ' [PageNo] and [PageCount] are tags the print document fills in when it renders, so each
        ' page shows its own number and the total.
        MyDoc.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        MyDoc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        MyDoc.PageLayout.PageFooter.Style.Spacing.Top = New Unit("0.5cm")
        MyDoc.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default

        MyDoc.PageLayout.PageSettings.Landscape = oLandscape

        Return MyDoc

    End Function
    ''' <summary>
    ''' Writes text and style into one table cell and is used by every grid layout here. Row and
    ''' column indexes are used as given, even on a freshly created table, so callers address cells
    ''' directly instead of adding rows first. cAlign and cBorder are matched against exact strings.
    ''' Any other value, such as the "None" that callers pass, leaves that part of the style as it
    ''' was.
    ''' </summary>
    Private Sub RndrCell(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal cCol As Integer, Optional ByVal cText As String = "",
                         Optional ByVal cSize As Integer = 10, Optional ByVal cBold As Boolean = False,
                         Optional ByVal cAlign As String = "Left", Optional ByVal cBorder As String = "None")
        Dim RC As TableCell = CType(ctble.Cells(cRow, cCol), TableCell)
        With RC
            ' Blank or whitespace-only text is stored as a single space, so the cell always holds
            ' some text; for example "   " becomes " ".
            If Trim(cText) <> "" Then .Text = cText Else .Text = " "
            .Style.FontSize = cSize
            .Style.FontBold = cBold

            Select Case cAlign
                Case "Left"
                    .Style.TextAlignHorz = AlignHorzEnum.Left
                Case "Right"
                    .Style.TextAlignHorz = AlignHorzEnum.Right
                Case "Center"
                    .Style.TextAlignHorz = AlignHorzEnum.Center
                Case "Justify"
                    .Style.TextAlignHorz = AlignHorzEnum.Justify
            End Select

            ' Each border option draws a 1 pt black line on one side, or on all four sides for
            ' "All". Only one option can be given per call.
            Select Case cBorder
                Case "Top"
                    .Style.Borders.Top = New LineDef(New Unit("1pt"), System.Drawing.Color.Black)
                Case "Bottom"
                    .Style.Borders.Bottom = New LineDef(New Unit("1pt"), System.Drawing.Color.Black)
                Case "All"
                    .Style.Borders.All = New LineDef(New Unit("1pt"), System.Drawing.Color.Black)
                Case "Left"
                    .Style.Borders.Left = New LineDef(New Unit("1pt"), System.Drawing.Color.Black)
                Case "Right"
                    .Style.Borders.Right = New LineDef(New Unit("1pt"), System.Drawing.Color.Black)
            End Select
        End With

    End Sub
    ''' <summary>
    ''' Adds a full-width title band straight to the document body: a one-row table whose only cell
    ''' spans six columns and is bold, centred and lavender. Because the band goes into Body
    ''' immediately, callers invoke this before adding their own area, so the band sits above their
    ''' section. The row is also marked as the table's page-header row group.
    ''' </summary>
    Private Sub SectionHeader(ByVal doc As C1PrintDocument, ByVal strHeader As String)

        Dim renTitle As New RenderArea()
        Dim Header As New RenderTable()
        With Header
            .Rows.Insert(0, 1)
            .RowGroups(0, 1).PageHeader = True
            .Cells(0, 0).SpanCols = 6
            .Cells(0, 0).Text = strHeader
            .Cells(0, 0).Style.FontBold = True
            .Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
            .Cells(0, 0).Style.BackColor = Color.Lavender
        End With

        renTitle.Children.Add(Header)
        doc.Body.Children.Add(renTitle)

    End Sub
    ''' <summary>
    ''' Lays out one label/value line in the info layout used by the section helpers. The label sits
    ''' in column 0 spanning three columns in plain 12 pt, and the value starts at column 3 spanning
    ''' eight columns in bold 12 pt, so a line covers 11 columns. Called with a blank label and
    ''' value, it produces the spacer rows at the top and bottom of each section.
    ''' </summary>
    Private Sub rndrInfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal rTitle As String, Optional ByVal rValue As String = " ")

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
    ''' Uses the same layout as rndrInfoRow, but reads the value by column name from the reader's
    ''' current row; a DBNull value prints as a single space.
    ''' </summary>
    Private Sub InfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal rTitle As String, ByVal rdr As OleDb.OleDbDataReader, ByVal FieldName As String)

        Dim rValue As String = " "
        Try
            ' Any failure reading the column, such as a name the query did not return, is reported
            ' in a message box ending with the field name. The row is still drawn afterwards with
            ' a blank value, so one bad field does not stop the report.
            If Not (IsDBNull(rdr(FieldName))) Then rValue = rdr(FieldName)
        Catch ex As Exception
            Dim mess As String = ex.Message & vbNewLine & vbNewLine & FieldName
            MessageBox.Show(mess, "InfoRow Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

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
    ''' Loads an assembly's section title and ten field labels into AssFields, taken from the
    ''' GroupTitle and Field1 to Field10 columns of its Assemblies row.
    ''' </summary>
    Private Sub GetAssemblyFields(ByVal AssID As Integer)

        Dim strSql As String = "SELECT * FROM Assemblies WHERE AssemblyID = " & AssID.ToString()

        Dim rdr As OleDb.OleDbDataReader = AssetsData.MainDataReader(strSql)

        ' When the first query finds no row, its reader is closed, CreateSettings is called, and
        ' the same query is run once more into the same variable.
        If Not rdr.HasRows Then
            rdr.Close()
            CreateSettings()
            rdr = AssetsData.MainDataReader(strSql)
        End If

        ' If the second query also finds nothing, AssFields is left untouched and keeps the labels
        ' from any earlier call.
        If rdr.HasRows Then

            rdr.Read()

            AssFields(0) = rdr("GroupTitle")
            AssFields(1) = rdr("Field1")
            AssFields(2) = rdr("Field2")
            AssFields(3) = rdr("Field3")
            AssFields(4) = rdr("Field4")
            AssFields(5) = rdr("Field5")
            AssFields(6) = rdr("Field6")
            AssFields(7) = rdr("Field7")
            AssFields(8) = rdr("Field8")
            AssFields(9) = rdr("Field9")
            AssFields(10) = rdr("Field10")

        End If

        rdr.Close()

    End Sub

    ''' <summary>
    ''' Builds the full single-asset report from one Equipment row, titled with its Description.
    ''' Sections are appended in a fixed order: general specifics, one section per matching Special
    ''' row, warranty, then vehicle data. Each helper reads columns from the same current row. An
    ''' exception or a missing row ends the call silently, with no document shown.
    ''' </summary>
    Public Sub PrintAssetRecord(ByVal AssetID As Integer, Optional ByVal showPreview As Boolean = True, Optional ByVal qwkPrint As Boolean = False)

        Dim strSql As String = "SELECT * FROM Equipment WHERE EquipID = " & AssetID.ToString()
        Dim rdr As OleDb.OleDbDataReader

        Try
            rdr = AssetsData.rptMainDataReader(strSql, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' Read moves to the first row; the check above has already made sure one exists.
        rdr.Read()

        Dim rptTitle As String = rdr("Description")
        Dim MyDoc As C1PrintDocument = rptBasicSettings(rptTitle)

        AssetGeneralInfo(MyDoc, rdr)

        PrintUserFields(MyDoc, rdr)

        AssetWarranty(MyDoc, rdr)
        AssetVehicleInfo(MyDoc, rdr)

        Dim Actions As Boolean = False
        Dim scrPreview As New DALTATOPreview.daltatoPreview()

        ' showPreview takes precedence, and qwkPrint matters only when showPreview is False. With
        ' both False, the document is passed with pntAction.pExport. For example, (False, True)
        ' selects pNoDialog.
        If showPreview Then
            Actions = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")
        ElseIf qwkPrint Then
            Actions = scrPreview.ShowDocument(MyDoc, pntAction.pNoDialog, "")
        Else
            Actions = scrPreview.ShowDocument(MyDoc, pntAction.pExport, "")
        End If

        scrPreview = Nothing

    End Sub
    ''' <summary>
    ''' Appends the Asset Specifics section: a band from SectionHeader, then an info table. The
    ''' table has a spacer at row 1, nine text fields at rows 2 to 10, meter and in-service lines at
    ''' rows 11 and 12, and a spacer at row 13. The empty paragraph and the table are grouped in one
    ''' RenderArea, so they enter the body as a single child after the band.
    ''' </summary>
    Private Sub AssetGeneralInfo(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        'Provides 2 spaces between data collection 
        Dim renAssetInfo As New RenderArea()
        Dim renHeader As RenderParagraph
        Dim Header As New RenderTable()
        renHeader = New RenderParagraph()

        SectionHeader(doc, "Asset Specifics")
        rndrInfoRow(Header, 1, " ", " ")

        InfoRow(Header, 2, "Description:", rdr, "Description")
        InfoRow(Header, 3, "Reference:", rdr, "Reference")
        InfoRow(Header, 4, "Model No:", rdr, "ModelNo")
        InfoRow(Header, 5, "Manufactuer:", rdr, "Manufacturer")
        InfoRow(Header, 6, "Serial No:", rdr, "SerialNo")
        InfoRow(Header, 7, "Asset No:", rdr, "AssetNo")
        InfoRow(Header, 8, "Classification:", rdr, "Classification")
        InfoRow(Header, 9, "Account:", rdr, "Account")
        InfoRow(Header, 10, "Special:", rdr, "Special")

        ' The meter shows one decimal place with the locale's digit grouping; for example,
        ' 12345.67 becomes 12,345.7 under comma grouping. A null meter leaves the value blank
        ' rather than printing 0.
        If Not (IsDBNull(rdr("MeterValue"))) Then
            rndrInfoRow(Header, 11, "Current Meter:", FormatNumber(rdr("MeterValue"), 1))
        Else
            rndrInfoRow(Header, 11, "Current Meter:", " ")
        End If

        If rdr("InService") = True Then
            rndrInfoRow(Header, 12, "In-Service:", "Yes")
        Else
            rndrInfoRow(Header, 12, "In-Service:", "No")
        End If
        rndrInfoRow(Header, 13, " ", " ")

        renAssetInfo.Children.Add(renHeader)
        renAssetInfo.Children.Add(Header)

        doc.Body.Children.Add(renAssetInfo)

    End Sub
    ''' <summary>
    ''' Adds one extra section for each Special row whose ParentID matches the asset's EquipID, in
    ''' the order the reader returns them; an asset with no such rows gets no extra section. The
    ''' caller's reader is not advanced, so its row stays current for the warranty and vehicle
    ''' sections that follow.
    ''' </summary>
    Private Sub PrintUserFields(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        Dim strSql As String = "SELECT * FROM Special WHERE ParentID = " & rdr("EquipID").ToString()
        Dim urdr As OleDb.OleDbDataReader = AssetsData.MainDataReader(strSql)

        If Not urdr.HasRows Then
            urdr.Close()
            Exit Sub
        End If

        While urdr.Read()
            AssetFieldFields(doc, urdr)
        End While

        urdr.Close()

    End Sub
    ''' <summary>
    ''' Renders one user-defined group from a Special row. The band title comes from GroupName, and
    ''' rows 2 to 9 pair the label stored in TitleN with the value in FieldN of the same row. Row 10
    ''' is not written here, and row 11 is the closing spacer.
    ''' </summary>
    Private Sub AssetFieldFields(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        'Provides 2 spaces between data collection 
        Dim renUserFields As New RenderArea()
        Dim renHeader As RenderParagraph
        Dim Header As New RenderTable()
        renHeader = New RenderParagraph()

        SectionHeader(doc, rdr("GroupName"))
        rndrInfoRow(Header, 1, " ", " ")

        InfoRow(Header, 2, rdr("Title1"), rdr, "Field1")
        InfoRow(Header, 3, rdr("Title2"), rdr, "Field2")
        InfoRow(Header, 4, rdr("Title3"), rdr, "Field3")
        InfoRow(Header, 5, rdr("Title4"), rdr, "Field4")
        InfoRow(Header, 6, rdr("Title5"), rdr, "Field5")
        InfoRow(Header, 7, rdr("Title6"), rdr, "Field6")
        InfoRow(Header, 8, rdr("Title7"), rdr, "Field7")
        InfoRow(Header, 9, rdr("Title8"), rdr, "Field8")
        rndrInfoRow(Header, 11, " ", " ")

        renUserFields.Children.Add(renHeader)
        renUserFields.Children.Add(Header)

        doc.Body.Children.Add(renUserFields)

    End Sub
    ''' <summary>
    ''' Appends the Vehicle Information section from the asset row: licence year, number and state
    ''' at rows 2 to 4, renewal date at row 5, notes at row 6, and a spacer at row 7.
    ''' </summary>
    Private Sub AssetVehicleInfo(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        'Provides 2 spaces between data collection 
        Dim renVehicle As New RenderArea()
        Dim renHeader As RenderParagraph
        Dim rText As RenderRichText
        Dim Header As New RenderTable()
        renHeader = New RenderParagraph()
        rText = New RenderRichText()

        SectionHeader(doc, "Vehicle Information")
        rndrInfoRow(Header, 1, " ", " ")

        InfoRow(Header, 2, "Year:", rdr, "LicYear")
        InfoRow(Header, 3, "License No:", rdr, "LicenseNo")
        InfoRow(Header, 4, "State Licensed:", rdr, "LicState")

        ' vbShortDate follows the machine's regional short-date setting, so the printed format
        ' changes with the locale; a null date gives a blank value.
        If Not (IsDBNull(rdr("LicRenewal"))) Then
            rndrInfoRow(Header, 5, "Renewal Date:", FormatDateTime(rdr("LicRenewal"), vbShortDate))
        Else
            rndrInfoRow(Header, 5, "Renewal Date:", " ")
        End If

        InfoRow(Header, 6, "Notes:", rdr, "VehicleNotes")

        rndrInfoRow(Header, 7, " ", " ")

        renVehicle.Children.Add(renHeader)
        renVehicle.Children.Add(Header)

        doc.Body.Children.Add(renVehicle)

    End Sub
    ''' <summary>
    ''' Appends the Warranty Information section: start and end dates at rows 2 and 3 in regional
    ''' short-date form, free-text info at row 4, and spacers at rows 1 and 5. Each value is
    ''' null-checked here, and every null prints as a blank.
    ''' </summary>
    Private Sub AssetWarranty(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        'Provides 2 spaces between data collection 
        Dim renWarranty As New RenderArea()
        Dim renHeader As RenderParagraph
        Dim Header As New RenderTable()
        renHeader = New RenderParagraph()

        SectionHeader(doc, "Warranty Information")
        rndrInfoRow(Header, 1, " ", " ")

        If Not (IsDBNull(rdr("WarrantyStart"))) Then
            rndrInfoRow(Header, 2, "Warranty Start:", FormatDateTime(rdr("WarrantyStart"), vbShortDate))
        Else
            rndrInfoRow(Header, 2, "Warranty Start:", " ")
        End If

        If Not (IsDBNull(rdr("WarrantyEnd"))) Then
            rndrInfoRow(Header, 3, "Warranty End:", FormatDateTime(rdr("WarrantyEnd"), vbShortDate))
        Else
            rndrInfoRow(Header, 3, "Warranty End:", " ")
        End If

        If Not (IsDBNull(rdr("WarrantyInfo"))) Then
            rndrInfoRow(Header, 4, "Warranty Info:", rdr("WarrantyInfo"))
        Else
            rndrInfoRow(Header, 4, "Warranty Info:", " ")
        End If
        rndrInfoRow(Header, 5, " ", " ")

        renWarranty.Children.Add(renHeader)
        renWarranty.Children.Add(Header)

        doc.Body.Children.Add(renWarranty)

    End Sub

    ''' <summary>
    ''' Used by the assembly report. Reads the parent Equipment row named by the assembly's AssetID
    ''' and shows its identifying fields under an Asset Information band. If no parent row is found,
    ''' nothing is added, not even the band. The extra reader is closed in both cases.
    ''' </summary>
    Private Sub AssetHeader(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        'Provides 2 spaces between data collection 
        Dim renAssetHeader As New RenderArea()
        Dim renHeader As RenderParagraph
        Dim Header As New RenderTable()
        renHeader = New RenderParagraph()

        Dim AssetSql As String = "SELECT * FROM Equipment WHERE EquipID = " & rdr("AssetID").ToString()
        Dim aRdr As OleDb.OleDbDataReader = AssetsData.MainDataReader(AssetSql)

        If aRdr.HasRows Then

            aRdr.Read()

            SectionHeader(doc, "Asset Information")
            rndrInfoRow(Header, 1, " ", " ")

            InfoRow(Header, 2, "Description:", aRdr, "Description")
            InfoRow(Header, 3, "Reference:", aRdr, "Reference")
            InfoRow(Header, 4, "Model No:", aRdr, "ModelNo")
            InfoRow(Header, 5, "Manufactuer:", aRdr, "Manufacturer")
            InfoRow(Header, 6, "Serial No:", aRdr, "SerialNo")
            InfoRow(Header, 7, "Asset No:", aRdr, "AssetNo")
            rndrInfoRow(Header, 8, " ", " ")

            renAssetHeader.Children.Add(renHeader)
            renAssetHeader.Children.Add(Header)

            doc.Body.Children.Add(renAssetHeader)

        End If

        aRdr.Close()

    End Sub
    ''' <summary>
    ''' Renders the assembly's ten custom values. Labels come from AssFields(1) to AssFields(10),
    ''' values come from columns Value1 to Value10 of the assembly row, and AssFields(0) is the band
    ''' title. It depends on AssemblyHeader having already called GetAssemblyFields for this
    ''' assembly; run alone, it shows whatever labels were loaded last.
    ''' </summary>
    Private Sub AssemblyInfo(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        'Provides 2 spaces between data collection 
        Dim renUserFields As New RenderArea()
        Dim renHeader As RenderParagraph
        Dim Header As New RenderTable()
        renHeader = New RenderParagraph()

        SectionHeader(doc, AssFields(0))
        rndrInfoRow(Header, 1, " ", " ")

        InfoRow(Header, 2, AssFields(1), rdr, "Value1")
        InfoRow(Header, 3, AssFields(2), rdr, "Value2")
        InfoRow(Header, 4, AssFields(3), rdr, "Value3")
        InfoRow(Header, 5, AssFields(4), rdr, "Value4")
        InfoRow(Header, 6, AssFields(5), rdr, "Value5")
        InfoRow(Header, 7, AssFields(6), rdr, "Value6")
        InfoRow(Header, 8, AssFields(7), rdr, "Value7")
        InfoRow(Header, 9, AssFields(8), rdr, "Value8")
        InfoRow(Header, 10, AssFields(9), rdr, "Value9")
        InfoRow(Header, 11, AssFields(10), rdr, "Value10")
        rndrInfoRow(Header, 12, " ", " ")

        renUserFields.Children.Add(renHeader)
        renUserFields.Children.Add(Header)

        doc.Body.Children.Add(renUserFields)

    End Sub
    ''' <summary>
    ''' Loads the assembly's field labels into AssFields first. It then appends Sub-Assembly
    ''' Information with the assembly's own description, reference, model, manufacturer and serial
    ''' number at rows 2 to 6.
    ''' </summary>
    Private Sub AssemblyHeader(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        GetAssemblyFields(rdr("AssemblyID"))

        'Provides 2 spaces between data collection 
        Dim renAssemblyHeader As New RenderArea()
        Dim renHeader As RenderParagraph
        Dim Header As New RenderTable()
        renHeader = New RenderParagraph()

        SectionHeader(doc, "Sub-Assembly Information")
        rndrInfoRow(Header, 1, " ", " ")

        InfoRow(Header, 2, "Description:", rdr, "Description")
        InfoRow(Header, 3, "Reference:", rdr, "Reference")
        InfoRow(Header, 4, "Model No:", rdr, "ModelNo")
        InfoRow(Header, 5, "Manufactuer:", rdr, "Manufacturer")
        InfoRow(Header, 6, "Serial No:", rdr, "SerialNo")
        rndrInfoRow(Header, 7, " ", " ")

        renAssemblyHeader.Children.Add(renHeader)
        renAssemblyHeader.Children.Add(Header)

        doc.Body.Children.Add(renAssemblyHeader)

    End Sub
    ''' <summary>
    ''' Builds the sub-assembly report from one Assemblies row, titled with its Description. The
    ''' three sections must stay in this order: parent asset, assembly header, then custom values,
    ''' because AssemblyHeader fills the AssFields that AssemblyInfo reads. The output mode follows
    ''' the same showPreview and qwkPrint precedence as PrintAssetRecord.
    ''' </summary>
    Public Sub PrintAssemblyRecord(ByVal AssID As Integer, Optional ByVal showPreview As Boolean = True, Optional ByVal qwkPrint As Boolean = False)

        Dim strSql As String = "SELECT * FROM Assemblies WHERE AssemblyID = " & AssID.ToString()
        Dim rdr As OleDb.OleDbDataReader

        Try
            rdr = AssetsData.rptMainDataReader(strSql, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        rdr.Read()

        Dim rptTitle As String = rdr("Description")
        Dim MyDoc As C1PrintDocument = rptBasicSettings(rptTitle)

        AssetHeader(MyDoc, rdr)
        AssemblyHeader(MyDoc, rdr)
        AssemblyInfo(MyDoc, rdr)

        Dim Actions As Boolean = False
        Dim scrPreview As New DALTATOPreview.daltatoPreview()

        If showPreview Then
            Actions = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")
        ElseIf qwkPrint Then
            Actions = scrPreview.ShowDocument(MyDoc, pntAction.pNoDialog, "")
        Else
            Actions = scrPreview.ShowDocument(MyDoc, pntAction.pExport, "")
        End If

        scrPreview = Nothing

    End Sub
    ''' <summary>
    ''' Draws either the caption row or one asset line of the 18-column asset grid, and returns 0 on
    ''' every path. Header mode fills row 0 and leaves before any database work. Data mode opens its
    ''' own connection, loads the Equipment row for RecID, and writes it at row tRow.
    ''' </summary>
    Private Function ShowAssetRow(ByVal RecID As Integer, ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False) As Double

        ' Any runtime error jumps to Flush, where the reader and connection are closed; execution
        ' then runs on to the end instead of raising the error to the caller.
        On Error GoTo Flush
        ShowAssetRow = 0

        If IsHeader Then
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            ' Caption spans add up as 3 + 4 + 2 + 2 + 2 + 2 + 2 + 1 = 18 grid columns, indexes 0
            ' to 17, which is the range AssetReport shades afterwards.
            RndrCell(tbl, 0, 0, "Reference" & vbNewLine & "Location", 8, True, "Center", "All") : tbl.Cells(0, 0).SpanCols = 3
            RndrCell(tbl, 0, 3, "Description" & vbNewLine & "Manufacturer", 8, True, "Center", "All") : tbl.Cells(0, 3).SpanCols = 4
            RndrCell(tbl, 0, 7, "Asset No", 8, True, "Center", "All") : tbl.Cells(0, 7).SpanCols = 2
            RndrCell(tbl, 0, 9, "Model No", 8, True, "Center", "All") : tbl.Cells(0, 9).SpanCols = 2
            RndrCell(tbl, 0, 11, "Serial No", 8, True, "Center", "All") : tbl.Cells(0, 11).SpanCols = 2
            RndrCell(tbl, 0, 13, "Acquired Amount", 8, True, "Center", "All") : tbl.Cells(0, 13).SpanCols = 2
            RndrCell(tbl, 0, 15, "Appraised Amount", 8, True, "Center", "All") : tbl.Cells(0, 15).SpanCols = 2
            RndrCell(tbl, 0, 17, "In Service", 8, True, "Center", "All")
            Exit Function
        End If

        Dim cCol As Integer = 0
        Dim ITotal As Double = 0.0
        Dim lccost As Double = 0.0
        Dim cValue As Double = 0.0

        If RecID < 0 Then Exit Function   'Meter, no asset to print for this audit entry
        Dim strSQL As String = "SELECT * FROM Equipment WHERE EquipID = " & RecID.ToString()
        Dim connStr As String = AssetsData.MainConnect()
        Dim cn As New OleDb.OleDbConnection(connMain)
        cn.Open()
        Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand(strSQL, cn)
        Dim aRdr As OleDb.OleDbDataReader = cmd.ExecuteReader()
        If aRdr.HasRows Then
            aRdr.Read()
            Dim cRef As String = ""
            If Not (IsDBNull(aRdr("Reference"))) Then cRef = aRdr("Reference")
            If Not (IsDBNull(aRdr("Location"))) Then cRef = cRef & vbNewLine & aRdr("Location")
            ' Reference and Location share one cell on two lines. A null Reference with a Location
            ' present leaves the cell starting with a line break.
            RndrCell(tbl, tRow, 0, cRef, 7, False, "Center", "None") : tbl.Cells(tRow, 0).SpanCols = 3

            cRef = ""
            If Not (IsDBNull(aRdr("Description"))) Then cRef = aRdr("Description")
            If Not (IsDBNull(aRdr("Manufacturer"))) Then cRef = cRef & vbNewLine & aRdr("Manufacturer")
            RndrCell(tbl, tRow, 3, cRef, 7, False, "Left", "None") : tbl.Cells(tRow, 3).SpanCols = 4

            cRef = ""
            If Not (IsDBNull(aRdr("AssetNo"))) Then cRef = aRdr("AssetNo")
            RndrCell(tbl, tRow, 7, cRef, 7, False, "Left", "None") : tbl.Cells(tRow, 7).SpanCols = 2

            cRef = ""
            If Not (IsDBNull(aRdr("ModelNo"))) Then cRef = aRdr("ModelNo")
            RndrCell(tbl, tRow, 9, cRef, 7, False, "Left", "None") : tbl.Cells(tRow, 9).SpanCols = 2

            cRef = ""
            If Not (IsDBNull(aRdr("SerialNo"))) Then cRef = aRdr("SerialNo")
            RndrCell(tbl, tRow, 11, cRef, 7, False, "Left", "None") : tbl.Cells(tRow, 11).SpanCols = 2

            cRef = ""
            ' Cost goes through Val before being formatted to two decimals, so 1234.5 prints as
            ' 1,234.50 under comma grouping. Text that Val cannot read as a number becomes 0.00.
            If Not (IsDBNull(aRdr("Cost"))) Then cRef = FormatNumber((Val(aRdr("Cost"))), 2)
            RndrCell(tbl, tRow, 13, cRef, 7, False, "Right", "None") : tbl.Cells(tRow, 13).SpanCols = 2

            cRef = ""
            If Not (IsDBNull(aRdr("AppraisedValue"))) Then cRef = FormatNumber((Val(aRdr("AppraisedValue"))), 2)
            RndrCell(tbl, tRow, 15, cRef, 7, False, "Right", "None") : tbl.Cells(tRow, 15).SpanCols = 2

            cRef = ""
            If Not (IsDBNull(aRdr("InService"))) Then
                If aRdr("InService") = True Then
                    cRef = "Yes"
                Else
                    cRef = "No"
                End If
            End If
            RndrCell(tbl, tRow, 17, cRef, 7, False, "Center", "None")

        End If
' Reached both after a normal pass and after an error.
Flush:
        aRdr.Close()
        cn.Close()

        ' The error box appears only when the command line equals the literal shown and Err.Number
        ' is positive; otherwise nothing is reported.
        If Command() = "MSFenlemex" And Err.Number > 0 Then MessageBox.Show(Err.Description & vbNewLine & "ShowAssetRow", "Development",
                                      MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Function
    ''' <summary>
    ''' Produces the same caption row and line layout as ShowAssetRow. A data line, however, comes
    ''' from the reader's current row instead of a new Equipment query, so it needs no connection
    ''' and no RecID. The caller must already have called Read, and the query must return every
    ''' column used here.
    ''' </summary>
    Private Function ShowAssetRow_V2(ByVal rdr As OleDb.OleDbDataReader, ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False) As Double

        ShowAssetRow_V2 = 0

        If IsHeader Then
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            RndrCell(tbl, 0, 0, "Reference" & vbNewLine & "Location", 8, True, "Center", "All") : tbl.Cells(0, 0).SpanCols = 3
            RndrCell(tbl, 0, 3, "Description" & vbNewLine & "Manufacturer", 8, True, "Center", "All") : tbl.Cells(0, 3).SpanCols = 4
            RndrCell(tbl, 0, 7, "Asset No", 8, True, "Center", "All") : tbl.Cells(0, 7).SpanCols = 2
            RndrCell(tbl, 0, 9, "Model No", 8, True, "Center", "All") : tbl.Cells(0, 9).SpanCols = 2
            RndrCell(tbl, 0, 11, "Serial No", 8, True, "Center", "All") : tbl.Cells(0, 11).SpanCols = 2
            RndrCell(tbl, 0, 13, "Acquired Amount", 8, True, "Center", "All") : tbl.Cells(0, 13).SpanCols = 2
            RndrCell(tbl, 0, 15, "Appraised Amount", 8, True, "Center", "All") : tbl.Cells(0, 15).SpanCols = 2
            RndrCell(tbl, 0, 17, "In Service", 8, True, "Center", "All")
        Else
            Dim cCol As Integer = 0
            Dim ITotal As Double = 0.0
            Dim lccost As Double = 0.0
            Dim cValue As Double = 0.0
            Dim cRef As String = ""

            If Not (IsDBNull(rdr("Reference"))) Then cRef = rdr("Reference")
            If Not (IsDBNull(rdr("Location"))) Then cRef = cRef & vbNewLine & rdr("Location")
            RndrCell(tbl, tRow, 0, cRef, 7, False, "Center", "None") : tbl.Cells(tRow, 0).SpanCols = 3

            cRef = ""
            If Not (IsDBNull(rdr("Description"))) Then cRef = rdr("Description")
            If Not (IsDBNull(rdr("Manufacturer"))) Then cRef = cRef & vbNewLine & rdr("Manufacturer")
            RndrCell(tbl, tRow, 3, cRef, 7, False, "Left", "None") : tbl.Cells(tRow, 3).SpanCols = 4

            cRef = ""
            If Not (IsDBNull(rdr("AssetNo"))) Then cRef = rdr("AssetNo")
            RndrCell(tbl, tRow, 7, cRef, 7, False, "Left", "None") : tbl.Cells(tRow, 7).SpanCols = 2

            cRef = ""
            If Not (IsDBNull(rdr("ModelNo"))) Then cRef = rdr("ModelNo")
            RndrCell(tbl, tRow, 9, cRef, 7, False, "Left", "None") : tbl.Cells(tRow, 9).SpanCols = 2

            cRef = ""
            If Not (IsDBNull(rdr("SerialNo"))) Then cRef = rdr("SerialNo")
            RndrCell(tbl, tRow, 11, cRef, 7, False, "Left", "None") : tbl.Cells(tRow, 11).SpanCols = 2

            cRef = ""
            ' Cost and AppraisedValue are printed only when IsNumeric accepts them, so text that
            ' is not numeric leaves the cell blank instead of showing 0.00.
            If Not (IsDBNull(rdr("Cost"))) Then
                If IsNumeric(rdr("Cost")) Then cRef = FormatNumber((rdr("Cost")), 2)
            End If
            RndrCell(tbl, tRow, 13, cRef, 7, False, "Right", "None") : tbl.Cells(tRow, 13).SpanCols = 2

            cRef = ""
            If Not (IsDBNull(rdr("AppraisedValue"))) Then
                If IsNumeric(rdr("AppraisedValue")) Then cRef = FormatNumber((rdr("AppraisedValue")), 2)
            End If
            RndrCell(tbl, tRow, 15, cRef, 7, False, "Right", "None") : tbl.Cells(tRow, 15).SpanCols = 2

            cRef = ""
            ' A null InService gives a blank cell; otherwise True prints Yes and any other value
            ' prints No.
            If Not (IsDBNull(rdr("InService"))) Then
                If rdr("InService") = True Then
                    cRef = "Yes"
                Else
                    cRef = "No"
                End If
            End If
            RndrCell(tbl, tRow, 17, cRef, 7, False, "Center", "None")

        End If

    End Function

    ''' <summary>
    ''' Runs the caller's SQL on a new connection and prints one landscape grid line per returned
    ''' row. The SQL must return EquipID plus every column ShowAssetRow_V2 reads. If opening or
    ''' executing fails, the error is shown together with the SQL text and the call stops.
    ''' </summary>
    Public Sub AssetReport(ByVal rptSQL As String, Optional ByVal rptTitle As String = "Asset Report")

        Dim cn As New OleDb.OleDbConnection(connMain)
        Dim cm As OleDb.OleDbCommand
        Dim rdr As OleDb.OleDbDataReader
        Try
            cn.Open()
            cm = New OleDb.OleDbCommand(rptSQL, cn)
            rdr = cm.ExecuteReader()
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & vbNewLine & rptSQL, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim renOdometer As New RenderArea()
        Dim tRow As Integer = 0
        Dim tbl As New RenderTable

        Dim MyDoc As C1PrintDocument = rptBasicSettings(rptTitle, True)

        If rdr.HasRows Then

            While rdr.Read()
                ' The caption row is written once, before the first data line, and the EquipID
                ' passed in header mode is not read. tRow is incremented before each line, so data
                ' fills rows 1 to n below caption row 0.
                If tRow = 0 Then
                    ShowAssetRow(rdr("EquipID"), MyDoc, tbl, 0, True)
                End If
                tRow += 1
                ShowAssetRow_V2(rdr, MyDoc, tbl, tRow)
            End While

            ' Grid lines and the bisque shading of caption cells 0 to 17 are applied only when
            ' rows were returned. An empty result still opens a preview whose document holds only
            ' the page header and footer.
            tbl.Style.GridLines.All = LineDef.Default
            Dim iCol As Int16 = 0
            For iCol = 0 To 17
                tbl.Cells(0, iCol).Style.BackColor = Color.Bisque
            Next

            renOdometer.Children.Add(tbl)
            MyDoc.Body.Children.Add(renOdometer)

        End If

        ' The reader and connection are closed before the preview, since every value has already
        ' been copied into cell text.
        rdr.Close()
        cn.Close()

        Dim scrPreview As New DALTATOPreview.daltatoPreview()
        Dim Actions As Boolean = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")
        scrPreview = Nothing

    End Sub

    'Equipment Specific Reports
    Private Sub EquipIDHeader(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        ' Builds a compact identity block for an Equipment row that the caller has already
        ' positioned with Read. It has three rows of two label/value pairs, with labels in columns
        ' 0 and 4 and values spanning columns 1 to 3 and 5 to 7. A null value leaves its cell
        ' without text, and row 3 is a single empty cell spanning seven columns.
        Dim renAssetHeader As New RenderArea()
        Dim renHeader As RenderParagraph
        Dim Header As New RenderTable()
        renHeader = New RenderParagraph()

        If rdr.HasRows Then

            RndrCell(Header, 0, 0, "Description:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("Description"))) Then _
                RndrCell(Header, 0, 1, rdr("Description"), 8, False, "Left", "None")
            Header.Cells(0, 1).SpanCols = 3

            RndrCell(Header, 0, 4, "Reference:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("Reference"))) Then _
                RndrCell(Header, 0, 5, rdr("Reference"), 8, False, "Left", "None")
            Header.Cells(0, 5).SpanCols = 3

            RndrCell(Header, 1, 0, "Manufacturer:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("Manufacturer"))) Then _
                RndrCell(Header, 1, 1, rdr("Manufacturer"), 8, False, "Left", "None")
            Header.Cells(1, 1).SpanCols = 3
            RndrCell(Header, 1, 4, "Serial No:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("SerialNo"))) Then _
                RndrCell(Header, 1, 5, rdr("SerialNo"), 8, False, "Left", "None")
            Header.Cells(1, 5).SpanCols = 3

            RndrCell(Header, 2, 0, "Model No:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("ModelNo"))) Then _
                RndrCell(Header, 2, 1, rdr("ModelNo"), 8, False, "Left", "None")
            Header.Cells(2, 1).SpanCols = 3
            RndrCell(Header, 2, 4, "Asset No:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("AssetNo"))) Then _
                RndrCell(Header, 2, 5, rdr("AssetNo"), 8, False, "Left", "None")
            Header.Cells(2, 5).SpanCols = 3

            Header.Cells(3, 0).SpanCols = 7

            ' A bold one-space line follows the table to separate the block from what comes next;
            ' here the table comes before the paragraph.
            Dim fntTitle As New Font(renHeader.Style.Font, FontStyle.Bold)
            renHeader.Content.AddText(" " & vbNewLine, fntTitle, Color.Black)

            renAssetHeader.Children.Add(Header)
            renAssetHeader.Children.Add(renHeader)

            doc.Body.Children.Add(renAssetHeader)


        End If

    End Sub
    ''' <summary>
    ''' Looks up an Equipment row by ID and shows it with EquipIDHeader, optionally after a Parent
    ''' Asset Information band. A failed query or a missing row adds nothing and ends quietly, so
    ''' reports that use it still appear, just without the block.
    ''' </summary>
    Private Sub ParentIDHeader(ByVal doc As C1PrintDocument, ByVal AssetID As Integer, Optional ByVal PrintHeader As Boolean = True)

        Dim strSql As String = "SELECT * FROM Equipment WHERE EquipID = " & AssetID.ToString() & " "

        Dim rdr As OleDb.OleDbDataReader

        Try
            rdr = AssetsData.rptMainDataReader(strSql, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        If rdr.HasRows Then
            rdr.Read()
            If PrintHeader Then SectionHeader(doc, "Parent Asset Information")
            EquipIDHeader(doc, rdr)
        End If

    End Sub
    ''' <summary>
    ''' Uses the same compact layout as EquipIDHeader for an Assemblies row, but shows only
    ''' description, reference, manufacturer, serial and model. The Assembly Information band is
    ''' added before the row check, so it appears even when rdr has no rows. The spacing paragraph
    ''' is placed above the table here.
    ''' </summary>
    Private Sub AssemblyIDHeader(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        Dim renAssetHeader As New RenderArea()
        Dim renHeader As RenderParagraph
        Dim Header As New RenderTable()
        renHeader = New RenderParagraph()

        SectionHeader(doc, "Assembly Information")

        If rdr.HasRows Then

            RndrCell(Header, 0, 0, "Description:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("Description"))) Then _
                RndrCell(Header, 0, 1, rdr("Description"), 8, False, "Left", "None")
            Header.Cells(0, 1).SpanCols = 3

            RndrCell(Header, 0, 4, "Reference:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("Reference"))) Then _
                RndrCell(Header, 0, 5, rdr("Reference"), 8, False, "Left", "None")
            Header.Cells(0, 5).SpanCols = 3

            RndrCell(Header, 1, 0, "Manufacturer:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("Manufacturer"))) Then _
                RndrCell(Header, 1, 1, rdr("Manufacturer"), 8, False, "Left", "None")
            Header.Cells(1, 1).SpanCols = 3
            RndrCell(Header, 1, 4, "Serial No:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("SerialNo"))) Then _
                RndrCell(Header, 1, 5, rdr("SerialNo"), 8, False, "Left", "None")
            Header.Cells(1, 5).SpanCols = 3

            RndrCell(Header, 2, 0, "Model No:", 8, False, "Left", "None")
            If Not (IsDBNull(rdr("ModelNo"))) Then _
                RndrCell(Header, 2, 1, rdr("ModelNo"), 8, False, "Left", "None")
            Header.Cells(2, 1).SpanCols = 3
            ' Cell (2,5) gets a span but no text, so the right half of row 2 is one empty block.
            Header.Cells(2, 5).SpanCols = 3

            Header.Cells(3, 0).SpanCols = 7

            renAssetHeader.Children.Add(renHeader)
            renAssetHeader.Children.Add(Header)

            doc.Body.Children.Add(renAssetHeader)


        End If

    End Sub
    ''' <summary>
    ''' Prints a landscape work-order history for one asset: an identity block from its Equipment
    ''' row, then a grid with one line per row of the caller's rptSQL. That SQL is read through
    ''' WODataReader and must return UniqueID. Each line is filled by AssetWORow, which looks the
    ''' work order up again by that ID.
    ''' </summary>
    Public Sub AssetWOReport(ByVal rptSQL As String, ByVal AssetID As Integer, Optional ByVal rptTitle As String = "Asset Report")

        Dim myquery As String = "SELECT * FROM Equipment WHERE EquipID = " & AssetID.ToString()
        Dim cn As New OleDb.OleDbConnection(connMain)
        Try
            cn.Open()
        Catch ex As Exception
            Dim errMess As String = ex.Message & vbNewLine & "Connection:" & vbNewLine & connMain & vbNewLine & vbNewLine & rptSQL
            MessageBox.Show(errMess, "AssetWOReport (OPEN Error)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim cmd As New OleDb.OleDbCommand(myquery, cn)
        Dim rdr As OleDb.OleDbDataReader = cmd.ExecuteReader()

        Dim renArea As New RenderArea()
        Dim tCnt As Integer = 0
        Dim tbl As New RenderTable

        Dim MyDoc As C1PrintDocument = rptBasicSettings(rptTitle, True)
        Dim rdr2 As OleDb.OleDbDataReader

        If rdr.HasRows Then
            rdr.Read()
            EquipIDHeader(MyDoc, rdr)
            ' The empty tbl just gives renArea content. The work-order grid below is attached to
            ' this same renArea, which reaches the body only through this branch, when the
            ' Equipment row exists.
            renArea.Children.Add(tbl)
            MyDoc.Body.Children.Add(renArea)
        End If

        Try
            rdr2 = AssetsData.WODataReader(rptSQL)
        Catch ex As Exception
            Exit Sub
        End Try

        Dim renTable As New RenderArea
        Dim tl2 As New RenderTable

        If rdr2.HasRows Then
            While rdr2.Read()
                ' Header mode runs once, at tCnt 0, before the first line, and ignores the
                ' UniqueID it is given. A negative UniqueID still advances tCnt, so its grid row
                ' stays empty.
                If tCnt = 0 Then AssetWORow(rdr2("UniqueID"), MyDoc, tl2, tCnt, True)
                tCnt += 1
                AssetWORow(rdr2("UniqueID"), MyDoc, tl2, tCnt)
            End While
            tl2.Style.GridLines.All = LineDef.Default
            renArea.Children.Add(tl2)
            MyDoc.Body.Children.Add(renTable)
        End If

        rdr2.Close()
        rdr.Close()
        Dim scrPreview As New DALTATOPreview.daltatoPreview()
        Dim Actions As Boolean = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")
        scrPreview = Nothing

    End Sub
    ''' <summary>
    ''' Header mode writes five captions across 12 grid columns (1 + 2 + 3 + 3 + 3) and shades cells
    ''' 0 to 11. Data mode reads the WorkOrders row for RecID and fills one line. It then runs two
    ''' more queries through WOPartsUsed and WOMechanics, so each printed work order takes three
    ''' lookups.
    ''' </summary>
    Private Sub AssetWORow(ByVal RecID As Integer, ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False)

        If IsHeader Then
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            RndrCell(tbl, 0, 0, "Task ID" & vbNewLine & "Meter", 8, True, "Center", "All")
            RndrCell(tbl, 0, 1, "Dates", 8, True, "Center", "All") : tbl.Cells(0, 1).SpanCols = 2
            RndrCell(tbl, 0, 3, "Subject", 8, True, "Center", "All") : tbl.Cells(0, 3).SpanCols = 3
            RndrCell(tbl, 0, 6, "Parts Usage", 8, True, "Center", "All") : tbl.Cells(0, 6).SpanCols = 3
            RndrCell(tbl, 0, 9, "Mechanics", 8, True, "Center", "All") : tbl.Cells(0, 9).SpanCols = 3

            Dim yCol As Int16 = 0
            For yCol = 0 To 11
                tbl.Cells(0, yCol).Style.BackColor = Color.Bisque
            Next

        Else

            If RecID < 0 Then Exit Sub   'Meter, no WO to print for this audit entry
            Dim strSQL As String = "SELECT * FROM WorkOrders WHERE UniqueID = " & RecID.ToString()
            Dim rdr As OleDb.OleDbDataReader = AssetsData.WODataReader(strSQL)
            Dim cText As String
            If rdr.HasRows Then
                rdr.Read()

                cText = ""
                If Not (IsDBNull(rdr("TaskID"))) Then cText = rdr("TaskID")
                If Not (IsDBNull(rdr("MeterValue"))) Then cText = cText & vbNewLine & FormatNumber(rdr("MeterValue"), 1)
                RndrCell(tbl, tRow, 0, cText, 7, False, "Left", "None")

                ' The date cell always carries the Start, End and Done labels on separate lines. A
                ' null date leaves only its label, for example "End: " with nothing after it.
                cText = "Start: "
                If Not (IsDBNull(rdr("StartDate"))) Then cText = cText & FormatDateTime(rdr("StartDate"), vbShortDate)
                cText = cText & vbNewLine & "End: "
                If Not (IsDBNull(rdr("EndDate"))) Then cText = cText & FormatDateTime(rdr("EndDate"), vbShortDate)
                cText = cText & vbNewLine & "Done: "
                If Not (IsDBNull(rdr("CompletionDate"))) Then cText = cText & FormatDateTime(rdr("CompletionDate"), vbShortDate)
                RndrCell(tbl, tRow, 1, cText, 7, False, "Left", "None") : tbl.Cells(tRow, 1).SpanCols = 2

                cText = ""
                If Not (IsDBNull(rdr("Subject"))) Then cText = rdr("Subject")
                ' TaskType turns the WOType code into text, which is shown in parentheses on a
                ' second line under the subject.
                If Not (IsDBNull(rdr("WOType"))) Then cText = cText & vbNewLine & "(" & TaskType(rdr("WOType")) & ")"
                RndrCell(tbl, tRow, 3, cText, 7, False, "Left", "None") : tbl.Cells(tRow, 3).SpanCols = 3

                cText = WOPartsUsed(RecID)
                RndrCell(tbl, tRow, 6, cText, 7, False, "Left", "None") : tbl.Cells(tRow, 6).SpanCols = 3

                cText = WOMechanics(RecID)
                RndrCell(tbl, tRow, 9, cText, 7, False, "Left", "None") : tbl.Cells(tRow, 9).SpanCols = 3
            End If
        End If

    End Sub
    ''' <summary>
    ''' Builds the multi-line parts text for one work order. Each WOParts row adds "Description, Qty
    ''' Used: n" and a line break. FormatNumber with -1 digits uses the regional default number of
    ''' decimals, so a quantity of 2 prints as 2.00 when that default is two. A null description
    ''' drops the leading part, and a null or non-numeric quantity leaves the line ending at the
    ''' label. If the reader cannot be opened, the result stays empty.
    ''' </summary>
    Private Function WOPartsUsed(ByVal RecID As Integer) As String

        WOPartsUsed = ""
        Dim strSQL As String = "SELECT * FROM WOParts WHERE WorkID = " & RecID.ToString()
        Dim rdr As OleDb.OleDbDataReader

        Try
            rdr = AssetsData.WODataReader(strSQL)
        Catch ex As Exception
            GoTo Flush
        End Try

        Dim cText As String = ""
        If rdr.HasRows Then
            While rdr.Read()
                If Not (IsDBNull(rdr("Description"))) Then cText = cText & rdr("Description") & ", "
                cText = cText & "Qty Used: "
                If IsNumeric(rdr("QtyUsed")) Then cText = cText & FormatNumber(rdr("QtyUsed"), -1)
                cText = cText & vbNewLine
            End While
        End If
        rdr.Close()
        WOPartsUsed = cText

Flush:

    End Function
    ''' <summary>
    ''' Follows the same pattern for labour: each WOLabor row adds "Mechanic, Hours Used: h" and a
    ''' line break, with hours at one decimal, so 3 prints as 3.0. No rows or a failed query give an
    ''' empty string, which RndrCell turns into a blank cell.
    ''' </summary>
    Private Function WOMechanics(ByVal RecID As Integer) As String

        WOMechanics = ""
        Dim strSQL As String = "SELECT * FROM WOLabor WHERE WorkID = " & RecID.ToString()
        Dim rdr As OleDb.OleDbDataReader

        Try
            rdr = AssetsData.WODataReader(strSQL)
        Catch ex As Exception
            GoTo Flush
        End Try

        Dim cText As String = ""
        If rdr.HasRows Then
            While rdr.Read()
                If Not (IsDBNull(rdr("Mechanic"))) Then cText = cText & rdr("Mechanic") & ", "
                cText = cText & "Hours Used: "
                If IsNumeric(rdr("HoursWorked")) Then cText = cText & FormatNumber(rdr("HoursWorked"), 1)
                cText = cText & vbNewLine
            End While
        End If
        rdr.Close()
        WOMechanics = cText

Flush:

    End Function

    ''' <summary>
    ''' Draws the caption row or one data line of the 15-column parts grid, and returns 0 on every
    ''' path. Caption spans add up as 2 + 4 + 2 + 1 + 1 + 1 + 1 + 1 + 2 = 15, columns 0 to 14, the
    ''' range the materials reports shade. Data mode looks the part up in Inventory by PartCnt and
    ''' writes it at row tRow; a negative PartID writes nothing.
    ''' </summary>
    Private Function ShowPartRow(ByVal PartID As Integer, ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False) As Double

        ShowPartRow = 0
        If IsHeader Then
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            RndrCell(tbl, 0, 0, "Reference", 8, True, "Center", "All") : tbl.Cells(0, 0).SpanCols = 2
            RndrCell(tbl, 0, 2, "Description", 8, True, "Center", "All") : tbl.Cells(0, 2).SpanCols = 4
            RndrCell(tbl, 0, 6, "Part No", 8, True, "Center", "All") : tbl.Cells(0, 6).SpanCols = 2
            RndrCell(tbl, 0, 8, "On Hand", 8, True, "Center", "All")
            RndrCell(tbl, 0, 9, "Max Level", 8, True, "Center", "All")
            RndrCell(tbl, 0, 10, "Min Level", 8, True, "Center", "All")
            RndrCell(tbl, 0, 11, "Order Qty", 8, True, "Center", "All")
            RndrCell(tbl, 0, 12, "Unit Cost", 8, True, "Center", "All")
            RndrCell(tbl, 0, 13, "Storage", 8, True, "Center", "All") : tbl.Cells(0, 13).SpanCols = 2
        Else

            Dim cCol As Integer = 0
            Dim ITotal As Double = 0.0
            Dim lccost As Double = 0.0
            Dim cValue As Double = 0.0
            If PartID < 0 Then Exit Function
            'Meter, no part to print for this audit entry
            Dim strSQL As String = "SELECT * FROM Inventory WHERE PartCnt = " & PartID.ToString()
            Dim rdr As OleDb.OleDbDataReader = AssetsData.MainDataReader(strSQL)
            If rdr.HasRows Then

                rdr.Read()

                ' Text columns get a single space when null, while the numeric columns below print
                ' 0, so a missing quantity reads as zero rather than blank.
                If Not (IsDBNull(rdr("Reference"))) Then
                    RndrCell(tbl, tRow, 0, rdr("Reference"), 8, False, "Center", "None")
                Else
                    RndrCell(tbl, tRow, 0, " ", 8, False, "Center", "None")
                End If
                tbl.Cells(tRow, 0).SpanCols = 2

                Dim cDesc As String = ""
                If Not (IsDBNull(rdr("Description"))) Then cDesc = rdr("Description")
                If Not (IsDBNull(rdr("Manufacturer"))) Then _
                    cDesc = cDesc & vbNewLine & rdr("Manufacturer")
                RndrCell(tbl, tRow, 2, cDesc, 8, False, "Left", "None") : tbl.Cells(tRow, 2).SpanCols = 4

                If Not (IsDBNull(rdr("PartNo"))) Then
                    RndrCell(tbl, tRow, 6, rdr("PartNo"), 8, False, "Left", "None")
                Else
                    RndrCell(tbl, tRow, 6, " ", 8, False, "Left", "None")
                End If
                tbl.Cells(tRow, 6).SpanCols = 2

                cCol = 0
                If Not (IsDBNull(rdr("InStockQty"))) Then
                    ' Quantities and levels show one decimal, so 12 prints as 12.0; the unit price
                    ' shows two decimals.
                    RndrCell(tbl, tRow, 8, FormatNumber(rdr("InStockQty"), 1), 8, False, "Right", "None")
                    cCol = rdr("InStockQty")
                Else
                    RndrCell(tbl, tRow, 8, "0", 8, False, "Right", "None")
                End If

                If Not (IsDBNull(rdr("MaxLevel"))) Then
                    RndrCell(tbl, tRow, 9, FormatNumber(rdr("MaxLevel"), 1), 8, False, "Right", "None")
                Else
                    RndrCell(tbl, tRow, 9, "0", 8, False, "Right", "None")
                End If

                If Not (IsDBNull(rdr("MinLevel"))) Then
                    RndrCell(tbl, tRow, 10, FormatNumber(rdr("MinLevel"), 1), 8, False, "Right", "None")
                Else
                    RndrCell(tbl, tRow, 10, "0", 8, False, "Right", "None")
                End If

                If Not (IsDBNull(rdr("Reorder"))) Then
                    RndrCell(tbl, tRow, 11, FormatNumber(rdr("Reorder"), 1), 8, False, "Right", "None")
                Else
                    RndrCell(tbl, tRow, 11, "0", 8, False, "Right", "None")
                End If

                lccost = 0.0
                If Not (IsDBNull(rdr("UnitPrice"))) Then
                    RndrCell(tbl, tRow, 12, FormatNumber(rdr("UnitPrice"), 2), 8, False, "Right", "None")
                    lccost = rdr("UnitPrice")
                Else
                    RndrCell(tbl, tRow, 12, "0", 8, False, "Right", "None")
                End If

                ' cValue is the stock value, on-hand quantity times unit price, taken only when
                ' both are positive; 4 on hand at 2.50 gives 10.0.
                cValue = 0.0
                If cCol > 0 And lccost > 0 Then
                    cValue = cCol * lccost
                End If
                ITotal += cValue

                If Not (IsDBNull(rdr("StorageLocation"))) Then
                    RndrCell(tbl, tRow, 13, rdr("StorageLocation"), 8, False, "Left", "None")
                Else
                    RndrCell(tbl, tRow, 13, " ", 8, False, "Left", "None")
                End If
                tbl.Cells(tRow, 13).SpanCols = 2

            End If

        End If
    End Function
    ''' <summary>
    ''' Prints a landscape bill of materials for one asset. The title is the asset's Description
    ''' with a second line, the identity block comes from EquipIDHeader, and one grid line is drawn
    ''' per Asset_Parts link. If the asset row is missing, it has no linked parts, or either query
    ''' fails, the call ends without showing any document.
    ''' </summary>
    Public Sub RptAssetMaterials(ByVal RecID As Integer)

        Dim strSql As String = "SELECT * FROM Equipment WHERE EquipID = " & RecID.ToString()
        Dim rdr As OleDb.OleDbDataReader

        Try
            rdr = AssetsData.rptMainDataReader(strSql, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        'EQUIPMENT/ASSET

        Dim renAsset As New RenderArea()
        Dim tRow As Integer = 0
        Dim tbl1 As New RenderTable

        rdr.Read()
        ' The title spans two lines: the asset's Description, then the report name, both
        ' right-aligned in the page header.
        Dim sTitle As String = rdr("Description") & vbNewLine & "Asset Bill of Materials"

        Dim MyDoc As C1PrintDocument = rptBasicSettings(sTitle, True)

        If rdr.HasRows Then

            EquipIDHeader(MyDoc, rdr)
            renAsset.Children.Add(tbl1)
            MyDoc.Body.Children.Add(renAsset)

        End If
        rdr.Close()

        'PARTS
        Dim pQuery As String = "SELECT Inventory.*, Asset_Parts.*, Inventory.PartCnt As PartID "
        ' Both joined tables carry a PartCnt column, so the select list also exposes
        ' Inventory.PartCnt under the alias PartID, which the loop reads to identify each part.
        ' Rows come back sorted by Description.
        pQuery &= "FROM Asset_Parts INNER JOIN Inventory ON Asset_Parts.PartCnt = Inventory.PartCnt "
        pQuery &= "WHERE Asset_Parts.EquipCnt = " & RecID.ToString() & " ORDER BY Description"

        Dim rdr2 As OleDb.OleDbDataReader

        Try
            rdr2 = AssetsData.rptMainDataReader(pQuery, False)
            If Not rdr2.HasRows Then
                rdr2.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim renParts As New RenderArea()
        Dim plRow As Integer = 0
        Dim tbpl As New RenderTable

        If rdr2.HasRows Then

            ' Each joined row supplies only the part ID, and ShowPartRow fetches the Inventory row
            ' again to fill the line. The caption row goes at row 0 once, and data starts at row
            ' 1.
            While rdr2.Read()
                If plRow = 0 Then
                    ShowPartRow(rdr2("PartID"), MyDoc, tbpl, 0, True)
                End If
                plRow += 1
                ShowPartRow(rdr2("PartID"), MyDoc, tbpl, plRow)
            End While

            tbpl.Style.GridLines.All = LineDef.Default
            Dim iCol As Int16 = 0
            For iCol = 0 To 14
                tbpl.Cells(0, iCol).Style.BackColor = Color.Lavender
            Next

            renParts.Children.Add(tbpl)
            MyDoc.Body.Children.Add(renParts)

        End If

        rdr2.Close()

        Dim scrPreview As New DALTATOPreview.daltatoPreview()
        Dim Actions As Boolean = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")
        scrPreview = Nothing

    End Sub
    ''' <summary>
    ''' Prints a bill of materials for one sub-assembly. It shows a banded parent-asset block, found
    ''' through the assembly's AssetID, then the assembly block, then the parts grid. Parts are the
    ''' Asset_Parts rows whose EquipCnt equals this assembly's ID, and they are read by the PartCnt
    ''' column. As in the asset version, no linked parts means no document is shown.
    ''' </summary>
    Public Sub RptAssemblyMaterials(ByVal RecID As Integer)

        Dim strSql As String = "SELECT * FROM Assemblies WHERE AssemblyID = " & RecID.ToString()
        Dim rdr As OleDb.OleDbDataReader

        Try
            rdr = AssetsData.rptMainDataReader(strSql, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        'ASSEMBLIES

        Dim renAsset As New RenderArea()
        Dim tRow As Integer = 0
        Dim tbl1 As New RenderTable


        rdr.Read()
        Dim sTitle As String = rdr("Description") & vbNewLine & "Sub-Assembly Bill of Materials"

        Dim MyDoc As C1PrintDocument = rptBasicSettings(sTitle, True)
        ' The parent block is added before the assembly block, so the parent appears first on the
        ' page.
        ParentIDHeader(MyDoc, rdr("AssetID"), True)
        If rdr.HasRows Then

            AssemblyIDHeader(MyDoc, rdr)
            renAsset.Children.Add(tbl1)
            MyDoc.Body.Children.Add(renAsset)

        End If

        rdr.Close()

        'PARTS
        Dim pQuery As String = "SELECT Inventory.*, Asset_Parts.* "
        pQuery &= "FROM Asset_Parts INNER JOIN Inventory ON Asset_Parts.PartCnt = Inventory.PartCnt "
        pQuery &= "WHERE Asset_Parts.EquipCnt = " & RecID.ToString() & " ORDER BY Description"

        Dim rdr2 As OleDb.OleDbDataReader

        Try
            rdr2 = AssetsData.rptMainDataReader(pQuery, False)
            If Not rdr2.HasRows Then
                rdr2.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim renParts As New RenderArea()
        Dim plRow As Integer = 0
        Dim tbpl As New RenderTable

        If rdr2.HasRows Then

            While rdr2.Read()
                If plRow = 0 Then
                    ShowPartRow(rdr2("PartCnt"), MyDoc, tbpl, 0, True)
                End If
                plRow += 1
                ShowPartRow(rdr2("PartCnt"), MyDoc, tbpl, plRow)
            End While

            tbpl.Style.GridLines.All = LineDef.Default
            Dim iCol As Int16 = 0
            For iCol = 0 To 14
                tbpl.Cells(0, iCol).Style.BackColor = Color.Lavender
            Next

            renParts.Children.Add(tbpl)
            MyDoc.Body.Children.Add(renParts)

        End If

        rdr2.Close()

        Dim scrPreview As New DALTATOPreview.daltatoPreview()
        Dim Actions As Boolean = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")
        scrPreview = Nothing

    End Sub
    ''' <summary>
    ''' Prints the maintenance log for one asset after the user picks a date range in
    ''' clsLookups.ShowDateRange; any result other than 1 cancels. Entries come from EquipLog, one
    ''' bordered block each, below the asset's identity block, which has no band.
    ''' </summary>
    Public Sub PrintHistoryLog(ByVal RecID As Integer, Optional ByVal DESCENDING As Boolean = False)

        Dim LKP As New clsLookups
        If LKP.ShowDateRange(True, "", "") <> 1 Then Exit Sub

        ' Both dates are written month first with the invariant culture, so the slash separator
        ' and field order stay fixed whatever the regional settings, as the #...# date literals in
        ' the query expect. The lower bound comes from DRStart and the upper bound from DREnd, and
        ' both are inclusive.
        Dim ToDate As String = LKP.DRStart.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim FromDate As String = LKP.DREnd.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)

        Dim rptsql As String = "SELECT * FROM EquipLog WHERE EquipCnt = " & RecID.ToString() & " "
        ' When DRAll is True, no date condition is added and every entry for the asset is listed.
        If LKP.DRAll = False Then rptsql &= "AND LogDate >= #" & ToDate & "# AND LogDate <= #" & FromDate & "# "
        If Not DESCENDING Then rptsql &= "ORDER BY LogDate" Else rptsql &= "ORDER BY LogDate DESC"

        Dim rdr As OleDb.OleDbDataReader

        Try
            rdr = AssetsData.rptMainDataReader(rptsql, False)
            ' An empty log ends the call before any document is built, so nothing is shown.
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim rptTitle As String = "Maintenance History Log"
        Dim MyDoc As C1PrintDocument = rptBasicSettings(rptTitle, True)
        ' False suppresses the band, so the identity block sits directly under the page header.
        ParentIDHeader(MyDoc, RecID, False)
        HistoryTable(MyDoc, rdr)
        rdr.Close()

        Dim scrPreview As New DALTATOPreview.daltatoPreview()
        Dim Actions As Boolean = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")
        scrPreview = Nothing

    End Sub
    ''' <summary>
    ''' Reads the reader to its end, adding one three-row table per log entry: date, title and
    ''' details. Each label sits in column 0 with its value spanning columns 1 to 6, and a bold
    ''' blank line follows. A null value leaves its cell empty while the label still prints.
    ''' </summary>
    Private Sub HistoryTable(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        Do While rdr.Read()
            Dim renLogEntry As New RenderArea()
            Dim renHeader As RenderParagraph
            Dim Header As New RenderTable()
            renHeader = New RenderParagraph()

            RndrCell(Header, 0, 0, "Entry Date:", 10, False, "Left", "None")
            If Not (IsDBNull(rdr("LogDate"))) Then RndrCell(Header, 0, 1, FormatDateTime(rdr("LogDate"), vbShortDate), 10, False, "Left", "None")
            Header.Cells(0, 1).SpanCols = 6
            RndrCell(Header, 1, 0, "Entry Title:", 10, False, "Left", "None")
            If Not (IsDBNull(rdr("Entry"))) Then RndrCell(Header, 1, 1, rdr("Entry"), 10, False, "Left", "None")
            Header.Cells(1, 1).SpanCols = 6
            RndrCell(Header, 2, 0, "Entry Details:", 10, False, "Left", "None")
            If Not (IsDBNull(rdr("Details"))) Then RndrCell(Header, 2, 1, rdr("Details"), 10, False, "Left", "None")
            Header.Cells(2, 1).SpanCols = 6
            Header.Style.GridLines.All = LineDef.Default

            Dim fntTitle As New Font(renHeader.Style.Font, FontStyle.Bold)
            renHeader.Content.AddText(" " & vbNewLine, fntTitle, Color.Black)

            renLogEntry.Children.Add(Header)
            renLogEntry.Children.Add(renHeader)

            doc.Body.Children.Add(renLogEntry)

        Loop

    End Sub

    ''' <summary>
    ''' Shows how long parts lasted between replacements. RptSql must return PartID, CompletionDate
    ''' and PName, and rows for the same part must be adjacent, because each row is compared only
    ''' with the one before it. Ascending dates within a part give positive gaps. A line is printed
    ''' whenever two consecutive rows share a PartID, giving both dates and the gap in days and
    ''' months.
    ''' </summary>
    Public Sub ReportPredictive(ByVal RecID As Integer, ByVal RptSql As String)

        Dim rdr As OleDb.OleDbDataReader

        Try
            rdr = AssetsData.WODataReader(RptSql)
        Catch ex As Exception
            Exit Sub
        End Try

        Dim renArea As New RenderArea()
        Dim tCnt As Integer = 0
        Dim tbl As New RenderTable

        Dim MyDoc As C1PrintDocument = rptBasicSettings("Predictive Maintenance", False)
        ParentIDHeader(MyDoc, RecID, False)

        ' WhatPartID starts at -1, so the first row can match only when its own PartID is -1; the
        ' starting date values here are read only in that case.
        Dim WhatPartID As Integer = -1
        Dim LastCompletionDate As Date = "11/9/1959"
        Dim PartID As Integer = -1
        Dim CompletionDate As Date = "6/25/1954"
        Dim dDiff As Int16 = 0
        Dim mDiff As Int16 = 0
        Dim cWOName As String = ""
        Dim lWOName As String = ""
        ' Row 0 holds the captions, written with the same PredictiveRow call that draws the data
        ' lines.
        PredictiveRow(MyDoc, tbl, 0, "Inventory Item", "Replace Date", "Replace Date", "Days Between", "Months Between")

        If rdr.HasRows Then
            While rdr.Read()
                ' tCnt advances on every row, printed or not, so grid rows follow reader position.
                ' Rows for part 7, part 7 and part 9 leave row 1 empty, put a line for the two
                ' part 7 dates at row 2, and leave row 3 empty.
                tCnt += 1
                PartID = rdr("PartID")
                CompletionDate = rdr("CompletionDate")
                ' A null PName keeps the previous row's name in cWOName.
                If Not (IsDBNull(rdr("PName"))) Then cWOName = rdr("PName")

                If PartID = WhatPartID Then
                    ' DateDiff in months counts calendar month boundaries crossed, not whole
                    ' months; from the last day of one month to the first of the next gives 1 day
                    ' and 1 month. Both numbers print with one decimal, such as 90.0.
                    dDiff = DateDiff(DateInterval.Day, LastCompletionDate, CompletionDate)
                    mDiff = DateDiff(DateInterval.Month, LastCompletionDate, CompletionDate)
                    PredictiveRow(MyDoc, tbl, tCnt, cWOName, FormatDateTime(LastCompletionDate, vbShortDate), FormatDateTime(CompletionDate, vbShortDate), FormatNumber(dDiff, 1), FormatNumber(mDiff, 1))
                End If
                WhatPartID = PartID
                LastCompletionDate = CompletionDate
                lWOName = cWOName
            End While

        End If

        ' The grid is added even when no rows came back, so the document always shows at least the
        ' caption row.
        renArea.Children.Add(tbl)
        MyDoc.Body.Children.Add(renArea)
        rdr.Close()

        Dim scrPreview As New DALTATOPreview.daltatoPreview()
        Dim Actions As Boolean = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")
        scrPreview = Nothing

    End Sub
    ''' <summary>
    ''' Draws one bordered, centred, 10 pt line across nine columns: the name spans columns 0 to 4,
    ''' then the two dates, days and months fill columns 5 to 8. It is used for both the caption row
    ''' and the data lines.
    ''' </summary>
    Private Sub PredictiveRow(ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, ByVal tRow As Integer, ByVal WOName As String, ByVal Date1 As String, ByVal Date2 As String, ByVal Days As String, ByVal Mons As String)

        RndrCell(tbl, tRow, 0, WOName, 10, False, "Center", "All") : tbl.Cells(tRow, 0).SpanCols = 5
        RndrCell(tbl, tRow, 5, Date1, 10, False, "Center", "All")
        RndrCell(tbl, tRow, 6, Date2, 10, False, "Center", "All")
        RndrCell(tbl, tRow, 7, Days, 10, False, "Center", "All")
        RndrCell(tbl, tRow, 8, Mons, 10, False, "Center", "All")

    End Sub
    ''' <summary>
    ''' Header mode writes four captions over six columns (1 + 3 + 1 + 1) and shades them. Data mode
    ''' lists every Equipment row with UseMeter set, sorted by Description then Reference, from row
    ''' 1 down. The caller runs header mode first, since data rows start at 1 and leave row 0 alone.
    ''' </summary>
    Private Sub MeterRow(ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, Optional ByVal IsHeader As Boolean = False)

        If IsHeader Then
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            RndrCell(tbl, 0, 0, "Reference", 8, True, "Center", "All")
            RndrCell(tbl, 0, 1, "Asset Description", 8, True, "Center", "All") : tbl.Cells(0, 1).SpanCols = 3
            RndrCell(tbl, 0, 4, "Last Meter", 8, True, "Center", "All")
            RndrCell(tbl, 0, 5, "New Meter", 8, True, "Center", "All")

            Dim yCol As Int16 = 0
            For yCol = 0 To 5
                tbl.Cells(0, yCol).Style.BackColor = Color.Bisque
            Next

        Else

            Dim RowCnt As Integer = 0
            Dim strSQL As String = "SELECT * FROM Equipment WHERE UseMeter = True ORDER BY Description, Reference"
            Dim rdr As OleDb.OleDbDataReader = AssetsData.MainDataReader(strSQL)

            If rdr.HasRows Then
                Dim cRef As String
                While rdr.Read()

                    RowCnt += 1

                    cRef = ""

                    If Not (IsDBNull(rdr("Reference"))) Then cRef = rdr("Reference")
                    RndrCell(tbl, RowCnt, 0, cRef, 8, False, "Center", "None")

                    cRef = ""
                    If Not (IsDBNull(rdr("Description"))) Then cRef = cRef & rdr("Description")
                    RndrCell(tbl, RowCnt, 1, cRef, 7, False, "Center", "None") : tbl.Cells(RowCnt, 1).SpanCols = 3

                    cRef = ""
                    If Not (IsDBNull(rdr("MeterValue"))) Then cRef = FormatNumber(rdr("MeterValue"), 1)
                    RndrCell(tbl, RowCnt, 4, cRef, 7, False, "Center", "None")

                    ' The New Meter cell holds two space-only lines, so it is two text lines tall
                    ' while still empty.
                    RndrCell(tbl, RowCnt, 5, " " & vbNewLine & " ", 7, False, "Center", "None")

                End While

                ' Grid lines are drawn only when at least one metered asset exists.
                tbl.Style.GridLines.All = LineDef.Default

            End If

            rdr.Close()

        End If

    End Sub
    ''' <summary>
    ''' Builds a portrait collection sheet from a single table. MeterRow runs in header mode and
    ''' then data mode on the same table, and the table is added to the body only after both have
    ''' written to it.
    ''' </summary>
    Public Sub MeterCollection()

        Dim rptTitle As String = "Meters Collection Sheet"
        Dim MyDoc As C1PrintDocument = rptBasicSettings(rptTitle)

        Dim renArea As New RenderArea()
        Dim tbl As New RenderTable

        MeterRow(MyDoc, tbl, True)
        MeterRow(MyDoc, tbl, False)

        renArea.Children.Add(tbl)
        MyDoc.Body.Children.Add(renArea)

        Dim scrPreview As New DALTATOPreview.daltatoPreview()
        Dim Actions As Boolean = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")
        scrPreview = Nothing

    End Sub

    'SHORTER STUFF BELOW
    Private Sub PropertyInfo(ByVal RecID As Integer, ByVal doc As C1PrintDocument)

        'Provides 2 spaces between data collection 
        Dim renAsset As New RenderArea()
        Dim renHeader As RenderParagraph
        Dim Header As New RenderTable()
        renHeader = New RenderParagraph()

        ' Reads one Properties row by UniqueID and, if found, appends Property Information.
        ' Description, contact, address and directions fill rows 2 to 14, between spacers at rows
        ' 1 and 15. A missing row adds nothing.
        Dim strSql As String = "SELECT * FROM Properties WHERE UniqueID = " & RecID.ToString()
        Dim rdr As OleDb.OleDbDataReader = AssetsData.MainDataReader(strSql)

        If rdr.HasRows Then

            rdr.Read()

            SectionHeader(doc, "Property Information")

            rndrInfoRow(Header, 1, " ", " ")
            InfoRow(Header, 2, "Description:", rdr, "Description")

            InfoRow(Header, 3, "Contact Name:", rdr, "ContactName")
            InfoRow(Header, 4, "Contact Title:", rdr, "ContactTitle")
            InfoRow(Header, 5, "Contact Phone:", rdr, "ContactPhone")
            InfoRow(Header, 6, "Extension:", rdr, "ContactExt")
            InfoRow(Header, 7, "Contact Email:", rdr, "ContactEmail")

            InfoRow(Header, 8, "Address:", rdr, "Address1")
            InfoRow(Header, 9, "Address:", rdr, "Address2")
            InfoRow(Header, 10, "City:", rdr, "City")
            InfoRow(Header, 11, "Region:", rdr, "State")
            InfoRow(Header, 12, "Postal Code:", rdr, "PostalCode")
            InfoRow(Header, 13, "Country:", rdr, "Country")

            InfoRow(Header, 14, "Directions:", rdr, "Directions")

            rndrInfoRow(Header, 15, " ", " ")

            renAsset.Children.Add(renHeader)
            renAsset.Children.Add(Header)

            doc.Body.Children.Add(renAsset)

        End If

        rdr.Close()

    End Sub
    ''' <summary>
    ''' Prints a portrait sheet linking an asset to a property: the asset identity block without a
    ''' band, then the property section for PropID. Either block is left out when its row is not
    ''' found.
    ''' </summary>
    Public Sub AssetProperty(ByVal RecID As Integer, ByVal PropID As Integer)

        Dim rptTitle As String = "Asset Property"
        Dim MyDoc As C1PrintDocument = rptBasicSettings(rptTitle)
        ParentIDHeader(MyDoc, RecID, False)
        PropertyInfo(PropID, MyDoc)

        Dim scrPreview As New DALTATOPreview.daltatoPreview
        Dim Actions As Boolean = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")

    End Sub
    ''' <summary>
    ''' Asks for a report title, prefilled with rptTitle, then lists fuel purchases from rptSql with
    ''' totals of units and cost. Cancel or an empty entry makes InputBox return an empty string,
    ''' and the call ends. The SQL must return AssetUID, Date, Meter, UnitsPurchased and Cost.
    ''' </summary>
    Public Sub FuelUsageReport(ByVal rptSql As String, Optional ByVal rptTitle As String = "Fuel Usage Report")

        Dim cTitle As String = InputBox("Enter your report's title in the space provided and the click OK.",
                                        "Fuel Usage Report", rptTitle)
        If Trim(cTitle) = "" Then Exit Sub
        Dim MyDoc As C1PrintDocument = rptBasicSettings(cTitle)

        Dim renFuel As New RenderArea()
        Dim tFuel As New RenderTable()
        Dim renHeader As New RenderParagraph()

        Dim rdr As OleDb.OleDbDataReader = AssetsData.MainDataReader(rptSql)
        Dim tCnt As Integer
        Dim sUnits As Double
        Dim sCost As Double

        If rdr.HasRows Then

            ' Captions sit in row 1 and row 0 is not written. Data begins at row 2, because tCnt
            ' starts at 1 and is incremented before each line.
            RndrCell(tFuel, 1, 0, "Date", 8, True, "Center", "All")
            RndrCell(tFuel, 1, 1, "Equipment", 8, True, "Center", "All") : tFuel.Cells(1, 1).SpanCols = 3
            RndrCell(tFuel, 1, 4, "Reference", 8, True, "Center", "All") : tFuel.Cells(1, 4).SpanCols = 2
            RndrCell(tFuel, 1, 6, "Odometer", 8, True, "Center", "All")
            RndrCell(tFuel, 1, 7, "Fuel Qty", 8, True, "Center", "All")
            RndrCell(tFuel, 1, 8, "Cost", 8, True, "Center", "All")

            tCnt = 1
            sUnits = 0.0
            sCost = 0.0

            While rdr.Read()

                ' Records with a null AssetUID are skipped completely, so they are neither printed
                ' nor added to the totals.
                If Not (IsDBNull(rdr("AssetUID"))) Then

                    tCnt += 1
                    If Not (IsDBNull(rdr("Date"))) Then RndrCell(tFuel, tCnt, 0, FormatDateTime(rdr("Date"), vbShortDate), 8, False, "Left", "All")

                    ' Each printed row triggers two lookups by AssetUID, one through AssetName and
                    ' one through AssetReference.
                    RndrCell(tFuel, tCnt, 1, AssetName(rdr("AssetUID")), 8, False, "Left", "All")
                    tFuel.Cells(tCnt, 1).SpanCols = 3
                    RndrCell(tFuel, tCnt, 4, AssetReference(rdr("AssetUID")), 8, False, "Left", "All")
                    tFuel.Cells(tCnt, 4).SpanCols = 2

                    If Not (IsDBNull(rdr("Meter"))) Then _
                        RndrCell(tFuel, tCnt, 6, FormatNumber(rdr("Meter"), 1), 8, False, "Right", "All")

                    ' Only non-null quantities and costs are added to the totals, and a null
                    ' leaves its cell empty.
                    If Not (IsDBNull(rdr("UnitsPurchased"))) Then
                        RndrCell(tFuel, tCnt, 7, FormatNumber(rdr("UnitsPurchased"), 1), 8, False, "Right", "All")
                        sUnits += rdr("UnitsPurchased")
                    End If

                    If Not (IsDBNull(rdr("Cost"))) Then
                        ' FormatCurrency adds the regional currency symbol and two decimals, so
                        ' 45.5 prints as 45.50 with that symbol.
                        RndrCell(tFuel, tCnt, 8, FormatCurrency(rdr("Cost"), 2), 8, False, "Right", "All")
                        sCost += rdr("Cost")
                    End If

                End If

            End While
            ' The totals row goes three rows below the last data row, leaving two empty rows. For
            ' example, four printed records fill rows 2 to 5, so TOTALS lands on row 8.
            tCnt += 3
            RndrCell(tFuel, tCnt, 4, "TOTALS", 8, True, "Left", "None")
            tFuel.Cells(tCnt, 4).SpanCols = 2
            RndrCell(tFuel, tCnt, 7, FormatNumber(sUnits, 1), 8, False, "Right", "All")
            RndrCell(tFuel, tCnt, 8, FormatCurrency(sCost, 2), 8, False, "Right", "All")

        End If

        ' With no rows the table stays empty, but the document is still shown with just its title.
        rdr.Close()

        renFuel.Children.Add(renHeader)
        renFuel.Children.Add(tFuel)
        MyDoc.Body.Children.Add(renFuel)

        Dim scrPreview As New DALTATOPreview.daltatoPreview()
        Dim Actions As Boolean = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")
        scrPreview = Nothing

    End Sub
    ''' <summary>
    ''' Asks for a title, then prints a landscape trip log from rptSql with a running total of
    ''' miles. The SQL must return TripStart, TripEnd, OdometerStart, OdometerEnd, AssetUID,
    ''' EmployeeUID, Designation, Purpose and TotalMile. Vehicle and driver names come from
    ''' AssetName and EmployeeName.
    ''' </summary>
    Public Sub TripReport(ByVal rptSql As String, Optional ByVal rptTitle As String = "Trip Report")

        Dim cTitle As String = InputBox("Enter your report's title in the space provided and the click OK.",
                                        "Trip Usage Report", rptTitle)
        If Trim(cTitle) = "" Then Exit Sub
        Dim MyDoc As C1PrintDocument = rptBasicSettings(cTitle, True)

        Dim renFuel As New RenderArea()
        Dim tFuel As New RenderTable()
        Dim renHeader As New RenderParagraph()

        Dim rdr As OleDb.OleDbDataReader = AssetsData.MainDataReader(rptSql)
        Dim tCnt As Integer
        Dim sTotalMiles As Double
        Dim cText As String

        If rdr.HasRows Then

            ' The header takes two rows. Row 1 groups columns under Trip Dates, Odometer,
            ' Assignments and General Information, and row 2 names each column below them, with
            ' Total Miles alone in column 12, for 13 columns in all.
            RndrCell(tFuel, 1, 0, "Trip Dates", 8, True, "Center", "None") : tFuel.Cells(1, 0).SpanCols = 2
            RndrCell(tFuel, 1, 2, "Odometer", 8, True, "Center", "None") : tFuel.Cells(1, 2).SpanCols = 2
            RndrCell(tFuel, 1, 4, "Assignments", 8, True, "Center", "None") : tFuel.Cells(1, 4).SpanCols = 4
            RndrCell(tFuel, 1, 8, "General Information", 8, True, "Center", "None") : tFuel.Cells(1, 8).SpanCols = 4

            RndrCell(tFuel, 2, 0, "Start", 8, True, "Center", "None")
            RndrCell(tFuel, 2, 1, "End", 8, True, "Center", "None")
            RndrCell(tFuel, 2, 2, "Start", 8, True, "Center", "None")
            RndrCell(tFuel, 2, 3, "End", 8, True, "Center", "None")
            RndrCell(tFuel, 2, 4, "Vehicle", 8, True, "Center", "None") : tFuel.Cells(2, 4).SpanCols = 2
            RndrCell(tFuel, 2, 6, "Driver", 8, True, "Center", "None") : tFuel.Cells(2, 6).SpanCols = 2
            RndrCell(tFuel, 2, 8, "Designation", 8, True, "Center", "None") : tFuel.Cells(2, 8).SpanCols = 2
            RndrCell(tFuel, 2, 10, "Purpose", 8, True, "Center", "None") : tFuel.Cells(2, 10).SpanCols = 2
            RndrCell(tFuel, 2, 12, "Total Miles", 8, True, "Center", "None")

            ' Data rows start at 3, since tCnt begins at 2 and is incremented before each line.
            tCnt = 2
            sTotalMiles = 0.0
            cText = ""

            While rdr.Read()

                tCnt += 1

                ' Each cell starts as a single space, so a null column still gives a bordered,
                ' empty cell.
                cText = " "
                If Not (IsDBNull(rdr("TripStart"))) Then cText = FormatDateTime(rdr("TripStart"), vbShortDate)
                RndrCell(tFuel, tCnt, 0, cText, 8, False, "Center", "All")

                cText = " "
                If Not (IsDBNull(rdr("TripEnd"))) Then cText = FormatDateTime(rdr("TripEnd"), vbShortDate)
                RndrCell(tFuel, tCnt, 1, cText, 8, False, "Center", "All")

                cText = " "
                If Not (IsDBNull(rdr("OdometerStart"))) Then cText = FormatNumber(rdr("OdometerStart"), 1)
                RndrCell(tFuel, tCnt, 2, cText, 8, False, "Right", "All")

                cText = " "
                If Not (IsDBNull(rdr("OdometerEnd"))) Then cText = FormatNumber(rdr("OdometerEnd"), 1)
                RndrCell(tFuel, tCnt, 3, cText, 8, False, "Right", "All")

                cText = " "
                If Not (IsDBNull(rdr("AssetUID"))) Then cText = AssetName(rdr("AssetUID"))
                RndrCell(tFuel, tCnt, 4, cText, 8, False, "Left", "All")
                tFuel.Cells(tCnt, 4).SpanCols = 2

                cText = " "
                If Not (IsDBNull(rdr("EmployeeUID"))) Then cText = EmployeeName(rdr("EmployeeUID"))
                RndrCell(tFuel, tCnt, 6, cText, 8, False, "Left", "All")
                tFuel.Cells(tCnt, 6).SpanCols = 2

                cText = " "
                If Not (IsDBNull(rdr("Designation"))) Then cText = rdr("Designation")
                RndrCell(tFuel, tCnt, 8, cText, 8, False, "Left", "All")
                tFuel.Cells(tCnt, 8).SpanCols = 2

                cText = " "
                If Not (IsDBNull(rdr("Purpose"))) Then cText = rdr("Purpose")
                RndrCell(tFuel, tCnt, 10, cText, 8, False, "Left", "All")
                tFuel.Cells(tCnt, 10).SpanCols = 2

                cText = " "
                If Not (IsDBNull(rdr("TotalMile"))) Then
                    cText = FormatNumber(rdr("TotalMile"), 1)
                    ' Only non-null TotalMile values are summed; the odometer readings are shown
                    ' but not used to work out miles.
                    sTotalMiles = sTotalMiles + rdr("TotalMile")
                End If
                RndrCell(tFuel, tCnt, 12, cText, 8, False, "Right", "All")

            End While

            ' TOTALS goes two rows below the last trip, leaving one empty row; for example, three
            ' trips fill rows 3 to 5 and the total lands on row 7.
            tCnt = tCnt + 2
            RndrCell(tFuel, tCnt, 10, "TOTALS", 8, False, "Left", "None")
            RndrCell(tFuel, tCnt, 12, FormatNumber(sTotalMiles, 1), 8, False, "Right", "None")

        End If

        rdr.Close()

        renFuel.Children.Add(renHeader)
        renFuel.Children.Add(tFuel)
        MyDoc.Body.Children.Add(renFuel)

        Dim scrPreview As New DALTATOPreview.daltatoPreview()
        Dim Actions As Boolean = scrPreview.ShowDocument(MyDoc, pntAction.pPreview, "")

    End Sub

End Module
