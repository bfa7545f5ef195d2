Module modLabels
    Private PicPath As String = AppPath() & "\Default.jpg"
    ''' <summary>
    ''' Shared between the print routines and the layout routines: PrintLikeLabels and
    ''' PrintDiffLabels load it with a barcode image from the database, and Do10Label and Do30Label
    ''' place it into each label cell. Label10 and Label30 do not set it, so they print whatever
    ''' image the last print left here, or nothing on first use.
    ''' </summary>
    Private LabelImage As Image = Nothing
    ''' <summary>
    ''' Resets the document and page margins, then fills a fixed grid of blank cells in the table.
    ''' The label layout routines place their spans at absolute row and column positions inside this
    ''' grid.
    ''' </summary>
    Private Sub CreateLabelTable(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rt As C1.C1Preview.RenderTable)
        Dim rng As C1.C1Preview.RenderArea = New C1.C1Preview.RenderArea()
        Dim y As Integer
        Dim x As Integer
        Dim em As C1.C1Preview.Unit

        doc.Clear()

        With doc.PageLayout.PageSettings
            .BottomMargin = ".5in"
            .TopMargin = ".5in"
            .LeftMargin = ".125in"
            .RightMargin = ".125in"
        End With

        ' The grid is 65 rows by 21 columns (0 to 64, 0 to 20). This covers the largest spans
        ' used: for 10-per, row 54+3+8-1 = 64 and column 11+5-1 = 15; for 30-per, row 60+5-1 = 64
        ' and column 15+5-1 = 19.
        For y = 0 To 64
            For x = 0 To 20
                rt.Cells(y, x).Text = " "
            Next
        Next

        rt.RowSizingMode = C1.C1Preview.TableSizingModeEnum.Auto
        rt.ColumnSizingMode = C1.C1Preview.TableSizingModeEnum.Auto
    End Sub

    ''' <summary>
    ''' Places one label on a 10-per sheet laid out as two columns by five rows. Each label is a 5x3
    ''' image block with a 5x8 text block directly under it. LabelNo is 1-based, so label 4 gives
    ''' index 3, which puts it at row 14, column 11. A number outside 1 to 10 matches no case and
    ''' leaves both row and column at 0.
    ''' </summary>
    Private Sub Do10Label(ByVal rt As C1.C1Preview.RenderTable, ByVal LabelNo As Short, ByVal LabelText As String)

        Dim CellRow As Integer = 0
        Dim CellCol As Integer

        ' Each pair of consecutive labels shares a row: 1 and 2 use row 1, 3 and 4 use row 14, and
        ' so on down to row 54.
        Select Case LabelNo - 1
            Case 0, 1
                CellRow = 1
            Case 2, 3
                CellRow = 14
            Case 4, 5
                CellRow = 27
            Case 6, 7
                CellRow = 41
            Case 8, 9
                CellRow = 54
        End Select
        ' Odd label numbers go in the left column (1) and even ones in the right column (11).
        Select Case LabelNo - 1
            Case 0, 2, 4, 6, 8
                CellCol = 1
            Case 1, 3, 5, 7, 9
                CellCol = 11
        End Select

        rt.Cells(CellRow, CellCol).SpanCols = 5
        rt.Cells(CellRow, CellCol).SpanRows = 3
        rt.Cells(CellRow, CellCol).Style.TextAlignVert = 1

        ' With aspect ratio off and both stretch flags on, the barcode image fills the whole
        ' merged span whatever its own proportions.
        Dim IAlign As C1.C1Preview.ImageAlign = New C1.C1Preview.ImageAlign()
        IAlign.KeepAspectRatio = False
        IAlign.StretchHorz = True
        IAlign.StretchVert = True
        rt.Cells(CellRow, CellCol).Style.ImageAlign = IAlign
        Try
            rt.Cells(CellRow, CellCol).Image = LabelImage
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Label(30)", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' The text block starts three rows down, just below the image span, so it cannot overlap
        ' the picture.
        rt.Cells(CellRow + 3, CellCol).SpanCols = 5
        rt.Cells(CellRow + 3, CellCol).SpanRows = 8
        rt.Cells(CellRow + 3, CellCol).Text = LabelText

    End Sub

    ''' <summary>
    ''' Places one image-only label on a 30-per sheet laid out as three columns by ten rows, each
    ''' label a 5x5 span. For example, label 14 gives index 13, which is row 27, column 8. Row steps
    ''' alternate 7, 7, 6, so the ten rows fit inside the 65-row grid. A number outside 1 to 30
    ''' lands at row 0, column 15 through Case Else.
    ''' </summary>
    Private Sub Do30Label(ByVal rt As C1.C1Preview.RenderTable, ByVal LabelNo As Short)

        Dim CellRow As Integer = 0
        Dim CellCol As Integer

        Select Case LabelNo - 1
            Case 0, 1, 2
                CellRow = 0
            Case 3, 4, 5
                CellRow = 7
            Case 6, 7, 8
                CellRow = 14
            Case 9, 10, 11
                CellRow = 20
            Case 12, 13, 14
                CellRow = 27
            Case 15, 16, 17
                CellRow = 34
            Case 18, 19, 20
                CellRow = 40
            Case 21, 22, 23
                CellRow = 47
            Case 24, 25, 26
                CellRow = 54
            Case 27, 28, 29
                CellRow = 60
        End Select
        CellCol = 0

        Select Case LabelNo - 1
            Case 0, 3, 6, 9, 12, 15, 18, 21, 24, 27
                CellCol = 1
            Case 1, 4, 7, 10, 13, 16, 19, 22, 25, 28
                CellCol = 8
            Case Else
                CellCol = 15
        End Select

        rt.Cells(CellRow, CellCol).SpanCols = 5
        rt.Cells(CellRow, CellCol).SpanRows = 5
        rt.Cells(CellRow, CellCol).Style.TextAlignVert = 1

        Dim IAlign As C1.C1Preview.ImageAlign = New C1.C1Preview.ImageAlign()
        IAlign.KeepAspectRatio = False
        IAlign.StretchHorz = True
        IAlign.StretchVert = True
        rt.Cells(CellRow, CellCol).Style.ImageAlign = IAlign
        Try
            rt.Cells(CellRow, CellCol).Image = LabelImage
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Label(30)", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a fresh document with a single table holding either the one requested 30-per label or
    ''' all 30 positions. It then hands the document to the preview with the print-dialog action.
    ''' </summary>
    Public Sub Label30(ByVal LabelNo As Short, Optional ByVal PrintAll As Boolean = False)
        Dim doc As C1.C1Preview.C1PrintDocument = New C1.C1Preview.C1PrintDocument()
        Dim prev As DALTATOPreview.daltatoPreview
        Dim rng As C1.C1Preview.RenderArea
        Dim rt As C1.C1Preview.RenderTable = New C1.C1Preview.RenderTable()
        Dim x As Short

        rng = New C1.C1Preview.RenderArea()
        doc.Clear()

        CreateLabelTable(doc, rt)
        If PrintAll = False Then
            Do30Label(rt, LabelNo)
        Else
            For x = 1 To 30
                Do30Label(rt, x)
            Next
        End If
        rng.Children.Add(rt)
        doc.Body.Children.Add(rng)

        prev = New DALTATOPreview.daltatoPreview()
        prev.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")

    End Sub

    ''' <summary>
    ''' Works like Label30 but for 10-per sheets. When PrintAll is set, the same LabelText is
    ''' written under every one of the ten images.
    ''' </summary>
    Public Sub Label10(ByVal LabelNo As Short, Optional ByVal PrintAll As Boolean = False, Optional ByVal LabelText As String = "")
        Dim doc As C1.C1Preview.C1PrintDocument = New C1.C1Preview.C1PrintDocument()
        Dim prev As DALTATOPreview.daltatoPreview
        Dim rng As C1.C1Preview.RenderArea
        Dim rt As C1.C1Preview.RenderTable = New C1.C1Preview.RenderTable()
        Dim x As Short

        rng = New C1.C1Preview.RenderArea()
        doc.Clear()

        CreateLabelTable(doc, rt)
        If PrintAll = False Then
            Do10Label(rt, LabelNo, LabelText)
        Else
            For x = 1 To 10
                Do10Label(rt, x, LabelText)
            Next
        End If
        rng.Children.Add(rt)
        doc.Body.Children.Add(rng)

        prev = New DALTATOPreview.daltatoPreview()
        prev.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")

    End Sub

    ''' <summary>
    ''' Any text other than "Print All" goes through Val, which reads only a leading number. "7"
    ''' gives label 7, while text that does not start with a number gives 0 and falls into the
    ''' out-of-range placement. LabelType 0 selects the 10-per sheet and any other value the 30-per
    ''' sheet, which has no text, so LabelText is not passed on.
    ''' </summary>
    Public Sub PrintLabel(ByVal LabelType As Short, ByVal LabelNo As String, Optional ByVal LabelText As String = "")

        Dim No As Short
        Dim PrintAll As Boolean = False

        If LabelNo = "Print All" Then
            PrintAll = True
            No = 1
        Else
            No = Val(LabelNo)
        End If

        If LabelType = 0 Then
            Label10(No, PrintAll, LabelText)
        Else
            Label30(No, PrintAll)
        End If

    End Sub

    ''' <summary>
    ''' Shows the label options dialog and continues only when it returns 1. It reads back the sheet
    ''' size, starting position, print-all flag and clear-selection flag. It then prints either a
    ''' sheet of the current item or a sheet of all selected items.
    ''' </summary>
    Public Sub PrintLabels(Optional ByVal defImage As System.Drawing.Image = Nothing)

        Dim ClearList As Boolean
        Dim PrintAll As Boolean
        Dim FirstLabel As Short
        Dim LabelCount As Short
        Dim LabelsPerSheet As Short
        Dim LabelsLikeItem As Boolean
        Dim resp As smcBarcodes.clsBarcodes = New smcBarcodes.clsBarcodes

        If (resp.ShowLabels(defImage) = 1) Then
            PrintAll = False
            ClearList = CBool(resp.labelClearSelected)
            LabelsLikeItem = resp.labelAllSame
            FirstLabel = resp.labelFirst
            LabelCount = 1
            LabelsPerSheet = 10
            If resp.LabelType = "30per" Then
                LabelsPerSheet = 30
            End If
            If resp.labelAll = True Then
                PrintAll = True
            End If


            If LabelsLikeItem Then
                PrintLikeLabels(LabelsPerSheet, FirstLabel, PrintAll)
            Else
                PrintDiffLabels(LabelsPerSheet, FirstLabel, PrintAll, ClearList)
            End If

        End If
    End Sub

    ''' <summary>
    ''' LabelCount here is the sheet size (10 or 30), not a number of copies. The item is looked up
    ''' by PartID, and with PrintAll the sheet is filled from FirstLabel to its end. For example,
    ''' FirstLabel 4 on a 10-per sheet prints positions 4 through 10, which is seven copies.
    ''' </summary>
    Private Sub PrintLikeLabels(ByVal LabelCount As Short, ByVal FirstLabel As Short, ByVal PrintAll As Boolean)

        Dim SQL As String = "SELECT * FROM Inventory WHERE PartCnt = " & PartID.ToString
        Dim rdr As OleDb.OleDbDataReader = PartsData.MainDataReader(SQL)
        Dim LabelString As String
        Dim x As Short

        If rdr.HasRows = False Then
            LabelString = "Inventory record not returned" & vbCrLf & vbCrLf & SQL
            MessageBox.Show(LabelString, "Print Label", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            rdr.Close()
            Exit Sub
        End If

        ' Moves onto the first matching row, whose PartCnt is then used to fetch the barcode image
        ' through a second query.
        rdr.Read()
        SQL = "SELECT Barcode, PartCnt FROM Inventory WHERE PartCnt = " & rdr.Item("PartCnt").ToString
        LabelImage = GetDBImage(SQL, "Inventory", "Barcode", PartsData.MainConnect)

        ' The text has to be built before the reader is closed, because strLabelText reads its
        ' columns from the current row.
        LabelString = strLabelText(rdr)

        rdr.Close()

        Dim doc As C1.C1Preview.C1PrintDocument = New C1.C1Preview.C1PrintDocument()
        Dim prev As DALTATOPreview.daltatoPreview
        Dim rng As C1.C1Preview.RenderArea
        Dim rt As C1.C1Preview.RenderTable = New C1.C1Preview.RenderTable()

        rng = New C1.C1Preview.RenderArea()
        doc.Clear()

        CreateLabelTable(doc, rt)
        If PrintAll = False Then
            If LabelCount = 10 Then
                Do10Label(rt, FirstLabel, LabelString)
            Else
                Do30Label(rt, FirstLabel)
            End If
        Else
            If LabelCount = 10 Then
                For x = FirstLabel To 10
                    Do10Label(rt, x, LabelString)
                Next
            Else
                For x = FirstLabel To 30
                    Do30Label(rt, x)
                Next
            End If
        End If
        rng.Children.Add(rt)
        doc.Body.Children.Add(rng)

        prev = New DALTATOPreview.daltatoPreview()
        prev.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")

    End Sub

    ''' <summary>
    ''' Fills consecutive sheet positions, starting at FirstLabel, with the selected inventory
    ''' records in description order. It stops when the sheet is full or the records run out. x
    ''' starts one below FirstLabel and is raised before use, so FirstLabel 3 on a 10-per sheet
    ''' holds at most eight records and ignores any beyond that.
    ''' </summary>
    Private Sub PrintDiffLabels(ByVal LabelCount As Short, ByVal FirstLabel As Short, ByVal PrintAll As Boolean, ByVal ClearList As Boolean)

        Dim SQL = "SELECT * FROM Inventory WHERE Selected = True ORDER BY Description"
        Dim rdr As OleDb.OleDbDataReader = PartsData.MainDataReader(SQL)
        Dim ImgSQL As String = ""
        Dim LabelString As String
        Dim x As Short = FirstLabel - 1

        If rdr.HasRows = False Then
            MessageBox.Show("There are no records selected to print. Action could not be completed.", "Print Labels", MessageBoxButtons.OK, MessageBoxIcon.Information)
            rdr.Close()             'Close recordset
            Exit Sub                '... then get outta here!
        End If

        Dim doc As C1.C1Preview.C1PrintDocument = New C1.C1Preview.C1PrintDocument()
        Dim prev As DALTATOPreview.daltatoPreview
        Dim rng As C1.C1Preview.RenderArea
        Dim rt As C1.C1Preview.RenderTable = New C1.C1Preview.RenderTable()

        rng = New C1.C1Preview.RenderArea()
        doc.Clear()

        CreateLabelTable(doc, rt)
        If rdr.HasRows Then
            ' Or evaluates both sides, so Read is called on every test, including the last one,
            ' which ends the loop because the sheet is full.
            Do Until rdr.Read() = False Or x >= LabelCount
                x = x + 1
                ImgSQL = "SELECT Barcode, PartCnt FROM Inventory WHERE PartCnt = " & rdr.Item("PartCnt").ToString
                ' Setting the image to Nothing for a record with no barcode stops the previous
                ' record's image from being reused on this label.
                If Not IsDBNull(rdr.Item("Barcode")) Then
                    LabelImage = GetDBImage(ImgSQL, "Inventory", "Barcode", PartsData.MainConnect)
                Else
                    LabelImage = Nothing
                End If

                LabelString = strLabelText(rdr)

                If LabelCount = 10 Then
                    Do10Label(rt, x, LabelString)
                Else
                    Do30Label(rt, x)
                End If
                ' Only records that were actually placed on the sheet have their Selected flag
                ' cleared. Each one is updated through its own adapter while this reader is still
                ' open.
                If ClearList Then
                    ClearSelected(rdr.Item("PartCnt"))
                End If
            Loop
        End If
        rdr.Close()
        rng.Children.Add(rt)
        doc.Body.Children.Add(rng)

        prev = New DALTATOPreview.daltatoPreview()
        prev.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")

    End Sub

    ''' <summary>
    ''' Builds the four-line label text from the reader's current row, so the caller must already
    ''' have called Read. A null column leaves its heading in place with an empty value. The "Asset
    ''' No" line is filled from the Manufacturer column. An empty result set gives an empty string.
    ''' </summary>
    Private Function strLabelText(ByVal rdr As OleDb.OleDbDataReader) As String

        Dim retString As String = ""

        If rdr.HasRows Then
            retString = "Item: "
            If Not IsDBNull(rdr.Item("Description")) Then
                retString += rdr.Item("Description")
            End If
            retString += vbCrLf & "Reference: "
            If Not IsDBNull(rdr.Item("Reference")) Then
                retString += rdr.Item("Reference")
            End If
            retString += vbCrLf & "Part No: "
            If Not IsDBNull(rdr.Item("PartNo")) Then
                retString += rdr.Item("PartNo")
            End If
            retString += vbCrLf & "Asset No: "
            If Not IsDBNull(rdr.Item("Manufacturer")) Then
                retString += rdr.Item("Manufacturer")
            End If

            strLabelText = retString
        Else
            strLabelText = ""
        End If

    End Function

    ''' <summary>
    ''' Loads the single Inventory row for UID, sets its Selected flag to False and writes the
    ''' change back. If no row matches, Rows(0) throws, and that error, like any database failure,
    ''' is caught and shown as a warning instead of being passed on.
    ''' </summary>
    Private Sub ClearSelected(ByVal UID As Integer)

        Dim SQL As String = "SELECT * FROM Inventory WHERE PartCnt = " & UID.ToString
        Dim d As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(SQL, PartsData.MainConnect)
        Dim ds As MCMainDataSet = New MCMainDataSet()
        Dim dr As DataRow
        Dim pr As String
        Dim b As OleDb.OleDbCommandBuilder

        Try
            d.Fill(ds, "Inventory")
            pr = UID.ToString
            dr = ds.Tables("Inventory").Rows(0)
            dr.BeginEdit()
            dr.Item("Selected") = False
            dr.EndEdit()
            ' The command builder creates the UPDATE statement from the adapter's SELECT. This
            ' requires the selected columns to include a primary key or unique column.
            b = New OleDb.OleDbCommandBuilder(d)
            d.UpdateCommand = b.GetUpdateCommand()
            d.Update(ds, "Inventory")
            ds.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Unselect Items", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

End Module
