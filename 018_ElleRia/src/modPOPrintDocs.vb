' Each public entry point reloads the module's settings from POSetup, opens the one Purchase row
' for the given UniqueID, and appends sections to a single C1PrintDocument body in a fixed order.
' Purchase orders and requisitions get header, vendor block, info lines and item grid with totals.
' Then come approval text for purchase orders, then terms, notes and Special groups, each of these
' last three starting on a new page. Quotations get their own header with the vendor block and a
' blank grid. The open Purchase reader goes to each builder that reads record columns and is
' closed only after the document is reflowed, while item and Special rows come from their own
' readers. All builders share the module-level settings fields, so InitializeSettings must run
' first; the finished document then goes to preview, direct print, print dialog or a file as the
' caller's flags choose.
Imports C1.C1Preview
Imports System
Imports System.Xml
Imports System.Data.OleDb
Imports zalsaRex.smcLookupData
Imports System.Data.SqlClient
Imports DALTATOPreview
Imports DALTATOPreview.daltatoPreview
Imports selveZa.mdlRegistry
Imports selveZa.Declarations


''' <summary>
''' This module builds purchase orders, requisitions and quotation requests as C1PrintDocument
''' objects from the Purchase, POItems, Special and POSetup tables. It then hands each document to
''' daltatoPreview to preview, print or save.
''' </summary>
Module modPOPrintDocs

    ''' <summary>
    ''' These fields hold the purchase order layout defaults, and InitializeSettings overwrites them
    ''' from the first POSetup row. Because they are module-level, a value loaded by one call stays
    ''' until the next load replaces it. PO_DocStyle 0 picks POHeader_Default and any other value
    ''' POHeader_Style2; PO_Orientation 0 is portrait and any other value landscape.
    ''' </summary>
    Private PO_DocStyle As Short = 1
    Private PO_Background As System.Drawing.Color = Drawing.Color.LightBlue
    Private PO_Orientation As Short = 0
    ''' <summary>
    ''' PO_Line1, PO_Line2 and PO_Line3 switch on the buyer/terms line, the requester/project line
    ''' and the user-field line of a purchase order; if any of them is on, PrintPurchaseOrder adds
    ''' one blank line after them.
    ''' </summary>
    Private PO_Line1 As Boolean = True
    Private PO_Line2 As Boolean = False
    Private PO_Line3 As Boolean = False
    Private PO_BorderVendor As Boolean = False
    Private PO_BorderInfo As Boolean = True
    Private PO_BorderItems As Boolean = False
    Private PO_UseColor As Boolean = True
    ''' <summary>
    ''' PO_Control is printed in the page footer only when PO_UseISO is True, and the same value is
    ''' used for requisition footers.
    ''' </summary>
    Private PO_Control As String = ""
    Private PO_UseSignature As Boolean = True
    ''' <summary>
    ''' Starts as a single space so the approval row still has height when POSetup's ApprovalText is
    ''' null.
    ''' </summary>
    Private PO_ApprovalLine As String = " "
    Private PO_UseISO As Boolean = True
    Private PO_PrintAcct As Boolean = False
    Private PO_PrintUnits As Boolean = True
    ''' <summary>
    ''' Fallback comment text for purchase orders, used by POItems only when the record's own
    ''' Comments column is null.
    ''' </summary>
    Private PO_Comments As String = ""

    ''' <summary>
    ''' Requisition settings: Req_BackColor shades requisition heading rows and Req_UseBorders boxes
    ''' the vendor and item grids of requisitions, independently of the PO border flags.
    ''' </summary>
    Private Req_BackColor As System.Drawing.Color = Drawing.Color.LightCoral
    Private Req_Orientation As Short = 0
    Private Req_UserLine As Boolean = False
    Private Req_UseBorders As Boolean = True
    Private Req_UseColor As Boolean = True
    Private Req_Comments As String = ""

    ''' <summary>
    ''' When Quote_UseColor is True, heading rows of the request for quotation are shaded with
    ''' Quote_Color.
    ''' </summary>
    Private Quote_UseColor As Boolean = True
    Private Quote_Color As System.Drawing.Color = Drawing.Color.LightGray

    ''' <summary>
    ''' When True, reprinting a purchase order or requisition whose printed flag is already set asks
    ''' the user before continuing; it stays False if the column is null.
    ''' </summary>
    Private WarnPrintDuplicates As Boolean = False

    Private Sub InitializeSettings()

        ' On Error Resume Next makes a failed read or conversion skip to the next statement, so
        ' that one setting keeps its previous value and the remaining settings still load.
        On Error Resume Next

        Dim rdSettings As OleDbDataReader
        Dim sSQL As String = "SELECT * FROM POSetup"

        ' Only the first POSetup row is read; if the table is empty every field keeps the value it
        ' already held.
        rdSettings = PODataReader(sSQL)
        If rdSettings.HasRows Then
            rdSettings.Read()
            PO_DocStyle = CShort(rdSettings.Item("PODocStyle"))
            ' The colour columns hold packed 32-bit ARGB integers; for example -16777216 (hex
            ' FF000000) gives opaque black, and a value whose high byte is zero gives a fully
            ' transparent colour.
            PO_Background = Drawing.Color.FromArgb(CInt(rdSettings.Item("POBackColor")))
            PO_Orientation = CShort(rdSettings.Item("POOrientation"))
            PO_Line1 = CBool(rdSettings.Item("POPrintLine1"))
            PO_Line2 = CBool(rdSettings.Item("POPrintLine2"))
            PO_Line3 = CBool(rdSettings.Item("POPrintLine3"))
            PO_BorderVendor = CBool(rdSettings.Item("POBorderVendor"))
            PO_BorderInfo = CBool(rdSettings.Item("POBorderInfoLines"))
            PO_BorderItems = CBool(rdSettings.Item("POBorderItems"))
            PO_UseColor = CBool(rdSettings.Item("POUseColor"))
            PO_UseSignature = CBool(rdSettings.Item("UseApproval"))
            ' Null text columns are skipped, so the field keeps its previous text, such as the
            ' single-space approval default.
            If Not IsDBNull(rdSettings.Item("ApprovalText")) Then
                PO_ApprovalLine = CStr(rdSettings.Item("ApprovalText"))
            End If
            PO_UseISO = CBool(rdSettings.Item("UseISO"))
            If Not IsDBNull(rdSettings.Item("ISOPOs")) Then
                PO_Control = CStr(rdSettings.Item("ISOPOs"))
            End If
            PO_PrintAcct = CBool(rdSettings.Item("PrintAcctInfo"))
            PO_PrintUnits = CBool(rdSettings.Item("PrintUnits"))
            If Not IsDBNull(rdSettings.Item("POComments")) Then
                PO_Comments = CStr(rdSettings.Item("POComments"))
            End If

            Req_BackColor = Drawing.Color.FromArgb(CInt(rdSettings.Item("ReqBackColor")))
            Req_Orientation = CShort(rdSettings.Item("ReqOrientation"))
            Req_UserLine = CBool(rdSettings.Item("ReqPrintUser"))
            Req_UseBorders = CBool(rdSettings.Item("ReqUseBorders"))
            Req_UseColor = CBool(rdSettings.Item("ReqUseColor"))
            If Not IsDBNull(rdSettings.Item("ReqComments")) Then
                Req_Comments = CStr(rdSettings.Item("ReqComments"))
            End If

            Quote_UseColor = CBool(rdSettings.Item("QuoteUseColor"))
            Quote_Color = Drawing.Color.FromArgb(CInt(rdSettings.Item("QuoteColor")))

            ' WarnPrintDuplicates is null-checked, so a null column leaves the warning off.
            If Not IsDBNull(rdSettings.Item("WarnPrintDuplicates")) Then
                WarnPrintDuplicates = CBool(rdSettings.Item("WarnPrintDuplicates"))
            End If
        End If

        rdSettings.Close()

    End Sub

    ''' <summary>
    ''' Builds an empty document whose page footer is a one-row table. The barcode of the PO number
    ''' is in columns 0-1, the control number in columns 3-4 when PO_UseISO is True, the "PO #" text
    ''' in columns 5-9 and the page counter in columns 10-13. POrientation 0 gives portrait and any
    ''' other value landscape; margins are fixed at 0.5 inch top and bottom and 0.75 inch left and
    ''' right.
    ''' </summary>
    Private Function PrintPOSetup(ByVal PONum As String, ByVal POrientation As Short, ByVal CntrlNo As String) As C1PrintDocument

        Dim Result2 As New C1PrintDocument
        Dim s As String
        Dim tbl As New RenderTable

        Result2.Clear()

        ' [PageNo] and [PageCount] are C1 tags that are replaced per page at render time, so the
        ' footer reads for example "Page 2 of 3".
        s = "Page [PageNo] of [PageCount]"

        ' Column 2 is never filled, leaving a gap between the barcode span and the control number;
        ' with PO_UseISO off, columns 2-4 are all empty.
        tbl.Cells(0, 0).Image = POBarCode(PONum)
        tbl.Cells(0, 0).SpanCols = 2
        If PO_UseISO = True Then
            RndrCell(tbl, 0, 3, CntrlNo, 10, False, "Left")
            tbl.Cells(0, 3).SpanCols = 2
        End If
        RndrCell(tbl, 0, 5, "PO #: " + PONum, 10, False, "Center")
        tbl.Cells(0, 5).SpanCols = 5
        RndrCell(tbl, 0, 10, s, 10, False, "Right")
        tbl.Cells(0, 10).SpanCols = 4

        If POrientation = 0 Then
            Result2.PageLayout.PageSettings.Landscape = False
        Else
            Result2.PageLayout.PageSettings.Landscape = True
        End If
        Result2.PageLayout.PageSettings.TopMargin = New Unit("0.5in")
        Result2.PageLayout.PageSettings.BottomMargin = New Unit("0.5in")
        Result2.PageLayout.PageSettings.LeftMargin = New Unit("0.75in")
        Result2.PageLayout.PageSettings.RightMargin = New Unit("0.75in")

        ' The footer table is assigned once it is filled; the top border and 0.5 cm spacing set it
        ' apart from the body on every page.
        Result2.PageLayout.PageFooter = tbl
        Result2.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        Result2.PageLayout.PageFooter.Style.Spacing.Top = New Unit("0.5cm")
        Result2.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default


        Return Result2

    End Function

    ''' <summary>
    ''' Builds and outputs a purchase order, choosing the output in this order. ExportOnly saves to
    ''' strFileName; otherwise showPreview previews, then qwkPrint prints with no dialog, then a
    ''' non-blank strFileName saves to that file, and otherwise the print dialog opens. A negative
    ''' POuid, a missing record or a failing query returns with nothing shown.
    ''' </summary>
    Public Sub PrintPurchaseOrder(ByVal POuid As Integer, Optional ByVal showPreview As Boolean = True, Optional ByVal qwkPrint As Boolean = False, Optional ByVal ExportOnly As Boolean = False, Optional ByVal strFileName As String = "")

        If POuid < 0 Then
            Return
        End If

        InitializeSettings()

        Dim rdPO As OleDbDataReader
        Dim PurchaseOrder As C1PrintDocument
        Dim psPreview As DALTATOPreview.daltatoPreview
        Dim sSQL As String
        Dim nCols As Short

        sSQL = "SELECT * FROM Purchase WHERE UniqueID = " + POuid.ToString

        Try
            rdPO = PODataReader(sSQL)
            If rdPO.HasRows = False Then
                rdPO.Close()
                Exit Sub
            End If
        Catch er As Exception
            ' A failure from PODataReader ends the call with no message.
            Exit Sub
        End Try

        rdPO.Read()

        ' Only a Yes answer continues; No and Cancel both end the call. Exports skip the question
        ' entirely.
        If WarnPrintDuplicates And rdPO.Item("POPrinted") = True And Not ExportOnly Then

            If MessageBox.Show("The purchase order has already been printed. Do " & _
                "you want to continue?", "Print PO", MessageBoxButtons.YesNoCancel, _
                MessageBoxIcon.Exclamation) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If

        If Not ExportOnly Then
            ' The printed flag is set before the document is built and is never set for exports;
            ' True marks the purchase order, while PrintRequisition passes False.
            RecordPrinted(CStr(rdPO.Item("UniqueID")), True)
        End If

        ' The footer uses PO_Orientation and PO_Control as just loaded by InitializeSettings.
        PurchaseOrder = PrintPOSetup(CStr(rdPO.Item("PONum")), PO_Orientation, PO_Control)

        Try
            If PO_DocStyle = 0 Then
                POHeader_Default(PurchaseOrder, rdPO)
            Else
                POHeader_Style2(PurchaseOrder, rdPO)
            End If

            ' The loop runs exactly once, so the vendor block, info lines and item grid are laid
            ' out in a single pass.
            For nCols = 1 To 1

                POVender(PurchaseOrder, rdPO)

                BlankLine(PurchaseOrder)

                If PO_Line1 = True Then
                    POInfoLine1(PurchaseOrder, rdPO)
                End If
                If PO_Line2 = True Then
                    POInfoLine2(PurchaseOrder, rdPO)
                End If
                If PO_Line3 = True Then
                    POUserLine(PurchaseOrder, rdPO)
                End If
                ' One blank line separates the info lines from the item grid only when at least
                ' one info line was printed; with all three off, only the blank after the vendor
                ' block remains.
                If PO_Line1 = True Or PO_Line2 = True Or PO_Line3 = True Then
                    BlankLine(PurchaseOrder)
                End If

                POItems(PurchaseOrder, rdPO)
            Next

            If PO_UseSignature = True Then
                BlankLine(PurchaseOrder)
                POApprovalLine(PurchaseOrder)
            End If

            ' PrintConditions and POPntNotes are null-checked first because comparing DBNull with
            ' True raises an exception; terms, notes and Special groups each begin with their own
            ' page break.
            If Not IsDBNull(rdPO.Item("PrintConditions")) Then
                If rdPO.Item("PrintConditions") = True Then
                    PrintTerms(PurchaseOrder)
                End If
            End If

            If Not IsDBNull(rdPO.Item("POPntNotes")) Then
                If rdPO.Item("POPntNotes") = True And Not IsDBNull(rdPO.Item("Notes")) Then
                    PrintRTF(PurchaseOrder, CStr(rdPO.Item("Notes")))
                End If
            End If

            PrintSpecial(PurchaseOrder, CInt(rdPO.Item("UniqueID")))

            ' Reflow lays out the body after every section is added; if any builder raises, its
            ' message is shown and the partial document still goes to output below.
            PurchaseOrder.Reflow()
        Catch Me_Err As Exception
            MessageBox.Show(Me_Err.Message, "Print Purchase Document", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' The Purchase reader stays open until here because the section builders read its columns.
        rdPO.Close()
        psPreview = New DALTATOPreview.daltatoPreview

        If ExportOnly = False Then
            If showPreview = True Then
                psPreview.ShowDocument(PurchaseOrder, pntAction.pPreview, "")
            Else
                If qwkPrint = True Then
                    psPreview.ShowDocument(PurchaseOrder, pntAction.pNoDialog, "")
                Else
                    If Trim(strFileName) <> "" Then
                        psPreview.ShowDocument(PurchaseOrder, pntAction.pSaveTo, _
                            strFileName)
                    Else
                        psPreview.ShowDocument(PurchaseOrder, pntAction.pPrintDialog, "")
                    End If
                End If
            End If
        Else
            ' Exports always save to strFileName, whatever showPreview and qwkPrint say.
            psPreview.ShowDocument(PurchaseOrder, pntAction.pSaveTo, strFileName)
        End If

    End Sub

    ''' <summary>
    ''' Requisition counterpart of PrintPurchaseOrder with the same output rules. It checks the
    ''' ReqPrinted flag and uses Req_Orientation and the requisition colours. It always uses the
    ''' default header titled "PURCHASE REQUISITION" and adds no approval line.
    ''' </summary>
    Public Sub PrintRequisition(ByVal POuid As Integer, Optional ByVal showPreview As Boolean = True, Optional ByVal qwkPrint As Boolean = False, Optional ByVal ExportOnly As Boolean = False, Optional ByVal strFileName As String = "")

        If POuid < 0 Then
            Return
        End If

        InitializeSettings()

        Dim rdPO As OleDbDataReader
        Dim Requisition As C1PrintDocument
        Dim c As Short
        Dim psPreview As DALTATOPreview.daltatoPreview
        Dim sSQL As String
        Dim NumCols As Short = 1

        sSQL = "SELECT * FROM Purchase WHERE UniqueID = " + POuid.ToString

        Try
            rdPO = PODataReader(sSQL)
            If rdPO.HasRows = False Then
                rdPO.Close()
                Exit Sub
            End If
        Catch er As Exception
            Exit Sub
        End Try

        rdPO.Read()

        If WarnPrintDuplicates And rdPO.Item("ReqPrinted") = True And Not ExportOnly Then
            If MessageBox.Show("The purchase requisition has already " & _
                "been printed. Do you want to continue?", "Print PO", _
                MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If

        If Not ExportOnly Then
            ' False tells RecordPrinted this is the requisition print, the counterpart of the True
            ' passed for purchase orders.
            RecordPrinted(CStr(rdPO.Item("UniqueID")), False)
        End If

        ' The footer still takes PO_Control, so the control number also appears on requisitions
        ' when PO_UseISO is True.
        Requisition = PrintPOSetup(CStr(rdPO.Item("PONum")), Req_Orientation, PO_Control)

        Try
            POHeader_Default(Requisition, rdPO, "PURCHASE REQUISITION")

            For c = 1 To NumCols
                POVender(Requisition, rdPO, True)

                BlankLine(Requisition)

                ' The requisition line is always printed; the user-field line is added only when
                ' Req_UserLine is True, and the blank line after them is unconditional.
                ReqLine(Requisition, rdPO)
                If Req_UserLine = True Then
                    POUserLine(Requisition, rdPO, True)
                End If

                BlankLine(Requisition)

                POItems(Requisition, rdPO, True)

            Next

            If Not IsDBNull(rdPO.Item("PrintConditions")) Then
                If rdPO.Item("PrintConditions") = True Then
                    PrintTerms(Requisition)
                End If
            End If

            If Not IsDBNull(rdPO.Item("POPntNotes")) Then
                If rdPO.Item("POPntNotes") = True And Not IsDBNull(rdPO.Item("Notes")) Then
                    PrintRTF(Requisition, CStr(rdPO.Item("Notes")))
                End If
            End If

            PrintSpecial(Requisition, CInt(rdPO.Item("UniqueID")))

            Requisition.Reflow()
        Catch Me_Err As Exception
            MessageBox.Show(Me_Err.Message, "Print Purchase Document", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        rdPO.Close()

        psPreview = New DALTATOPreview.daltatoPreview

        If ExportOnly = False Then
            If showPreview = True Then
                psPreview.ShowDocument(Requisition, pntAction.pPreview, "")
            Else
                If qwkPrint = True Then
                    psPreview.ShowDocument(Requisition, pntAction.pNoDialog, "")
                Else
                    If Trim(strFileName) <> "" Then
                        psPreview.ShowDocument(Requisition, pntAction.pSaveTo, _
                            strFileName)
                    Else
                        psPreview.ShowDocument(Requisition, pntAction.pPrintDialog, "")
                    End If
                End If
            End If
        Else
            psPreview.ShowDocument(Requisition, pntAction.pSaveTo, strFileName)
        End If

    End Sub

    ''' <summary>
    ''' Formats one table cell. cAlign accepts "Left", "Right", "Center" or "Justify", and any other
    ''' text leaves the alignment unset. cBorder accepts "Top", "Bottom", "All", "Left" or "Right"
    ''' and draws a 1-point black line; any other value, such as "None" or "NONE", adds no border.
    ''' Spans and back colours are set by the callers after this returns.
    ''' </summary>
    Private Sub RndrCell(ByVal ctble As RenderTable, _
        ByVal cRow As Integer, _
        ByVal cCol As Integer, _
        Optional ByVal cText As String = "", _
        Optional ByVal cSize As Integer = 10, _
        Optional ByVal cBold As Boolean = False, _
        Optional ByVal cAlign As String = "Left", _
        Optional ByVal cBorder As String = "None")

        Dim rCell As TableCell
        rCell = ctble.Cells(cRow, cCol)

        rCell.Text = cText
        rCell.Style.FontSize = cSize
        rCell.Style.FontBold = cBold

        Select Case cAlign
            Case "Left"
                rCell.Style.TextAlignHorz = AlignHorzEnum.Left
            Case "Right"
                rCell.Style.TextAlignHorz = AlignHorzEnum.Right
            Case "Center"
                rCell.Style.TextAlignHorz = AlignHorzEnum.Center
            Case "Justify"
                rCell.Style.TextAlignHorz = AlignHorzEnum.Justify
        End Select

        Select Case cBorder
            Case "Top"
                rCell.Style.Borders.Top = New LineDef(New Unit(1, UnitTypeEnum.Point), _
                    Drawing.Color.Black)
            Case "Bottom"
                rCell.Style.Borders.Bottom = New LineDef(New Unit(1, UnitTypeEnum.Point), _
                    Drawing.Color.Black)
            Case "All"
                rCell.Style.Borders.All = New LineDef(New Unit(1, UnitTypeEnum.Point), _
                    Drawing.Color.Black)
            Case "Left"
                rCell.Style.Borders.Left = New LineDef(New Unit(1, UnitTypeEnum.Point), _
                    Drawing.Color.Black)
            Case "Right"
                rCell.Style.Borders.Right = New LineDef(New Unit(1, UnitTypeEnum.Point), _
                    Drawing.Color.Black)
        End Select

    End Sub

    ''' <summary>
    ''' Draws the default header as one table. The company logo fills rows 0-4 of columns 0-1. From
    ''' column 3 across 7 columns, the company name (12 pt) sits in row 0 and the address text (8
    ''' pt) in rows 1-4. The red title starts at column 11 and spans 6 columns and 2 rows. "PURCHASE
    ''' ORDER" gets a 16 pt title plus "P.O. Number" and "Date Ordered" rows, while any other
    ''' DocName gets a 12 pt title and a "Number" row only.
    ''' </summary>
    Private Sub POHeader_Default(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader, Optional ByVal DocName As String = "PURCHASE ORDER")

        Dim rArea As New RenderArea
        Dim imgAlign As ImageAlign
        Dim ctble As RenderTable

        Dim strPONum As String = ""
        Dim strPODate As String = ""
        Dim strPODue As String = ""
        Dim strConfirm As String = ""
        Dim strOrderedBy As String = ""

        If Not IsDBNull(rdr.Item("PONum")) Then
            strPONum = CStr(rdr.Item("PONum"))
        End If
        If Not IsDBNull(rdr.Item("DateOrdered")) Then
            strPODate = FormatDateTime(CDate(rdr.Item("DateOrdered")), DateFormat.ShortDate)
        End If
        If Not IsDBNull(rdr.Item("DatePromised")) Then
            strPODue = FormatDateTime(CDate(rdr.Item("DatePromised")), DateFormat.ShortDate)
        End If
        If Not IsDBNull(rdr.Item("Confirmation")) Then
            strConfirm = CStr(rdr.Item("Confirmation"))
        End If
        If Not IsDBNull(rdr.Item("PODate")) Then
            strOrderedBy = FormatDateTime(CDate(rdr("PODate")), DateFormat.ShortDate)
        End If

        imgAlign.KeepAspectRatio = False
        imgAlign.StretchHorz = True
        imgAlign.StretchVert = True

        ctble = New RenderTable

        Try
            ' A failure to get or place the logo shows a message, and the header is built without
            ' it.
            ctble.Cells(0, 0).Image = CompanyLogo()
            ctble.Cells(0, 0).SpanCols = 2
            ctble.Cells(0, 0).SpanRows = 5

        Catch er As Exception
            MessageBox.Show(er.Message, "Purchasing Header Image", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ctble.Cells(0, 3).Text = CompanyInformation(True, False, False)
        ctble.Cells(0, 3).Style.FontSize = 12
        ctble.Cells(0, 3).SpanCols = 7
        ctble.Cells(0, 3).Style.TextAlignVert = AlignVertEnum.Center
        ' The second TextAlignVert assignment replaces the first, so the company name sits at the
        ' bottom of its cell; in the same way the address below ends up top-aligned.
        ctble.Cells(0, 3).Style.TextAlignVert = AlignVertEnum.Bottom

        ctble.Cells(1, 3).Text = CompanyInformation(False, True, False)
        ctble.Cells(1, 3).Style.FontSize = 8
        ctble.Cells(1, 3).SpanCols = 7
        ctble.Cells(1, 3).SpanRows = 4
        ctble.Cells(1, 3).Style.TextAlignVert = AlignVertEnum.Center
        ctble.Cells(1, 3).Style.TextAlignVert = AlignVertEnum.Top
        ctble.Cells(0, 3).Style.TextColor = System.Drawing.Color.Black
        ctble.Cells(0, 11).Style.TextAlignHorz = AlignHorzEnum.Left
        ctble.Cells(0, 11).Text = DocName
        If DocName = "PURCHASE ORDER" Then
            ctble.Cells(0, 11).Style.FontSize = 16
        Else
            ctble.Cells(0, 11).Style.FontSize = 12
        End If
        ctble.Cells(0, 11).Style.TextColor = System.Drawing.Color.Red
        ctble.Cells(0, 11).Style.TextAlignVert = AlignVertEnum.Top
        ctble.Cells(0, 11).Style.TextAlignHorz = AlignHorzEnum.Right
        ctble.Cells(0, 11).SpanCols = 6
        ctble.Cells(0, 11).SpanRows = 2


        ' For a requisition, row 3 column 12 still gets the span and alignment set below but no
        ' text, leaving an empty slot under the number.
        If DocName = "PURCHASE ORDER" Then
            ctble.Cells(2, 12).Text = "P.O. Number:  " & strPONum
            ctble.Cells(2, 12).SpanCols = 5
            ctble.Cells(2, 12).Style.TextAlignVert = AlignVertEnum.Top
            ctble.Cells(2, 12).Style.TextAlignHorz = AlignHorzEnum.Left
            ctble.Cells(3, 12).Text = "Date Ordered: " & strPODate
        Else
            ctble.Cells(2, 12).Text = "Number:  " & strPONum
            ctble.Cells(2, 12).SpanCols = 5
            ctble.Cells(2, 12).Style.TextAlignVert = AlignVertEnum.Top
            ctble.Cells(2, 12).Style.TextAlignHorz = AlignHorzEnum.Left

        End If
        ctble.Cells(3, 12).SpanCols = 5
        ctble.Cells(3, 12).Style.TextAlignVert = AlignVertEnum.Top
        ctble.Cells(3, 12).Style.TextAlignHorz = AlignHorzEnum.Left
        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)
    End Sub

    ''' <summary>
    ''' Boxed header used when PO_DocStyle is not 0. The logo, company name and address match
    ''' POHeader_Default. The right side is a grid in columns 11-16: label rows 1 and 3 and value
    ''' rows 2 and 4, each cell spanning 3 columns with all borders. A null PONum, DateOrdered,
    ''' Confirmation or DatePromised leaves that value cell empty.
    ''' </summary>
    Private Sub POHeader_Style2(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)

        Dim rArea As New RenderArea
        Dim imgAlign As ImageAlign
        Dim ctble As RenderTable

        Dim strPONum As String = ""
        Dim strPODate As String = ""
        Dim strPODue As String = ""
        Dim strConfirm As String = ""

        If Not IsDBNull(rdr.Item("PONum")) Then
            strPONum = CStr(rdr.Item("PONum"))
        End If
        If Not IsDBNull(rdr.Item("DateOrdered")) Then
            strPODate = FormatDateTime(CDate(rdr.Item("DateOrdered")), DateFormat.ShortDate)
        End If
        If Not IsDBNull(rdr.Item("DatePromised")) Then
            strPODue = FormatDateTime(CDate(rdr.Item("DatePromised")), DateFormat.ShortDate)
        End If
        If Not IsDBNull(rdr.Item("Confirmation")) Then
            strConfirm = CStr(rdr.Item("Confirmation"))
        End If

        imgAlign.KeepAspectRatio = True
        imgAlign.StretchHorz = False
        imgAlign.StretchVert = False

        ctble = New RenderTable

        Try
            ctble.Cells(0, 0).Image = CompanyLogo()
            ctble.Cells(0, 0).SpanCols = 2
            ctble.Cells(0, 0).SpanRows = 5

        Catch er As Exception
            ' The logo error is shown only when the command line is exactly "WelriTia". Otherwise
            ' the header prints without a logo and no message appears.
            If Command() = "WelriTia" Then
                MessageBox.Show(er.Message, "Purchasing Header Image", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try

        ctble.Cells(0, 3).Text = CompanyInformation(True, False, False)
        ctble.Cells(0, 3).Style.FontSize = 12
        ctble.Cells(0, 3).SpanCols = 7
        ctble.Cells(0, 3).Style.TextAlignVert = AlignVertEnum.Center
        ctble.Cells(0, 3).Style.TextAlignVert = AlignVertEnum.Bottom

        ctble.Cells(1, 3).Text = CompanyInformation(False, True, False)
        ctble.Cells(1, 3).Style.FontSize = 8
        ctble.Cells(1, 3).SpanCols = 7
        ctble.Cells(1, 3).SpanRows = 4
        ctble.Cells(1, 3).Style.TextAlignVert = AlignVertEnum.Center
        ctble.Cells(1, 3).Style.TextAlignVert = AlignVertEnum.Top
        ctble.Cells(0, 3).Style.TextColor = System.Drawing.Color.Black

        ctble.Cells(0, 11).Style.TextAlignHorz = AlignHorzEnum.Left
        ctble.Cells(0, 11).Text = "PURCHASE ORDER"
        ctble.Cells(0, 11).Style.FontSize = 16
        ctble.Cells(0, 11).Style.TextColor = System.Drawing.Color.Red
        ctble.Cells(0, 11).Style.TextAlignVert = AlignVertEnum.Top
        ctble.Cells(0, 11).Style.TextAlignHorz = AlignHorzEnum.Right
        ctble.Cells(0, 11).SpanCols = 6

        RndrCell(ctble, 1, 11, "PO Number", 8, True, "Center", "All")
        ctble.Cells(1, 11).SpanCols = 3
        RndrCell(ctble, 1, 14, "Order Date", 8, True, "Center", "All")
        ctble.Cells(1, 14).SpanCols = 3
        ' Shading walks every index from 11 to 16 rather than only the two span anchors, so the
        ' spanned-over cells get the colour too.
        If PO_UseColor = True Then
            For c As Short = 11 To 16
                ctble.Cells(1, c).Style.BackColor = PO_Background
            Next
        End If

        RndrCell(ctble, 2, 11, strPONum, 8, False, "Center", "All")
        ctble.Cells(2, 11).SpanCols = 3
        RndrCell(ctble, 2, 14, strPODate, 8, False, "Center", "All")
        ctble.Cells(2, 14).SpanCols = 3

        RndrCell(ctble, 3, 11, "Confirmation No", 8, True, "Center", "All")
        ctble.Cells(3, 11).SpanCols = 3
        RndrCell(ctble, 3, 14, "Date Promised", 8, True, "Center", "All")
        ctble.Cells(3, 14).SpanCols = 3
        If PO_UseColor = True Then
            For c As Short = 11 To 16
                ctble.Cells(3, c).Style.BackColor = PO_Background
            Next
        End If

        RndrCell(ctble, 4, 11, strConfirm, 8, False, "Center", "All")
        ctble.Cells(4, 11).SpanCols = 3
        RndrCell(ctble, 4, 14, strPODue, 8, False, "Center", "All")
        ctble.Cells(4, 14).SpanCols = 3

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Draws the VENDOR and SHIP TO boxes side by side, 4 columns each. The vendor text comes from
    ''' VendorInfomation and the ShipTo text is printed as stored, with each value cell spanning 6
    ''' rows. With IsReq False, borders follow PO_BorderVendor; with IsReq True, they follow
    ''' Req_UseBorders.
    ''' </summary>
    Private Sub POVender(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader, Optional ByVal IsReq As Boolean = False)

        Dim rArea As New RenderArea
        Dim ctble As RenderTable
        Dim strVendor As String = ""
        Dim strShipTo As String = ""
        Dim borderStyle As String = "None"
        Dim brdrColor As Drawing.Color = PO_Background

        If Not IsDBNull(rdr("VendorID")) Then
            strVendor = VendorInfomation(CInt(rdr("VendorID")), False, False)
        End If

        strShipTo = ""
        If Not IsDBNull(rdr("ShipTo")) Then
            strShipTo = CStr(rdr.Item("ShipTo"))
        End If

        ctble = New RenderTable

        ' Row 0 holds a space and a line break, giving a gap above the boxes.
        RndrCell(ctble, 0, 0, "  " & ControlChars.NewLine, 10, True, "Left", "None")

        If PO_BorderVendor = True And IsReq = False Then
            borderStyle = "All"
        ElseIf IsReq = True And Req_UseBorders = True Then
            borderStyle = "All"
        End If
        If IsReq = True Then
            brdrColor = Req_BackColor
        End If

        RndrCell(ctble, 1, 0, "VENDOR", 10, True, "Left", borderStyle)
        ctble.Cells(1, 0).SpanCols = 4
        RndrCell(ctble, 1, 4, "SHIP TO", 10, True, "Left", borderStyle)
        ctble.Cells(1, 4).SpanCols = 4

        RndrCell(ctble, 2, 0, strVendor, 10, False, "Center", borderStyle)
        ctble.Cells(2, 0).SpanCols = 4
        ctble.Cells(2, 0).SpanRows = 6
        RndrCell(ctble, 2, 4, strShipTo, 10, False, "Center", borderStyle)
        ctble.Cells(2, 4).SpanCols = 4
        ctble.Cells(2, 4).SpanRows = 6

        ' Shading differs by document. A purchase order needs both PO_BorderVendor and
        ' PO_UseColor, while a requisition needs only Req_UseBorders and does not consult
        ' Req_UseColor. For example, a PO with PO_UseColor True but PO_BorderVendor False prints
        ' unshaded, unboxed headings.
        If (PO_BorderVendor = True And PO_UseColor = True And IsReq = False) _
            Or (Req_UseBorders = True And IsReq = True) Then
            For c As Short = 0 To 7
                ctble.Cells(1, c).Style.BackColor = brdrColor
            Next
        End If

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Appends a one-cell table holding two spaces at 10 pt, giving one line of vertical space
    ''' between sections.
    ''' </summary>
    Private Sub BlankLine(ByVal doc As C1PrintDocument)

        Dim rArea As New RenderArea
        Dim ctble As RenderTable

        ctble = New RenderTable

        RndrCell(ctble, 0, 0, "  ", 10, True, "Left", "None")

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Prints the four user fields as a grid of four 2-column cells. Captions from GetUserFields go
    ''' in row 1, always boxed and bold, and the record's User1-User4 values go in row 2. Null
    ''' values print as a single space so the row keeps its height. Value borders are on for every
    ''' requisition and, for purchase orders, when PO_BorderInfo is True.
    ''' </summary>
    Private Sub POUserLine(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader, Optional ByVal IsReq As Boolean = False)

        Dim rArea As New RenderArea
        Dim ctble As RenderTable
        Dim borderStyle As String = "None"
        Dim brdrColor As Drawing.Color = PO_Background

        Dim User1 As String = ""
        Dim User2 As String = ""
        Dim User3 As String = ""
        Dim User4 As String = ""

        Dim t1_Cft As String = " "
        Dim t2_Cft As String = " "
        Dim t3_Cft As String = " "
        Dim t4_Cft As String = " "

        ' GetUserFields receives the four caption variables, which are printed as they stand
        ' afterwards.
        GetUserFields(User1, User2, User3, User4)

        If Not IsDBNull(rdr.Item("User1")) Then
            t1_Cft = CStr(rdr.Item("User1"))
        End If
        If Not IsDBNull(rdr.Item("User2")) Then
            t2_Cft = CStr(rdr.Item("User2"))
        End If
        If Not IsDBNull(rdr.Item("User3")) Then
            t3_Cft = CStr(rdr.Item("User3"))
        End If
        If Not IsDBNull(rdr.Item("User4")) Then
            t4_Cft = CStr(rdr.Item("User4"))
        End If

        ctble = New RenderTable

        If IsReq = True Or PO_BorderInfo = True Then
            borderStyle = "All"
        End If
        If IsReq = True Then
            brdrColor = Req_BackColor
        End If

        RndrCell(ctble, 1, 0, User1, 10, True, "Center", "All")
        ctble.Cells(1, 0).SpanCols = 2
        RndrCell(ctble, 1, 2, User2, 10, True, "Center", "All")
        ctble.Cells(1, 2).SpanCols = 2
        RndrCell(ctble, 1, 4, User3, 10, True, "Center", "All")
        ctble.Cells(1, 4).SpanCols = 2
        RndrCell(ctble, 1, 6, User4, 10, True, "Center", "All")
        ctble.Cells(1, 6).SpanCols = 2
        RndrCell(ctble, 2, 0, t1_Cft, 10, False, "Center", borderStyle)
        ctble.Cells(2, 0).SpanCols = 2
        RndrCell(ctble, 2, 2, t2_Cft, 10, False, "Center", borderStyle)
        ctble.Cells(2, 2).SpanCols = 2
        RndrCell(ctble, 2, 4, t3_Cft, 10, False, "Center", borderStyle)
        ctble.Cells(2, 4).SpanCols = 2
        RndrCell(ctble, 2, 6, t4_Cft, 10, False, "Center", borderStyle)
        ctble.Cells(2, 6).SpanCols = 2

        ' Heading shading follows PO_UseColor for purchase orders and Req_UseColor for
        ' requisitions, painted in brdrColor.
        If (PO_UseColor = True And IsReq = False) Or (Req_UseColor = True And IsReq = True) Then
            For c As Short = 0 To 7
                ctble.Cells(1, c).Style.BackColor = brdrColor
            Next
        End If

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Second info line of a purchase order: headings Requester, Project, Classification and Cost
    ''' Center in row 1 and values in row 2, each 2 columns wide. The locals strFOB, strTerms and
    ''' strShipVia here hold the Project, Classification and CostCenter values. Value borders follow
    ''' PO_BorderInfo, and headings are always boxed.
    ''' </summary>
    Private Sub POInfoLine2(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)

        Dim rArea As New RenderArea
        Dim ctble As RenderTable
        Dim strbuyer As String = " "
        Dim strFOB As String = " "
        Dim strTerms As String = " "
        Dim strShipVia As String = " "
        Dim borderStyle As String

        If Not IsDBNull(rdr.Item("RequesterID")) Then
            ' RequesterID is turned into a name through EmployeeName; a null ID leaves a single
            ' space.
            strbuyer = EmployeeName(CInt(rdr.Item("RequesterID")))
        End If
        If Not IsDBNull(rdr.Item("Project")) Then
            strFOB = CStr(rdr.Item("Project"))
        End If
        If Not IsDBNull(rdr.Item("Classification")) Then
            strTerms = CStr(rdr.Item("Classification"))
        End If
        If Not IsDBNull(rdr.Item("CostCenter")) Then
            strShipVia = CStr(rdr.Item("CostCenter"))
        End If

        ctble = New RenderTable

        borderStyle = "None"

        If PO_BorderInfo = True Then
            borderStyle = "All"
        End If

        RndrCell(ctble, 1, 0, "Requester", 10, True, "Center", "All")
        ctble.Cells(1, 0).SpanCols = 2
        RndrCell(ctble, 1, 2, "Project", 10, True, "Center", "All")
        ctble.Cells(1, 2).SpanCols = 2
        RndrCell(ctble, 1, 4, "Classification", 10, True, "Center", "All")
        ctble.Cells(1, 4).SpanCols = 2
        RndrCell(ctble, 1, 6, "Cost Center", 10, True, "Center", "All")
        ctble.Cells(1, 6).SpanCols = 2
        RndrCell(ctble, 2, 0, strbuyer, 10, False, "Center", borderStyle)
        ctble.Cells(2, 0).SpanCols = 2
        RndrCell(ctble, 2, 2, strFOB, 10, False, "Center", borderStyle)
        ctble.Cells(2, 2).SpanCols = 2
        RndrCell(ctble, 2, 4, strTerms, 10, False, "Center", borderStyle)
        ctble.Cells(2, 4).SpanCols = 2
        RndrCell(ctble, 2, 6, strShipVia, 10, False, "Center", borderStyle)
        If PO_UseColor = True Then
            For c As Short = 0 To 7
                ctble.Cells(1, c).Style.BackColor = PO_Background
            Next
        End If

        ' The last value cell's span is set after the shading loop; the loop only touches row 1,
        ' so the order does not change the result.
        ctble.Cells(2, 6).SpanCols = 2

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' First info line of a purchase order: Buyer (an ID resolved by EmployeeName), F.O.B., Terms,
    ''' and Ship By taken from the Carrier column. Layout, borders and shading match POInfoLine2.
    ''' </summary>
    Private Sub POInfoLine1(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)

        Dim rArea As New RenderArea
        Dim ctble As RenderTable
        Dim strbuyer As String = " "
        Dim strFOB As String = " "
        Dim strTerms As String = " "
        Dim strShipVia As String = " "
        Dim borderStyle As String

        If Not IsDBNull(rdr.Item("Buyer")) Then
            strbuyer = EmployeeName(CInt(rdr.Item("Buyer")))
        End If
        If Not IsDBNull(rdr.Item("FOB")) Then
            strFOB = CStr(rdr.Item("FOB"))
        End If
        If Not IsDBNull(rdr.Item("Terms")) Then
            strTerms = CStr(rdr.Item("Terms"))
        End If
        If Not IsDBNull(rdr.Item("Carrier")) Then
            strShipVia = CStr(rdr.Item("Carrier"))
        End If

        ctble = New RenderTable

        borderStyle = "None"

        If PO_BorderInfo = True Then
            borderStyle = "All"
        End If

        RndrCell(ctble, 1, 0, "Buyer", 10, True, "Center", "All")
        ctble.Cells(1, 0).SpanCols = 2
        RndrCell(ctble, 1, 2, "F.O.B.", 10, True, "Center", "All")
        ctble.Cells(1, 2).SpanCols = 2
        RndrCell(ctble, 1, 4, "Terms", 10, True, "Center", "All")
        ctble.Cells(1, 4).SpanCols = 2
        RndrCell(ctble, 1, 6, "Ship By", 10, True, "Center", "All")
        ctble.Cells(1, 6).SpanCols = 2

        RndrCell(ctble, 2, 0, strbuyer, 10, False, "Center", borderStyle)
        ctble.Cells(2, 0).SpanCols = 2
        RndrCell(ctble, 2, 2, strFOB, 10, False, "Center", borderStyle)
        ctble.Cells(2, 2).SpanCols = 2
        RndrCell(ctble, 2, 4, strTerms, 10, False, "Center", borderStyle)
        ctble.Cells(2, 4).SpanCols = 2
        RndrCell(ctble, 2, 6, strShipVia, 10, False, "Center", borderStyle)

        If PO_UseColor = True Then
            For c As Short = 0 To 7
                ctble.Cells(1, c).Style.BackColor = PO_Background
            Next
        End If

        ctble.Cells(2, 6).SpanCols = 2

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Requisition info line with Requester, Project, Request Date (PODate as a short date) and
    ''' Cost Center. Unlike the PO info lines, the value cells are always boxed; heading shading
    ''' uses Req_BackColor when Req_UseColor is True.
    ''' </summary>
    Private Sub ReqLine(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)

        Dim rArea As New RenderArea
        Dim ctble As RenderTable
        Dim strRequester As String = " "
        Dim strProject As String = " "
        Dim strReqDate As String = " "
        Dim strCostCENTER As String = " "
        Dim borderStyle As String

        If Not IsDBNull(rdr.Item("RequesterID")) Then
            strRequester = EmployeeName(CInt(rdr.Item("RequesterID")))
        End If
        If Not IsDBNull(rdr.Item("Project")) Then
            strProject = CStr(rdr.Item("Project"))
        End If
        If Not IsDBNull(rdr.Item("PODate")) Then
            strReqDate = FormatDateTime(CDate(rdr("PODate")), DateFormat.ShortDate)
        End If
        If Not IsDBNull(rdr.Item("CostCenter")) Then
            strCostCENTER = CStr(rdr.Item("CostCenter"))
        End If

        ctble = New RenderTable

        borderStyle = "All"

        RndrCell(ctble, 1, 0, "Requester", 10, True, "Center", "All")
        ctble.Cells(1, 0).SpanCols = 2
        RndrCell(ctble, 1, 2, "Project", 10, True, "Center", "All")
        ctble.Cells(1, 2).SpanCols = 2
        RndrCell(ctble, 1, 4, "Request Date", 10, True, "Center", "All")
        ctble.Cells(1, 4).SpanCols = 2
        RndrCell(ctble, 1, 6, "Cost Center", 10, True, "Center", "All")
        ctble.Cells(1, 6).SpanCols = 2
        RndrCell(ctble, 2, 0, strRequester, 10, False, "Center", borderStyle)
        ctble.Cells(2, 0).SpanCols = 2
        RndrCell(ctble, 2, 2, strProject, 10, False, "Center", borderStyle)
        ctble.Cells(2, 2).SpanCols = 2
        RndrCell(ctble, 2, 4, strReqDate, 10, False, "Center", borderStyle)
        ctble.Cells(2, 4).SpanCols = 2
        RndrCell(ctble, 2, 6, strCostCENTER, 10, False, "Center", borderStyle)
        If Req_UseColor = True Then
            For c As Short = 0 To 7
                ctble.Cells(1, c).Style.BackColor = Req_BackColor
            Next
        End If

        ctble.Cells(2, 6).SpanCols = 2

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Builds the item grid with totals for a purchase order or requisition. Columns in order, with
    ''' widths: QTY 2, UNIT 2 when PO_PrintUnits, PART NO 2, DESCRIPTION 5, ACCOUNT 2 when
    ''' PO_PrintAcct, UNIT PRICE 2 and LINE TOTAL 2. The grid is therefore 13, 15 or 17 columns
    ''' wide, and c counts the columns used. If the PO has no item rows or the query fails, nothing
    ''' is added, not even the totals.
    ''' </summary>
    Private Sub POItems(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader, Optional ByVal IsReq As Boolean = False)

        Dim rArea As RenderArea
        Dim ctble As RenderTable
        Dim c As Integer
        Dim rdItem As OleDbDataReader
        Dim Gsubtotal As Double

        Dim UniqueID As Integer = CInt(rdr.Item("UniqueID"))

        ' Only -1 is rejected here; the entry points already turn away other negative IDs.
        If UniqueID = -1 Then
            Exit Sub
        End If

        Dim sSQL As String = "SELECT * FROM POItems WHERE PO_ID = " + UniqueID.ToString

        Try
            rdItem = PODataReader(sSQL)
            If rdItem.HasRows = False Then
                rdItem.Close()
                Exit Sub
            End If
        Catch er As Exception
            Exit Sub
        End Try

        ctble = New RenderTable
        rArea = New RenderArea

        Dim borderStyle As String = "None"

        ' Requisitions with Req_UseBorders box the data cells; otherwise PO_BorderItems decides,
        ' for requisitions as well. Heading cells are always boxed.
        If IsReq = True And Req_UseBorders = True Then
            borderStyle = "All"
        ElseIf PO_BorderItems = True Then
            borderStyle = "All"
        End If

        Dim strU As Boolean
        Dim strP As Boolean
        Dim strA As Boolean


        c = 0

        strU = PO_PrintUnits

        strA = PO_PrintAcct
        ' Part numbers are always printed; the unit and account columns follow the settings.
        strP = True

        Gsubtotal = 0.0

        Dim borderColor As Drawing.Color = PO_Background
        If IsReq = True Then
            borderColor = Req_BackColor
        End If

        RndrCell(ctble, 0, c, "QTY", 10, True, "Center", "All")
        ctble.Cells(0, c).SpanCols = 2
        c = c + 2
        If strU = True Then
            RndrCell(ctble, 0, c, "UNIT", 10, True, "Center", "All")
            ctble.Cells(0, c).SpanCols = 2
            c = c + 2
        End If
        If strP = True Then
            RndrCell(ctble, 0, c, "PART NO", 10, True, "Center", "All")
            ctble.Cells(0, c).SpanCols = 2
            c = c + 2
        End If
        RndrCell(ctble, 0, c, "DESCRIPTION", 10, True, "Center", "All")
        ctble.Cells(0, c).SpanCols = 5
        c = c + 5
        If strA = True Then
            RndrCell(ctble, 0, c, "ACCOUNT", 10, True, "Center", "All")
            ctble.Cells(0, c).SpanCols = 2
            c = c + 2
        End If
        RndrCell(ctble, 0, c, "UNIT PRICE", 10, True, "Center", "All")
        ctble.Cells(0, c).SpanCols = 2
        c = c + 2
        RndrCell(ctble, 0, c, "LINE TOTAL", 10, True, "Center", "All")
        ctble.Cells(0, c).SpanCols = 2
        c = c + 2

        ' Heading shading covers every index from 0 to c - 1, for example 0-14 in a 15-column
        ' grid, including spanned-over cells.
        If (PO_UseColor = True And IsReq = False) Or (Req_UseColor = True And IsReq = True) Then
            For cntr As Short = 0 To CShort(c - 1)
                ctble.Cells(0, cntr).Style.BackColor = borderColor
            Next
        End If

        Dim Qty As Integer = 0
        Dim Units As String = ""
        Dim PrtNum As String = ""
        Dim desc As String = ""
        Dim Acct As String = ""
        Dim UnitCost As Double = 0.0
        Dim LnTotal As Double = 0.0

        Dim rNum As Integer = 0

        If rdItem.HasRows Then
            Do While rdItem.Read()
                rNum = rNum + 1
                ' All row values are reset before each item so a null column prints blank or zero
                ' rather than the previous item's value.
                Qty = 0
                UnitCost = 0.0
                LnTotal = 0.0
                desc = ""
                Acct = ""
                Units = ""
                PrtNum = ""

                If Not IsDBNull(rdItem.Item("Qty")) Then
                    ' CInt rounds a fractional quantity to a whole number, with halves going to
                    ' even, so 2.5 becomes 2 and the line total uses 2.
                    Qty = CInt(rdItem.Item("Qty"))
                End If

                If Not IsDBNull(rdItem.Item("UnitPrice")) Then
                    UnitCost = CDbl(rdItem.Item("UnitPrice"))
                End If

                If Not IsDBNull(rdItem.Item("PartNo")) Then
                    PrtNum = CStr(rdItem.Item("PartNo"))
                End If

                ' A line total is computed only when quantity and price are both non-zero. For
                ' example, Qty 3 at 4.50 gives 13.50 and adds 13.50 to the subtotal, while a zero
                ' price shows 0.00 and adds nothing.
                If Qty <> 0 And UnitCost <> 0.0 Then
                    LnTotal = (Qty * UnitCost)
                    Gsubtotal = Gsubtotal + CDbl(LnTotal)
                End If

                If Not IsDBNull(rdItem.Item("UnitType")) Then
                    Units = CStr(rdItem.Item("UnitType"))
                End If

                If Not IsDBNull(rdItem.Item("Description")) Then
                    desc = CStr(rdItem.Item("Description"))
                End If

                If Not IsDBNull(rdItem.Item("Account")) Then
                    Acct = CStr(rdItem.Item("Account"))
                End If

                c = 0

                ' Quantities print with two decimals, so 3 shows as 3.00.
                RndrCell(ctble, rNum, c, FormatNumber(Qty, 2), 8, False, "Center", borderStyle)
                ctble.Cells(rNum, c).SpanCols = 2
                c = c + 2
                If strU = True Then
                    RndrCell(ctble, rNum, c, Units, 8, False, "Center", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 2
                    c = c + 2
                End If
                If strP = True Then
                    RndrCell(ctble, rNum, c, PrtNum, 8, False, "Center", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 2
                    c = c + 2
                End If
                RndrCell(ctble, rNum, c, desc, 8, False, "Center", borderStyle)
                ctble.Cells(rNum, c).SpanCols = 5
                c = c + 5
                If strA = True Then
                    RndrCell(ctble, rNum, c, Acct, 8, False, "Center", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 2
                    c = c + 2
                End If
                RndrCell(ctble, rNum, c, FormatNumber(UnitCost, 2), 8, False, "Right", borderStyle)
                ctble.Cells(rNum, c).SpanCols = 2
                c = c + 2
                RndrCell(ctble, rNum, c, FormatNumber(LnTotal, 2), 8, False, "Right", borderStyle)
                ctble.Cells(rNum, c).SpanCols = 2
                c = c + 2

            Loop
            ' Pads the grid with blank rows up to row 9 so a short order keeps a fixed height.
            ' With 3 items rNum becomes 4, rows 4-9 are filled, and the For leaves rNum at 10.
            ' With 8 or more items no padding is added and rNum is one past the last item row.
            rNum = rNum + 1
            If rNum < 9 Then
                For rNum = rNum To 9
                    c = 0
                    RndrCell(ctble, rNum, c, " ", 8, False, "Center", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 2
                    c = c + 2
                    If strU = True Then
                        RndrCell(ctble, rNum, c, " ", 8, False, "Center", borderStyle)
                        ctble.Cells(rNum, c).SpanCols = 2
                        c = c + 2
                    End If
                    If strP = True Then
                        RndrCell(ctble, rNum, c, " ", 8, False, "Center", borderStyle)
                        ctble.Cells(rNum, c).SpanCols = 2
                        c = c + 2
                    End If
                    RndrCell(ctble, rNum, c, " ", 8, False, "Center", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 5
                    c = c + 5
                    If strA = True Then
                        RndrCell(ctble, rNum, c, " ", 8, False, "Center", borderStyle)
                        ctble.Cells(rNum, c).SpanCols = 2
                        c = c + 2
                    End If
                    RndrCell(ctble, rNum, c, " ", 8, False, "Right", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 2
                    c = c + 2
                    RndrCell(ctble, rNum, c, " ", 8, False, "Right", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 2
                    c = c + 2
                Next
            End If

            ' The totals sit in the last five columns: ree = c - 5 starts a 3-column label and
            ' ree2 = ree + 3 starts a 2-column value. In a 15-column grid, labels span columns
            ' 10-12 and amounts 13-14, directly under LINE TOTAL. The first totals row is rNum +
            ' 2, leaving one empty row after the grid.
            Dim ree As Integer
            ree = c - 5
            Dim ree2 As Integer
            ree2 = ree + 3
            ' "NONE" matches no border case in RndrCell, so the labels are unboxed while the
            ' amounts follow borderStyle.
            RndrCell(ctble, rNum + 2, ree, "SUBTOTAL", 8, False, "Right", "NONE")
            ctble.Cells(rNum + 2, ree).SpanCols = 3
            RndrCell(ctble, rNum + 2, ree2, FormatNumber(Gsubtotal, 2), 8, False, "Right", borderStyle)
            ctble.Cells(rNum + 2, ree2).SpanCols = 2

            RndrCell(ctble, rNum + 3, ree, "TAXES", 8, False, "Right", "NONE")
            ctble.Cells(rNum + 3, ree).SpanCols = 3
            ' Taxes, freight and other costs each print as 0.00 when null and are added to
            ' Gsubtotal only when present, so TOTAL is the item subtotal plus these charges. For
            ' example, items 100.00, taxes 8.00, freight 12.00 and a null other cost give 120.00.
            If Not IsDBNull(rdr.Item("CostTaxes")) Then
                RndrCell(ctble, rNum + 3, ree2, FormatNumber(rdr.Item("CostTaxes"), 2), 8, False, "Right", borderStyle)
                Gsubtotal = Gsubtotal + rdr.Item("CostTaxes")
            Else
                RndrCell(ctble, rNum + 3, ree2, FormatNumber(0, 2), 8, False, "Right", borderStyle)
            End If
            ctble.Cells(rNum + 3, ree2).SpanCols = 2

            RndrCell(ctble, rNum + 4, ree, "SHIPPING", 8, False, "Right", "NONE")
            ctble.Cells(rNum + 4, ree).SpanCols = 3
            If Not IsDBNull(rdr.Item("CostFreight")) Then
                RndrCell(ctble, rNum + 4, ree2, FormatNumber(rdr.Item("CostFreight"), 2), 8, False, "Right", borderStyle)
                Gsubtotal = Gsubtotal + rdr.Item("CostFreight")
            Else
                RndrCell(ctble, rNum + 4, ree2, FormatNumber(0, 2), 8, False, "Right", borderStyle)
            End If
            ctble.Cells(rNum + 4, ree2).SpanCols = 2

            RndrCell(ctble, rNum + 5, ree, "OTHER COSTS", 8, False, "Right", "NONE")
            ctble.Cells(rNum + 5, ree).SpanCols = 3
            If Not IsDBNull(rdr.Item("CostOther")) Then
                RndrCell(ctble, rNum + 5, ree2, FormatNumber(rdr.Item("CostOther"), 2), 8, False, "Right", borderStyle)
                Gsubtotal = Gsubtotal + rdr.Item("CostOther")
            Else
                RndrCell(ctble, rNum + 5, ree2, FormatNumber(0, 2), 8, False, "Right", borderStyle)
            End If
            ctble.Cells(rNum + 5, ree2).SpanCols = 2

            RndrCell(ctble, rNum + 6, ree, "TOTAL", 8, False, "Right", "NONE")
            ctble.Cells(rNum + 6, ree).SpanCols = 3
            RndrCell(ctble, rNum + 6, ree2, FormatNumber(Gsubtotal, 2), 8, False, "Right", borderStyle)
            ctble.Cells(rNum + 6, ree2).SpanCols = 2

            Dim nCmts As String = ""

            ' For a purchase order, the record's Comments column wins whenever it is not null,
            ' even if it is blank, and PO_Comments is used only when that column is null.
            ' Requisitions use ReqNotes and then Req_Comments in the same way.
            If IsReq = False And Not IsDBNull(rdr.Item("Comments")) Then
                nCmts = CStr(rdr.Item("Comments"))
            ElseIf IsReq = False And Trim(PO_Comments) <> "" Then
                nCmts = PO_Comments
            ElseIf IsReq = True And Not IsDBNull(rdr.Item("ReqNotes")) Then
                nCmts = CStr(rdr.Item("ReqNotes"))
            ElseIf IsReq = True And Trim(Req_Comments) <> "" Then
                nCmts = Req_Comments
            End If

            If Trim(nCmts) <> "" Then
                ' The comment box fills rows rNum + 3 to rNum + 6, beside TAXES through TOTAL,
                ' from column 0 across ree - 1 columns. In a 15-column grid that is columns 0-8,
                ' leaving column 9 empty before the labels.
                RndrCell(ctble, rNum + 3, 0, nCmts, 10, False, "Center", "All")
                ctble.Cells(rNum + 3, 0).SpanCols = ree - 1
                ctble.Cells(rNum + 3, 0).SpanRows = 4
                ctble.Cells(rNum + 3, 0).Style.TextAlignVert = AlignVertEnum.Center
            End If

        End If

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

        ' The item reader is closed here on the normal path; the no-rows exit above closes it
        ' itself.
        rdItem.Close()

    End Sub

    ''' <summary>
    ''' Adds PO_ApprovalLine as a bold centred line in row 1 spanning 5 columns, with row 0 left
    ''' empty for spacing. doc is typed Object, so doc.Body is resolved late-bound at run time.
    ''' </summary>
    Private Sub POApprovalLine(ByVal doc As Object)

        Dim rArea As New RenderArea
        Dim ctble As RenderTable

        ctble = New RenderTable

        RndrCell(ctble, 1, 0, PO_ApprovalLine, 10, True, "Center", "None")
        ctble.Cells(1, 0).SpanCols = 5

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Builds a request for quotation for the Purchase record, with the same output rules as
    ''' PrintPurchaseOrder. It neither warns about nor records printing and always passes
    ''' orientation 0. It adds no terms, notes, approval line or Special groups.
    ''' </summary>
    Public Sub PrintQuotationRequest(ByVal POuid As Integer, Optional ByVal showPreview As Boolean = True, Optional ByVal qwkPrint As Boolean = False, Optional ByVal ExportOnly As Boolean = False, Optional ByVal strFileName As String = "")

        If POuid < 0 Then
            Return
        End If

        InitializeSettings()

        Dim rdPO As OleDbDataReader
        Dim RequestItems As C1PrintDocument
        Dim c As Short
        Dim psPreview As DALTATOPreview.daltatoPreview
        Dim sSQL As String
        Dim NumCols As Short = 1

        sSQL = "SELECT * FROM Purchase WHERE UniqueID = " + POuid.ToString

        Try
            rdPO = PODataReader(sSQL)
            If rdPO.HasRows = False Then
                rdPO.Close()
                Exit Sub
            End If
        Catch er As Exception
            Exit Sub
        End Try

        rdPO.Read()

        ' The footer from PrintQuoteSetup shows only the document number and page counter, with no
        ' barcode or control number.
        RequestItems = PrintQuoteSetup(CStr(rdPO.Item("PONum")), 0, PO_Control)

        Try
            RFQHeader(RequestItems, rdPO)

            For c = 1 To NumCols
                BlankLine(RequestItems)
                QuoteItems(RequestItems, rdPO)
            Next

            RequestItems.Reflow()
        Catch Me_Err As Exception
            MessageBox.Show(Me_Err.Message, "Print Purchase Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        rdPO.Close()

        psPreview = New DALTATOPreview.daltatoPreview

        If ExportOnly = False Then
            If showPreview = True Then
                psPreview.ShowDocument(RequestItems, pntAction.pPreview, "")
            Else
                If qwkPrint = True Then
                    psPreview.ShowDocument(RequestItems, pntAction.pNoDialog, "")
                Else
                    If Trim(strFileName) <> "" Then
                        psPreview.ShowDocument(RequestItems, pntAction.pSaveTo, _
                            strFileName)
                    Else
                        psPreview.ShowDocument(RequestItems, pntAction.pPrintDialog, "")
                    End If
                End If
            End If
        Else
            psPreview.ShowDocument(RequestItems, pntAction.pSaveTo, strFileName)
        End If

    End Sub

    ''' <summary>
    ''' Draws the quotation header. A 14 pt title spans rows 0-2, today's date goes left and the PO
    ''' number right in row 3, and row 4 is a spacer. Boxed VENDOR and BUYING COMPANY blocks start
    ''' at row 5, with values spanning 6 rows. Heading row 5 is shaded with Quote_Color when
    ''' Quote_UseColor is True.
    ''' </summary>
    Private Sub RFQHeader(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)

        Dim rArea As New RenderArea
        Dim ctble As RenderTable
        Dim strVendor As String = ""
        Dim strShipTo As String = ""
        Dim borderStyle As String = "All"
        Dim brdrColor As Drawing.Color = Quote_Color

        If Not IsDBNull(rdr("VendorID")) Then
            strVendor = VendorInfomation(CInt(rdr("VendorID")), False, False)
        End If

        ' The buying company block shows CompanyInformation text, and only when the record's
        ' ShipTo is not null; the ShipTo text itself is not printed.
        If Not IsDBNull(rdr.Item("ShipTo")) Then
            strShipTo = CompanyInformation(False, False, False)
        End If

        ctble = New RenderTable

        RndrCell(ctble, 0, 0, "REQUEST FOR QUOTATION", 14, True, "Center")
        ctble.Cells(0, 0).SpanCols = 8
        ctble.Cells(0, 0).SpanRows = 3

        Dim tPONumber As String = ""

        If Not IsDBNull(rdr.Item("PONum")) Then
            tPONumber = CStr(rdr.Item("PONum"))
        End If

        ' The date is the moment of printing (Now), not a date taken from the record.
        RndrCell(ctble, 3, 0, FormatDateTime(Now, DateFormat.ShortDate), 10, True, "Left")
        ctble.Cells(3, 0).SpanCols = 2

        RndrCell(ctble, 3, 6, tPONumber, 10, True, "Right")
        ctble.Cells(3, 6).SpanCols = 2

        RndrCell(ctble, 4, 0, "  " & ControlChars.NewLine, 10, True, "Left", "None")

        RndrCell(ctble, 5, 0, "VENDOR", 10, True, "Left", borderStyle)
        ctble.Cells(5, 0).SpanCols = 4
        RndrCell(ctble, 5, 4, "BUYING COMPANY", 10, True, "Left", borderStyle)
        ctble.Cells(5, 4).SpanCols = 4

        RndrCell(ctble, 6, 0, strVendor, 10, False, "Center", borderStyle)
        ctble.Cells(6, 0).SpanCols = 4
        ctble.Cells(6, 0).SpanRows = 6
        RndrCell(ctble, 6, 4, strShipTo, 10, False, "Center", borderStyle)
        ctble.Cells(6, 4).SpanCols = 4
        ctble.Cells(6, 4).SpanRows = 6

        If (Quote_UseColor = True) Then
            For c As Short = 0 To 7
                ctble.Cells(5, c).Style.BackColor = brdrColor
            Next
        End If

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Builds the quotation grid: QTY 2, UNIT 2 when PO_PrintUnits, PART NO - DESCRIPTION 6, UNIT
    ''' PRICE 2 and DATE AVAILABLE 2, so 12 or 14 columns, all boxed. Prices are not read, and the
    ''' price and date cells are left empty. IsReq only switches the heading colour to
    ''' Req_BackColor.
    ''' </summary>
    Private Sub QuoteItems(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader, Optional ByVal IsReq As Boolean = False)

        Dim rArea As RenderArea
        Dim ctble As RenderTable
        Dim c As Integer
        Dim rdItem As OleDbDataReader
        Dim Gsubtotal As Double

        Dim UniqueID As Integer = CInt(rdr.Item("UniqueID"))

        ' Any negative ID is rejected here, while POItems rejects only -1.
        If UniqueID < 0 Then
            Exit Sub
        End If

        Dim sSQL As String = "SELECT * FROM POItems WHERE PO_ID = " + UniqueID.ToString

        Try
            rdItem = PODataReader(sSQL)
            If rdItem.HasRows = False Then
                rdItem.Close()
                Exit Sub
            End If
        Catch er As Exception
            Exit Sub
        End Try

        ctble = New RenderTable
        rArea = New RenderArea

        Dim borderStyle As String = "All"
        Dim strU As Boolean
        Dim strP As Boolean
        Dim strA As Boolean


        c = 0
        strU = PO_PrintUnits

        strA = PO_PrintAcct
        strP = True

        Gsubtotal = 0.0

        Dim borderColor As Drawing.Color = Quote_Color
        If IsReq = True Then
            borderColor = Req_BackColor
        End If

        RndrCell(ctble, 0, c, "QTY", 10, True, "Center", "All")
        ctble.Cells(0, c).SpanCols = 2
        c = c + 2
        If strU = True Then
            RndrCell(ctble, 0, c, "UNIT", 10, True, "Center", "All")
            ctble.Cells(0, c).SpanCols = 2
            c = c + 2
        End If
        RndrCell(ctble, 0, c, "PART NO - DESCRIPTION", 10, True, "Center", "All")
        ctble.Cells(0, c).SpanCols = 6
        c = c + 6
        RndrCell(ctble, 0, c, "UNIT PRICE", 10, True, "Center", "All")
        ctble.Cells(0, c).SpanCols = 2
        c = c + 2
        RndrCell(ctble, 0, c, "DATE AVAILABLE", 10, True, "Center", "All")
        ctble.Cells(0, c).SpanCols = 2
        c = c + 2

        If Quote_UseColor = True Then
            For cntr As Short = 0 To CShort(c - 1)
                ctble.Cells(0, cntr).Style.BackColor = borderColor
            Next
        End If

        Dim Qty As Integer = 0
        Dim Units As String = ""
        Dim PrtNum As String = ""
        Dim desc As String = ""
        Dim Acct As String = ""
        Dim UnitCost As Double = 0.0
        Dim LnTotal As Double = 0.0

        Dim rNum As Integer = 0

        If rdItem.HasRows Then
            Do While rdItem.Read()
                rNum = rNum + 1
                Qty = 0
                UnitCost = 0.0
                LnTotal = 0.0
                desc = ""
                Acct = ""
                Units = ""
                PrtNum = ""

                If Not IsDBNull(rdItem.Item("Qty")) Then
                    Qty = CInt(rdItem.Item("Qty"))
                End If

                If Not IsDBNull(rdItem.Item("PartNo")) Then
                    PrtNum = CStr(rdItem.Item("PartNo"))
                End If

                If Not IsDBNull(rdItem.Item("UnitType")) Then
                    Units = CStr(rdItem.Item("UnitType"))
                End If

                If Not IsDBNull(rdItem.Item("Description")) Then
                    desc = CStr(rdItem.Item("Description"))
                End If

                ' A part number is shown in brackets before the description, so PartNo A-100 with
                ' description Widget prints as "[A-100] Widget"; a blank part number leaves the
                ' description alone.
                If Trim(PrtNum) <> "" Then
                    desc = "[" & PrtNum & "] " & desc
                End If

                c = 0

                RndrCell(ctble, rNum, c, FormatNumber(Qty, 2), 8, False, "Center", borderStyle)
                ctble.Cells(rNum, c).SpanCols = 2
                c = c + 2
                If strU = True Then
                    RndrCell(ctble, rNum, c, Units, 8, False, "Center", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 2
                    c = c + 2
                End If
                RndrCell(ctble, rNum, c, desc, 8, False, "Center", borderStyle)
                ctble.Cells(rNum, c).SpanCols = 6
                c = c + 6
                ' A space followed by three line breaks makes each item row about four lines tall,
                ' leaving room to write a price.
                RndrCell(ctble, rNum, c, " " & ControlChars.NewLine & ControlChars.NewLine & ControlChars.NewLine, 8, False, "Right", borderStyle)
                ctble.Cells(rNum, c).SpanCols = 2
                c = c + 2
                RndrCell(ctble, rNum, c, " ", 8, False, "Right", borderStyle)
                ctble.Cells(rNum, c).SpanCols = 2
                c = c + 2

            Loop
            ' Pads with tall blank rows up to row 15, so the grid always has at least 15 item
            ' rows; with 4 items, rows 5-15 are blank. In padding rows the tall text sits in the
            ' quantity cell rather than the price cell.
            rNum = rNum + 1
            If rNum < 15 Then
                For rNum = rNum To 15
                    c = 0
                    RndrCell(ctble, rNum, c, " " & ControlChars.NewLine & ControlChars.NewLine & ControlChars.NewLine, 8, False, "Center", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 2
                    c = c + 2

                    If strU = True Then
                        RndrCell(ctble, rNum, c, " ", 8, False, "Center", borderStyle)
                        ctble.Cells(rNum, c).SpanCols = 2
                        c = c + 2
                    End If
                    RndrCell(ctble, rNum, c, " ", 8, False, "Center", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 6
                    c = c + 6
                    RndrCell(ctble, rNum, c, " ", 8, False, "Right", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 2
                    c = c + 2
                    RndrCell(ctble, rNum, c, " ", 8, False, "Right", borderStyle)
                    ctble.Cells(rNum, c).SpanCols = 2
                    c = c + 2

                Next
            End If
        End If

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

        rdItem.Close()

    End Sub

    ''' <summary>
    ''' Builds the quotation document with a simpler footer: "Doc #" and the number in column 0 and
    ''' the page counter in column 2. Only a non-zero POrientation changes the page settings,
    ''' switching to landscape; 0 leaves the default. Margins are never set, so the C1PrintDocument
    ''' defaults apply.
    ''' </summary>
    Private Function PrintQuoteSetup(ByVal PONum As String, ByVal POrientation As Short, ByVal CntrlNo As String) As C1PrintDocument

        Dim Result2 As New C1PrintDocument
        Dim s As String
        Dim tbl As New RenderTable

        Result2.Clear()

        s = "Page [PageNo] of [PageCount]"

        RndrCell(tbl, 0, 0, "Doc #: " + PONum, 10, False, "Left")
        RndrCell(tbl, 0, 2, s, 10, False, "Right")

        If POrientation = 0 Then
        Else
            Result2.PageLayout.PageSettings.Landscape = True
        End If

        Result2.PageLayout.PageFooter = tbl
        Result2.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        Result2.PageLayout.PageFooter.Style.Spacing.Top = New Unit("0.5cm")
        Result2.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default

        Return Result2

    End Function

    ''' <summary>
    ''' Saves a document for the record to strFileName. DocType 0 runs PrintPurchaseOrder and 1 runs
    ''' PrintRequisition, both with ExportOnly True, so they save without the duplicate prompt and
    ''' without setting printed flags. Any other value runs PrintQuotationRequest with all flags
    ''' False: it saves to strFileName when that is not blank and otherwise opens the print dialog.
    ''' </summary>
    Public Function ExportPODocument(ByVal POGuid As Integer, ByVal strFileName As String, ByVal DocType As Short) As Boolean

        'DOC TYPE: 0 - Purchase Order, 1 - Purchase Requision, 2 - Quotation

        ExportPODocument = False

        If DocType = 0 Then
            PrintPurchaseOrder(POGuid, True, False, True, strFileName)
        ElseIf DocType = 1 Then
            PrintRequisition(POGuid, False, False, True, strFileName)
        Else
            PrintQuotationRequest(POGuid, False, False, False, strFileName)
        End If

        Try

        Catch Me_err As Exception
            MessageBox.Show(Me_err.Message, "Export Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        ' True is returned once the chosen routine returns; those routines report their own errors
        ' in message boxes and return no status.
        Return True

    End Function

#Region "PRINT SPECIAL FIELD"

    ''' <summary>
    ''' Prints the record's Special rows flagged PrintList, ordered by GroupName, one section per
    ''' row. It opens its own connection from connBuy rather than using PODataReader. A POuid of 0
    ''' or less, or no matching rows, adds nothing, and the page break is added only when at least
    ''' one row exists.
    ''' </summary>
    Private Sub PrintSpecial(ByVal doc As C1PrintDocument, ByVal POuid As Integer, Optional ByVal NewPage As Boolean = True)

        If POuid <= 0 Then
            Exit Sub
        End If

        Dim sSQL As String
        sSQL = "SELECT * FROM Special WHERE ParentID = " & POuid.ToString
        sSQL = sSQL & " AND PrintList = True " & "ORDER BY GroupName"

        Dim oleConn As OleDbConnection
        Dim oleComm As OleDbCommand
        Dim oleRead As OleDbDataReader

        oleConn = New OleDbConnection(connBuy)
        Try
            oleConn.Open()
        Catch r As Exception
            MessageBox.Show(r.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        oleComm = New OleDbCommand(sSQL, oleConn)
        oleRead = oleComm.ExecuteReader

        If oleRead.HasRows = False Then
            oleRead.Close()
            oleConn.Close()
            Exit Sub
        End If

        If NewPage = True Then
            Try
                ForcePageBreak(doc)
            Catch z As Exception
                MessageBox.Show(z.Message)
            End Try
        End If

        ' Each row becomes its own section, so two rows with the same GroupName produce two
        ' headers.
        Do While oleRead.Read
            SpecialFieldFields(doc, oleRead)
        Loop

        oleRead.Close()
        oleConn.Close()

    End Sub

    ''' <summary>
    ''' Renders one Special row: a shaded GroupName header, then a table with a blank row 1,
    ''' Title1-Title8 beside Field1-Field8 in rows 2-9, an empty row 10 and a blank row 11. The
    ''' titles go through CStr, so a null title raises InvalidCastException, which reaches the entry
    ''' point's error message.
    ''' </summary>
    Private Sub SpecialFieldFields(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)

        Dim rArea As New RenderArea
        Dim t As RenderParagraph
        Dim ctble As New RenderTable

        t = New RenderParagraph
        SectionHeader(doc, CStr(rdr("GroupName")))

        rndrInfoRow(ctble, 1, " ")

        InfoRow(ctble, 2, CStr(rdr("Title1")), rdr, "Field1")
        InfoRow(ctble, 3, CStr(rdr("Title2")), rdr, "Field2")
        InfoRow(ctble, 4, CStr(rdr("Title3")), rdr, "Field3")
        InfoRow(ctble, 5, CStr(rdr("Title4")), rdr, "Field4")
        InfoRow(ctble, 6, CStr(rdr("Title5")), rdr, "Field5")
        InfoRow(ctble, 7, CStr(rdr("Title6")), rdr, "Field6")
        InfoRow(ctble, 8, CStr(rdr("Title7")), rdr, "Field7")
        InfoRow(ctble, 9, CStr(rdr("Title8")), rdr, "Field8")

        rndrInfoRow(ctble, 11, " ")

        rArea.Children.Add(t)
        rArea.Children.Add(ctble)

        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Writes a 12 pt plain title in columns 0-2 and a 12 pt bold value in columns 3-10; called
    ''' with a single space to make spacer rows.
    ''' </summary>
    Private Sub rndrInfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer, _
            ByVal rTitle As String, Optional ByVal rValue As String = " ")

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
    ''' Same layout as rndrInfoRow, but the value comes from the named column. A null column prints
    ''' a single space. A read error, such as a missing column, shows a message naming the field and
    ''' still prints the title with a blank value.
    ''' </summary>
    Private Sub InfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal rTitle As String, _
        ByVal rdr As OleDbDataReader, ByVal FieldName As String)

        Dim rField As String = " "

        Try
            If Not IsDBNull(rdr.Item(FieldName)) Then
                rField = CStr(rdr.Item(FieldName))
            End If
        Catch r_err As Exception
            Dim mstr As String = r_err.Message & ControlChars.NewLine & ControlChars.NewLine & FieldName
            MessageBox.Show(mstr, "InfoRow Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ctble.Cells(cRow, 0).Text = rTitle
        ctble.Cells(cRow, 0).SpanCols = 3
        ctble.Cells(cRow, 0).Style.FontSize = 12
        ctble.Cells(cRow, 0).Style.FontBold = False

        ctble.Cells(cRow, 3).Text = rField
        ctble.Cells(cRow, 3).SpanCols = 8
        ctble.Cells(cRow, 3).Style.FontSize = 12
        ctble.Cells(cRow, 3).Style.FontBold = True

    End Sub

    ''' <summary>
    ''' Appends a one-row table with the group name in bold, centred on a lavender band across 6
    ''' columns. The row is marked as a page-header row group, which C1 repeats at the top of each
    ''' page the table spans.
    ''' </summary>
    Private Sub SectionHeader(ByVal doc As C1PrintDocument, ByVal strHeader As String)

        Dim rArea As New RenderArea
        Dim ctble As New RenderTable

        ctble.Rows.Insert(0, 1)
        ctble.RowGroups(0, 1).PageHeader = True

        ctble.Cells(0, 0).SpanCols = 6
        ctble.Cells(0, 0).Text = strHeader
        ctble.Cells(0, 0).Style.FontBold = True
        ctble.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        ctble.Cells(0, 0).Style.BackColor = Drawing.Color.Lavender

        rArea.Children.Add(ctble)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Adds an empty table whose BreakAfter is Page, so whatever is added next starts on a new
    ''' page; a second empty table follows it in the body.
    ''' </summary>
    Private Sub ForcePageBreak(ByVal doc As C1PrintDocument)

        Dim htblt As New RenderTable
        Dim ftblt As New RenderTable

        doc.Body.Children.Add(htblt)

        Dim rObject As RenderObject
        rObject = CType(htblt, RenderObject)
        rObject.BreakAfter = BreakEnum.Page

        doc.Body.Children.Add(ftblt)

    End Sub

    ''' <summary>
    ''' Appends RTFText as rich text in its own area, after a page break unless NewPage is False. If
    ''' the page break fails, a message is shown and the text is still added.
    ''' </summary>
    Private Sub PrintRTF(ByVal doc As C1PrintDocument, ByVal RTFText As String, Optional ByVal NewPage As Boolean = True)
        'this will be a general purpose RTF print process

        If NewPage = True Then
            Try
                ForcePageBreak(doc)
            Catch n_err As Exception
                MessageBox.Show(n_err.Message)
            End Try
        End If

        Dim rArea As New RenderArea
        Dim rRTF As New RenderRichText(RTFText)

        rArea.Children.Add(rRTF)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Reads the Conditions column from the first POSetup row through a new connection from
    ''' POConnect and prints it with PrintRTF, which starts it on a new page. A failed open shows a
    ''' message and prints nothing, and a null Conditions prints nothing.
    ''' </summary>
    Private Sub PrintTerms(ByVal doc As C1PrintDocument, Optional ByVal NewPage As Boolean = True)

        Dim pStrid As Guid = New Guid("5AAAAAAA-BBBB-CCCC-DDDD-1EEEEEEEEEEE")
        Dim sSQL As String = "SELECT * FROM POSetup"
        Dim oleConn As OleDbConnection
        Dim oleComm As OleDbCommand
        Dim oleRead As OleDbDataReader

        oleConn = New OleDbConnection(POConnect())
        Try
            oleConn.Open()
        Catch Term_Err As Exception
            MessageBox.Show(Term_Err.Message, "Print Terms", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        oleComm = New OleDbCommand(sSQL, oleConn)
        oleRead = oleComm.ExecuteReader()

        Try
            If oleRead.HasRows Then
                oleRead.Read()
                If Not IsDBNull(oleRead.Item("Conditions")) Then
                    PrintRTF(doc, CStr(oleRead.Item("Conditions")))
                End If
            End If
        Catch Term_Err As Exception
            MessageBox.Show(Term_Err.Message, "Print Terms", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        oleRead.Close()
        oleConn.Close()

    End Sub

#End Region

End Module
