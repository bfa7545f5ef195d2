' Builds and prints sheets of asset labels, either 10 or 30 positions per page. PrintLabels shows
' the barcode dialog, then hands off to PrintLikeLabels, which repeats the current asset of
' frmMainAssets.bsAssets, or to PrintDiffLabels, which prints one label per Equipment record
' flagged Selected. Each path creates a new C1PrintDocument, has CreateLabelTable reset the
' margins and blank out a 65 by 21 grid, and places each label at fixed cells through Do10Label or
' Do30Label. It then passes the document to daltatoPreview with the print-dialog action. The
' barcode reaches the placement routines only through the module-level LabelImage, so it has to be
' loaded before each placement call.
Imports smcBarcodes
Imports DALTATOPreview
Imports zalsaRex
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing
Imports C1.C1Preview
Imports System.Windows.Forms

Module modAssetLabels
    ''' <summary>
    ''' Shared barcode image read by Do10Label and Do30Label. It is filled by GetDBImage in the
    ''' print paths. Label10 and Label30 never set it, so they print whatever it holds at the time,
    ''' which is Nothing after PrintLabels finishes.
    ''' </summary>
    Dim LabelImage As Image = Nothing

    ''' <summary>
    ''' Clears the document, sets half-inch top and bottom and eighth-inch side margins, and writes
    ''' a space into rows 0 to 64 and columns 0 to 20. The table therefore has a fixed 65 by 21
    ''' grid, and stretch sizing spreads that grid over the page. Every row and column number in the
    ''' placement routines depends on this grid size.
    ''' </summary>
    Private Sub CreateLabelTable(ByVal doc As C1PrintDocument, ByVal rt As RenderTable)
        Dim rptArea As New RenderArea
        Dim intRow As Integer, intCol As Integer

        doc.Clear()

        With doc.PageLayout.PageSettings
            .BottomMargin = ".5in"
            .TopMargin = ".5in"
            .LeftMargin = ".125in"
            .RightMargin = ".125in"
        End With

        'Add Stuff to Cells
        For intRow = 0 To 64
            For intCol = 0 To 20
                rt.Cells(intRow, intCol).Text = " "
            Next
        Next

        rt.RowSizingMode = TableSizingModeEnum.Stretch
        rt.ColumnSizingMode = TableSizingModeEnum.Stretch
    End Sub

    ''' <summary>
    ''' Maps label positions 1 to 10 to two columns of five rows. For example, LabelNo 4 gives index
    ''' 3, which yields row 14 and column 11, the right-hand column. A 6 by 6 image cell sits at
    ''' that spot, and a text cell nine columns wide sits six rows below it. A LabelNo outside 1 to
    ''' 10 matches no case, so the label lands at cell (0,0).
    ''' </summary>
    Private Sub Do10Label(ByVal rt As RenderTable, ByVal LabelNo As Short, ByVal LabelText As String)
        Dim c1Image As ImageAlign
        Dim intCol As Integer
        Dim intRow As Integer = 0

        Select Case LabelNo - 1
            Case 0, 1
                intRow = 1
            Case 2, 3
                intRow = 14
            Case 4, 5
                intRow = 27
            Case 6, 7
                intRow = 41
            Case 8, 9
                intRow = 54
        End Select

        Select Case LabelNo - 1
            Case 0, 2, 4, 6, 8
                intCol = 1
            Case 1, 3, 5, 7, 9
                intCol = 11
        End Select

        rt.Cells(intRow, intCol).SpanCols = 6
        rt.Cells(intRow, intCol).SpanRows = 6
        rt.Cells(intRow, intCol).Style.TextAlignVert = AlignVertEnum.Center

        c1Image = New ImageAlign
        c1Image.KeepAspectRatio = True

        ' A failed image assignment only shows a message and does not stop the routine, so the
        ' text cell is still filled.
        Try
            rt.Cells(intRow, intCol).Image = LabelImage
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Label(10)", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        rt.Cells(intRow + 6, intCol).SpanCols = 9
        rt.Cells(intRow + 6, intCol).SpanRows = 6
        rt.Cells(intRow + 6, intCol).Text = LabelText

    End Sub

    ''' <summary>
    ''' Maps label positions 1 to 30 to three columns (1, 8 and 15) of ten rows. The row starts step
    ''' by 7 or 6 so the labels fit in the 65-row grid. For example, LabelNo 17 gives index 16,
    ''' which yields row 34 and column 8. This layout places only a 5 by 5 image cell with no text.
    ''' An out-of-range LabelNo leaves the row at 0 and falls to column 15.
    ''' </summary>
    Private Sub Do30Label(ByVal rt As RenderTable, ByVal LabelNo As Short)
        Dim c1Image As ImageAlign
        Dim intCol As Integer
        Dim intRow As Integer = 0

        Select Case LabelNo - 1
            Case 0 To 2
                intRow = 0
            Case 3 To 5
                intRow = 7
            Case 6 To 8
                intRow = 14
            Case 9 To 11
                intRow = 20
            Case 12 To 14
                intRow = 27
            Case 15 To 17
                intRow = 34
            Case 18 To 20
                intRow = 40
            Case 21 To 23
                intRow = 47
            Case 24 To 26
                intRow = 54
            Case 27 To 29
                intRow = 60
        End Select

        intCol = 0
        Select Case LabelNo - 1
            Case 0, 3, 6, 9, 12, 15, 18, 21, 24, 27
                intCol = 1
            Case 1, 4, 7, 10, 13, 16, 19, 22, 25, 28
                intCol = 8
            Case Else
                intCol = 15
        End Select

        rt.Cells(intRow, intCol).SpanCols = 5
        rt.Cells(intRow, intCol).SpanRows = 5
        rt.Cells(intRow, intCol).Style.TextAlignVert = AlignVertEnum.Center

        c1Image = New ImageAlign
        c1Image.KeepAspectRatio = False 'no
        c1Image.StretchHorz = True
        c1Image.StretchVert = True

        Try
            rt.Cells(intRow, intCol).Image = LabelImage
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Label(30)", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Prints a single 30-per-sheet position, or all 30 positions when PrintAll is set. Every
    ''' position uses the current LabelImage.
    ''' </summary>
    Public Sub Label30(ByVal LabelNo As Short, Optional ByVal PrintAll As Boolean = False)
        Dim daltatoPrtPrev As DALTATOPreview.daltatoPreview
        Dim doc As New C1PrintDocument
        Dim rptArea As New RenderArea
        Dim rt As New RenderTable
        Dim i As Short

        doc.Clear()

        CreateLabelTable(doc, rt)

        If PrintAll = False Then
            Do30Label(rt, LabelNo)
        Else
            For i = 1 To 30
                Do30Label(rt, i)
            Next
        End If

        rptArea.Children.Add(rt)
        doc.Body.Children.Add(rptArea)

        daltatoPrtPrev = New DALTATOPreview.daltatoPreview
        daltatoPrtPrev.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
        daltatoPrtPrev = Nothing
    End Sub

    ''' <summary>
    ''' Like Label30 but uses the 10-per-sheet layout. When PrintAll is set, the same LabelText goes
    ''' on all ten positions.
    ''' </summary>
    Public Sub Label10(ByVal LabelNo As Short, Optional ByVal PrintAll As Boolean = False, Optional ByVal LabelText As String = "")
        Dim daltatoPrtPrev As DALTATOPreview.daltatoPreview
        Dim doc As New C1PrintDocument
        Dim rptArea As New RenderArea
        Dim rt As New RenderTable
        Dim i As Short

        doc.Clear()
        CreateLabelTable(doc, rt)

        If PrintAll = False Then
            Do10Label(rt, LabelNo, LabelText)
        Else
            For i = 1 To 10
                Do10Label(rt, i, LabelText)
            Next
        End If

        rptArea.Children.Add(rt)
        doc.Body.Children.Add(rptArea)

        daltatoPrtPrev = New DALTATOPreview.daltatoPreview
        daltatoPrtPrev.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
        daltatoPrtPrev = Nothing
    End Sub

    ''' <summary>
    ''' Reads the user's choices from the dialog. The layout is 30 per sheet only when LabelType is
    ''' exactly "30per" and 10 otherwise. labelFirst gives the starting position, and labelAllSame
    ''' chooses between repeating one asset and printing the selected list.
    ''' </summary>
    Public Sub PrintLabels(Optional ByVal defImage As Image = Nothing)
        Dim bcdLabel As New smcBarcodes.clsBarcodes
        Dim bClearAll, bAllSame As Boolean
        Dim iLblNo, iLblCount, i As Short
        Dim bPrintAll As Boolean

        If bcdLabel.ShowLabels(defImage) = DialogResult.OK Then
            bPrintAll = False
            bClearAll = bcdLabel.labelClearSelected
            bAllSame = bcdLabel.labelAllSame
            iLblNo = bcdLabel.labelFirst
            i = 1
            iLblCount = 10

            If bcdLabel.LabelType = "30per" Then
                iLblCount = 30
            End If

            ' labelAll asks for every position from labelFirst to the end of the sheet. This flag
            ' is used only when all labels are the same.
            If bcdLabel.labelAll = True Then
                bPrintAll = True
            Else
            End If

            If bAllSame Then
                PrintLikeLabels(iLblCount, iLblNo, bPrintAll)
            Else
                PrintDiffLabels(iLblCount, iLblNo, bPrintAll, bClearAll)
            End If
            ' Resets the shared image so that a later Label10 or Label30 call does not reuse this
            ' barcode.
            LabelImage = Nothing
        End If
    End Sub

    Public Sub PrintLabels_Old()
    End Sub

    Private Sub PrintLikeLabels(ByVal LabelCount As Short, ByVal FirstLabel As Short, ByVal PrintAll As Boolean)
        Dim strSQL As String
        Dim strLabelText As String = ""
        Dim daltatoPrtPrev As DALTATOPreview.daltatoPreview
        Dim doc As C1PrintDocument
        Dim rptArea As RenderArea
        Dim rt As RenderTable
        ' Takes the asset from the main form's binding source, so one record must be current when
        ' this runs.
        Dim bAssets As DataRowView = frmMainAssets.bsAssets.Current
        Dim i As Short


        'build label text
        'Label 1
        If Not IsDBNull(bAssets!Description) Then
            strLabelText = strLabelText + bAssets!Description
        End If
        ' Each caption line is appended even when its field is null, which leaves an empty value
        ' after the caption. For example, a null model number gives "Model No: " followed directly
        ' by "Asset No: 5" on the next line.
        strLabelText = strLabelText & vbNewLine & "Reference: "
        If Not IsDBNull(bAssets!Reference) Then
            strLabelText = strLabelText + bAssets!Reference
        End If
        strLabelText = strLabelText & vbNewLine & "Model No: "
        If Not IsDBNull(bAssets!ModelNo) Then
            strLabelText = strLabelText + bAssets!ModelNo
        End If
        strLabelText = strLabelText & vbNewLine & "Asset No: "
        If Not IsDBNull(bAssets!AssetNo) Then
            strLabelText = strLabelText + bAssets!AssetNo
        End If

        strSQL = "SELECT Barcode, EquipID FROM Equipment WHERE EquipID = " & bAssets!EquipID.ToString
        ' Loads the barcode once. Every position on the sheet then reuses this same image.
        LabelImage = GetDBImage(strSQL, "Equipment", "Barcode", AssetsData.MainConnect)

        doc = New C1PrintDocument
        rt = New RenderTable
        rptArea = New RenderArea

        doc.Clear()

        CreateLabelTable(doc, rt)

        If PrintAll = False Then
            If LabelCount = 10 Then
                Do10Label(rt, FirstLabel, strLabelText)
            Else
                Do30Label(rt, FirstLabel)
            End If
        Else
            ' The loops start at FirstLabel, so earlier positions on the sheet stay blank. With
            ' FirstLabel 7 on a 10-per sheet, only positions 7 to 10 are filled.
            If LabelCount = 10 Then
                For i = FirstLabel To 10
                    Do10Label(rt, i, strLabelText)
                Next
            Else
                For i = FirstLabel To 30
                    Do30Label(rt, i)
                Next
            End If
        End If

        rptArea.Children.Add(rt)
        doc.Body.Children.Add(rptArea)

        daltatoPrtPrev = New DALTATOPreview.daltatoPreview
        daltatoPrtPrev.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
        daltatoPrtPrev = Nothing
    End Sub

    ''' <summary>
    ''' Fills consecutive positions from FirstLabel, one selected record each, in Description order.
    ''' It stops as soon as the sheet is full or the records run out.
    ''' </summary>
    Private Sub PrintDiffLabels(ByVal LabelCount As Short, ByVal FirstLabel As Short, ByVal PrintAll As Boolean, ByVal ClearList As Boolean)
        Dim strSQL As String = "SELECT * FROM Equipment WHERE Selected = True ORDER BY Description"
        Dim rdr As OleDbDataReader = AssetsData.MainDataReader(strSQL)
        Dim strBarcodeSQL As String = ""
        ' Starts one below FirstLabel because the counter is incremented before use. With
        ' FirstLabel 8 and LabelCount 10, three records go to positions 8, 9 and 10, and any
        ' remaining selected records are not printed.
        Dim iCurLbl As Short = FirstLabel - 1
        Dim strLabel As String
        Dim daltatoPrtPrev As DALTATOPreview.daltatoPreview
        Dim doc As C1PrintDocument
        Dim rptArea As RenderArea
        Dim rt As RenderTable

        ' When no records are selected, the reader is closed and nothing is printed.
        If rdr.HasRows = False Then
            MessageBox.Show("There are no records selected to print. Action could not be completed.", "Print Labels", MessageBoxButtons.OK, MessageBoxIcon.Information)
            rdr.Close()
            Exit Sub
        End If

        doc = New C1PrintDocument
        rt = New RenderTable
        rptArea = New RenderArea

        doc.Clear()

        CreateLabelTable(doc, rt)

        If rdr.HasRows = True Then
            Do While iCurLbl < LabelCount AndAlso rdr.Read() = True
                iCurLbl = iCurLbl + 1
                strBarcodeSQL = "SELECT Barcode, EquipID FROM Equipment WHERE EquipID = " & rdr!EquipID.ToString
                ' The barcode must be reloaded for every record before placement, because
                ' Do10Label and Do30Label read the shared LabelImage.
                LabelImage = GetDBImage(strBarcodeSQL, "Equipment", "Barcode", AssetsData.MainConnect)

                strLabel = strLabelText(rdr)

                If LabelCount = 10 Then
                    Do10Label(rt, iCurLbl, strLabel)
                Else
                    Do30Label(rt, iCurLbl)
                End If

                ' Only records that were actually placed get their Selected flag cleared. Records
                ' that did not fit on the sheet stay selected. Each update runs while the reader
                ' is still open.
                If ClearList Then ClearSelected(rdr!EquipID)

            Loop
        End If

        rdr.Close()

        rptArea.Children.Add(rt)
        doc.Body.Children.Add(rptArea)

        daltatoPrtPrev = New DALTATOPreview.daltatoPreview
        daltatoPrtPrev.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
        daltatoPrtPrev = Nothing
    End Sub

    ''' <summary>
    ''' Builds the same four-line text as PrintLikeLabels, but from the reader's current row. It
    ''' returns an empty string when the reader has no rows.
    ''' </summary>
    Private Function strLabelText(ByVal rdr As OleDbDataReader) As String
        Dim strResult As String = ""
        Dim strText As String
        If rdr.HasRows = True Then
            strText = ""
            If Not IsDBNull(rdr!Description) Then
                strText = strText + rdr!Description
            End If
            strText = strText & vbNewLine & "Reference: "
            If Not IsDBNull(rdr!Reference) Then
                strText = strText + rdr!Reference
            End If
            strText = strText & vbNewLine & "Model No: "
            If Not IsDBNull(rdr!ModelNo) Then
                strText = strText + rdr!ModelNo
            End If
            strText = strText & vbNewLine & "Asset No: "
            If Not IsDBNull(rdr!AssetNo) Then
                strText = strText + rdr!AssetNo
            End If

            strResult = strText
        End If

        Return strResult
    End Function

    ''' <summary>
    ''' Loads the single Equipment row for AssetID, sets Selected to False and writes the change
    ''' back through the adapter.
    ''' </summary>
    Private Sub ClearSelected(ByVal AssetID As Integer)
        Dim strSQL As String = "SELECT * FROM Equipment WHERE EquipID = " & AssetID.ToString
        Dim daMainEquip As OleDbDataAdapter = New OleDbDataAdapter(strSQL, AssetsData.MainConnect)
        Dim dsMainEquip As New MCWorkDataSet
        Dim drAssets As DataRow
        Dim cbXactions As OleDbCommandBuilder

        Try
            daMainEquip.Fill(dsMainEquip, "Equipment")
            'get daMainEquip record to edit
            Dim strExec As String = AssetID.ToString
            ' Rows(0) throws when no row matches. That case and any failed update are reported by
            ' the message box below rather than being raised to the caller.
            drAssets = dsMainEquip.Tables("Equipment").Rows(0)
            drAssets.BeginEdit()
            drAssets.Item("Selected") = False
            drAssets.EndEdit()

            ' The command builder derives the UPDATE from the adapter's SELECT. This works only if
            ' the returned columns include a primary or unique key.
            cbXactions = New OleDbCommandBuilder(daMainEquip)

            daMainEquip.UpdateCommand = cbXactions.GetUpdateCommand()
            'update
            daMainEquip.Update(dsMainEquip, "Equipment")
            dsMainEquip.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Unselect Asset", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

End Module
