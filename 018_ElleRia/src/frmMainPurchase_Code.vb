' Event handlers for a purchasing ribbon form: they recompute a purchase document's subtotal,
' taxes and total, edit the current record's ship-to text, notes and comments, apply record
' filters, and print, preview, report on and mail documents. Most handlers act on the current row
' of bsPurchase and exit when that source is empty. Editing handlers first check Rt_Edit and call
' NotAllowed when it is False. Print and preview handlers call SaveChanges before printing. Modal
' dialogs are used through their default form instances, which are disposed after each use so the
' next use gets a fresh form.
Imports System.Data.OleDb
Imports System.Xml
Imports System.Math
Imports zalsaRex
Imports DevExpress.XtraBars
Imports C1.C1Report
Imports drabeRex
Imports fenraLio


Partial Public Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "POItems Events"
    ''' <summary>
    ''' Sums Qty times UnitPrice over the POItems rows whose PO_ID equals POuid. It reads those rows
    ''' from the database, not from bsPOItems, so item edits that are not yet saved are left out. It
    ''' always shows the subtotal. Only when ReplaceTaxes is True does it also set CostTaxes and
    ''' CostTotal. Example: items 3 x 2.50 and 2 x 10.00 give SubTotal 27.50.
    ''' </summary>
    Private Sub CalculateTotal(Optional ByVal ReplaceTaxes As Boolean = False)
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        Dim SubTotal As Double = 0, Tax As Double
        Dim dr As System.Data.DataRowView
        Dim ItemTotal As Double
        Dim Qty As Integer, Price As Double
        Dim ThisValue As String
        ' POuid is concatenated straight into the SQL text, so it must be the numeric id of the
        ' current purchase document.
        Dim sql As String = "SELECT  * FROM POItems WHERE PO_ID = " & Me.POuid.ToString
        Dim dReader As OleDb.OleDbDataReader = POData.PODataReader(sql)
        ' With no item rows the loop is skipped and SubTotal stays 0.
        If dReader.HasRows = True Then
            Do While dReader.Read()
                ItemTotal = 0
                ' A row with a null Qty or a null UnitPrice adds 0. Qty is an Integer, so a
                ' fractional stored quantity is rounded to a whole number when it is assigned.
                If Not IsDBNull(dReader("Qty")) Then
                    Qty = dReader("Qty")
                    If Not IsDBNull(dReader("UnitPrice")) Then
                        Price = dReader("UnitPrice")
                        ' The zero check only skips the multiplication; a zero quantity or price
                        ' would add 0 either way.
                        If Not Qty = 0 And Not Price = 0 Then
                            ItemTotal = Qty * Price
                        End If
                    End If
                End If
                SubTotal = SubTotal + ItemTotal
            Loop
            dReader.Close()
        End If

        ' Count was checked above, so Current is a row here.
        dr = Me.bsPurchase.Current
        txtSubTotal.Text = FormatNumber(SubTotal, 2)
        ' When ReplaceTaxes is False, CostTotal and txtTotalCosts keep whatever values they
        ' already had.
        If ReplaceTaxes = True Then
            Tax = CalcTax(SubTotal)
            ' The user is asked only when a tax value is already stored. Only Yes overwrites it;
            ' No and Cancel both keep the old CostTaxes, which is still added to the total below.
            If Not IsDBNull(dr.Item("CostTaxes")) Then
                ThisValue = "Do you want to replace the existings tax value with the new calculated tax value?" & vbNewLine & vbNewLine
                ThisValue = ThisValue & "New Value: " & FormatNumber(Tax, 2)
                If MessageBox.Show(ThisValue, "New Taxes", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' FormatNumber returns a string rounded to two decimals, so assigning it back
                    ' to the Double rounds the tax. Example: 12.345 becomes "12.35" and then
                    ' 12.35.
                    Tax = FormatNumber(Tax, 2)
                    dr.Item("CostTaxes") = Tax
                    Me.calcTaxes.EditValue = Tax
                End If
            Else
                Tax = FormatNumber(Tax, 2)
                Me.calcTaxes.EditValue = FormatNumber(Tax, 2)
                dr.Item("CostTaxes") = Tax
            End If
            ' Total = item subtotal + taxes + freight + other, and each null cost is skipped.
            ' Example: 27.50 + 2.20 tax + 5.00 freight, with CostOther null, gives 34.70.
            If Not IsDBNull(dr.Item("CostTaxes")) Then SubTotal = SubTotal + dr.Item("CostTaxes")
            If Not IsDBNull(dr.Item("CostFreight")) Then SubTotal = SubTotal + dr.Item("CostFreight")
            If Not IsDBNull(dr.Item("CostOther")) Then SubTotal = SubTotal + dr.Item("CostOther")
            dr.Item("CostTotal") = SubTotal
            Me.txtTotalCosts.Text = FormatNumber(SubTotal, 2)
        End If

    End Sub

    Private Sub btnCalculateTotal_Click(sender As Object, e As EventArgs) Handles btnCalculateTotal.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        ' Saves the items first, because CalculateTotal reads them from the database rather than
        ' from the grid.
        Me.btnSaveItems.PerformClick()
        CalculateTotal(True)
    End Sub
    Private Sub btnDefaultShipTo_Click(sender As Object, e As EventArgs) Handles btnDefaultShipTo.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        ' Replaces the whole ship-to text with the result of DefaultShipTo.
        Me.txtShipTo.Text = DefaultShipTo()

    End Sub
    Private Sub btnInsertRequester_Click(sender As Object, e As EventArgs) Handles btnInsertRequester.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsPurchase.Count <= 0 Then Exit Sub

        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        ' Without a requester there is no name to insert, and the ship-to text is left as it is.
        If IsDBNull(dr.Item("RequesterID")) = True Then Exit Sub
        Dim ThisME As String = EmployeeName(dr.Item("RequesterID"))
        Dim FirstPart, SecondPart As String
        FirstPart = ""
        SecondPart = ""
        If Trim(Me.txtShipTo.Text) <> "" Then FirstPart = Me.txtShipTo.Text
        ' Finds the first line break. The Attn line is placed right after the first line, and i +
        ' 2 skips the two-character CR LF. Example: "Acme" & vbNewLine & "12 Main St" becomes
        ' Acme, then Attn: name, then 12 Main St. Single-line text, or blank text, is left
        ' unchanged.
        Dim i As Short = InStr(1, FirstPart, vbNewLine)
        If i > 0 Then
            SecondPart = Mid(FirstPart, i + 2, Len(FirstPart))
            FirstPart = Mid(FirstPart, 1, i - 1) & vbNewLine & "Attn: " & ThisME & vbNewLine & SecondPart
            Me.txtShipTo.Text = FirstPart
        End If
    End Sub

    Private Sub rbBudgets_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbBudgets.ItemClick
        ' Shown modally and then disposed, so the next click opens a fresh instance.
        frmPOBudgets.ShowDialog()
        frmPOBudgets.Dispose()
    End Sub

    Private Sub btnItemAccount_Click(sender As Object, e As EventArgs) Handles btnItemAccount.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsPOItems.Count <= 0 Then Exit Sub
        Dim qk As New clsLookups
        ' A return value of 1 means an entry was picked. Its qwkText is then written to the
        ' Account of the current item row, and FillAccounts is called afterwards.
        If qk.ShowQuick(POData.MainConnect, clsLookups.Quick_Type.Parts_Account, "QuickAssign Selection", False, False) = 1 Then
            Dim dr As System.Data.DataRowView = Me.bsPOItems.Current
            dr.Item("Account") = qk.qwkText
            FillAccounts()
        End If
        qk = Nothing
    End Sub
#End Region

#Region "Documents Events"
    Private Sub rbPODocs_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPODocs.ItemClick
        Dim mdocs As New clsDocs
        ' Opens the document list for the Purchasing module. It passes empty strings and False, so
        ' it does not depend on the current record.
        mdocs.ShowDocs(POData.MainConnect, clsDocs.mods.Purchasing, "", False, "", "")
        mdocs = Nothing
    End Sub
    Private Sub rbDocNotes_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbDocNotes.ItemClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        Dim RTFile As String
        Dim mdocs As New clsDocs
        ' Existing notes are opened for editing. Otherwise the editor starts with a heading line
        ' that carries the document's PONum.
        If Not IsDBNull(dr.Item("Notes")) Then
            RTFile = dr.Item("Notes")
        Else
            RTFile = "Notes for purchase document: " & dr.Item("PONum") & vbNewLine
        End If

        ' Notes are stored only when the editor returns 1. Any other result leaves the Notes field
        ' untouched.
        If mdocs.ShowRTFEditor(RTFile, True, "Document Notes", "") = 1 Then dr.Item("Notes") = mdocs.RichText
        mdocs = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbPOComments_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPOComments.ItemClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsPurchase.Count <= 0 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        ' frmComments is shared with the ReqNotes handler. When Comments is null the box shows
        ' whatever a freshly created form holds, because the form is disposed after every use.
        If Not IsDBNull(dr.Item("Comments")) Then frmComments.txtComments.Text = dr.Item("Comments")
        ' The field changes only on OK; cancelling keeps the stored comments.
        If frmComments.ShowDialog() = Windows.Forms.DialogResult.OK Then dr.Item("Comments") = frmComments.txtComments.Text
        Me.Cursor = Cursors.Default
        frmComments.Dispose()
    End Sub

    Private Sub rbReqNotes_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbReqNotes.ItemClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor

        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        ' Same flow as the comments editor, but it reads and writes ReqNotes.
        If Not IsDBNull(dr.Item("ReqNotes")) Then frmComments.txtComments.Text = dr.Item("ReqNotes")
        If frmComments.ShowDialog = Windows.Forms.DialogResult.OK Then dr.Item("ReqNotes") = frmComments.txtComments.Text
        Me.Cursor = Cursors.Default
        frmComments.Dispose()
    End Sub
#End Region

#Region "Data Filters"
    Private Sub rbFilterDefault_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbFilterDefault.ItemClick
        RefreshData()
    End Sub

    Private Sub rbInvntoryDB_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbInvntoryDB.ItemClick
        Dim qkLook As New clsLookups
        ' Both flag arguments receive the inverse of Rt_Edit, so users without the edit right get
        ' the opposite setting.
        qkLook.ShowParts(POData.MainConnect, Not Rt_Edit, Not Rt_Edit, "")
        qkLook = Nothing
    End Sub
    Private Sub rbSuppliersDB_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbSuppliersDB.ItemClick
        Dim qkLook As New clsLookups
        qkLook.ShowVendors(POData.MainConnect, Not Rt_Edit, Not Rt_Edit)
        qkLook = Nothing
    End Sub
    Private Sub rbEmployeeDB_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbEmployeeDB.ItemClick
        Dim qkLook As New clsLookups
        qkLook.ShowEmployees(POData.MainConnect, Not Rt_Edit, Not Rt_Edit, "")
        qkLook = Nothing
    End Sub


    Private Sub rbFilterOpenPOs_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbFilterOpenPOs.ItemClick
        ' Keeps documents with DocType 1 and Status below 2, ordered by date and then number.
        Dim iFilter As String = "DocType = 1 AND Status < 2"
        FilterRecords(iFilter, "PODate, PONum")
    End Sub
    Private Sub rbFilterOpenReqs_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbFilterOpenReqs.ItemClick
        ' Same status limit as the open purchase orders filter, but for DocType 0.
        Dim iFilter As String = "DocType = 0 AND Status < 2"
        FilterRecords(iFilter, "PODate, PONum")
    End Sub
    Private Sub rbFilterAll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbFilterAll.ItemClick
        ' The broadest preset filter: any DocType below 3, with no status limit.
        Dim iFilter As String = "DocType < 3"
        FilterRecords(iFilter, "PODate, PONum")
    End Sub
    Private Sub rbFilterWizard_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbFilterWizard.ItemClick
        FilterWizard()
    End Sub
    ''' <summary>
    ''' Public so it can be called from outside this handler. RFilter and RSort are read from the
    ''' dialog before it is disposed.
    ''' </summary>
    Public Sub FilterWizard()
        frmPOWizard.lblReportName.Text = "     Purchasing Filter Wizard"
        If frmPOWizard.ShowDialog = Windows.Forms.DialogResult.OK Then
            FilterRecords(frmPOWizard.RFilter, frmPOWizard.RSort)
        End If
        frmPOWizard.Dispose()
    End Sub
#End Region

#Region "Data Printing and Reports"
    Private Sub rbMailComposer_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbMailComposer.ItemClick
        Dim email As New clsMail
        email.ShowComposer(POData.MainConnect, "", "", "", "")
        email = Nothing
    End Sub
    Private Sub rbPurchasingSetup_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPurchasingSetup.ItemClick
        frmPOSetup.ShowDialog()
        frmPOSetup.Dispose()
    End Sub


    Private Sub rbPrintPO_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrintPO.ItemClick
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' Saves pending edits first so the printed document reflects them.
        SaveChanges()
        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        PrintPurchaseOrder(dr.Item("UniqueID"), True, False, False, "")
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' IsQuote True always prints a quotation request. Otherwise DocType 0 prints a requisition and
    ''' any other DocType prints a purchase order.
    ''' </summary>
    Public Sub PreviewDocument(ByVal IsQuote As Boolean)
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        SaveChanges()
        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        If IsQuote = False Then
            If dr.Item("DocType") = 0 Then
                PrintRequisition(dr.Item("UniqueID"), True, False, False, "")
            Else
                PrintPurchaseOrder(dr.Item("UniqueID"), True, False, False, "")
            End If
        Else
            PrintQuotationRequest(dr.Item("UniqueID"), True, False, False, "")
        End If
        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region "Report Wizards"
    Private Sub rbPrintPreviewCurrent_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrintPreviewCurrent.ItemClick
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        SaveChanges()
        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        ' Same DocType routing as PreviewDocument with IsQuote False.
        If dr.Item("DocType") = 0 Then
            PrintRequisition(dr.Item("UniqueID"), True, False, False, "")
        Else
            PrintPurchaseOrder(dr.Item("UniqueID"), True, False, False, "")
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub rbPrintCurrent_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrintCurrent.ItemClick
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        SaveChanges()
        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        If dr.Item("DocType") = 0 Then
            ' Differs from the preview handler only in passing False as the second argument.
            PrintRequisition(dr.Item("UniqueID"), False, False, False, "")
        Else
            PrintPurchaseOrder(dr.Item("UniqueID"), False, False, False, "")
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub rbQuickPrintCurrent_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbQuickPrintCurrent.ItemClick
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        SaveChanges()
        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        If dr.Item("DocType") = 0 Then
            ' Quick print passes False and then True as the second and third arguments, which
            ' separates it from the other two print handlers.
            PrintRequisition(dr.Item("UniqueID"), False, True, False, "")
        Else
            PrintPurchaseOrder(dr.Item("UniqueID"), False, True, False, "")
        End If
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub rbPrintRequisition_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrintRequisition.ItemClick
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        SaveChanges()
        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        ' Prints the current record as a requisition, whatever its DocType.
        PrintRequisition(dr.Item("UniqueID"), True, False, False, "")
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub rbPrintRFQ_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrintRFQ.ItemClick
        If Me.bsPurchase.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        SaveChanges()
        Dim dr As System.Data.DataRowView = Me.bsPurchase.Current
        ' Prints a quotation request for the current record, whatever its DocType.
        PrintQuotationRequest(dr.Item("UniqueID"), True, False, False, "")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbFaxCoverSheet_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbFaxCoverSheet.ItemClick
        frmFaxCover.ShowDialog()
        frmFaxCover.Dispose()
    End Sub

    Private Sub rbPrintEnvelope_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrintEnvelope.ItemClick
        frmPrintEnvelope.ShowDialog()
        frmPrintEnvelope.Dispose()
    End Sub
#End Region

#Region "Report Wizards"
    Private Sub rbReporWizard_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbReporWizard.ItemClick
        ' Sets up the shared wizard form for reporting: the sort group is labelled Group By, the
        ' date type is disabled and the PO type list starts at index 2.
        With frmPOWizard
            .groupSort.Text = "Group By"
            .cboDateType.Enabled = False
            .cboPOTypes.SelectedIndex = 2
            .lblReportName.Text = "     Purchasing Report Wizard"
        End With

        If frmPOWizard.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim PoTitle As String = InputBox("Enter a title for your report and click OK.", "Purchasing Report", "Purchasing Report")
            ' A blank or whitespace title, or a cancelled input box, skips the report.
            If Trim(PoTitle) <> "" Then
                Me.Cursor = Cursors.WaitCursor
                PurchasingReport(frmPOWizard.RRepSql, frmPOWizard.cboSortBy.SelectedIndex, PoTitle)
            End If
        End If
        ' The cursor reset and Dispose run on every path, including a cancelled wizard.
        Me.Cursor = Cursors.Default
        frmPOWizard.Dispose()
    End Sub

    ''' <summary>
    ''' The callers pass only 1 to 4, meaning a cutoff of today or 30, 60 or 90 days back. All four
    ''' produce a report titled "Back Orders Report".
    ''' </summary>
    Private Sub AgingReports(ByVal RptType As Short)
        Dim EndDate As Date
        Dim FilterString As String = ""
        Select Case RptType
            ' Today has no time of day, leaving midnight of the cutoff date.
            Case 1 : EndDate = Today
            Case 2 : EndDate = DateAdd(DateInterval.Day, -30, Today)
            Case 3 : EndDate = DateAdd(DateInterval.Day, -60, Today)
            Case 4 : EndDate = DateAdd(DateInterval.Day, -90, Today)
        End Select
        ' The escaped slashes keep literal "/" separators whatever the regional date separator is.
        ' The # literal is written month first, then day, then a four-digit year. Rows with Status
        ' below 3 that were ordered on or before the cutoff are kept, sorted by VendorReference.
        FilterString = "SELECT * FROM Purchase WHERE Status < 3 AND DateOrdered <= #" & Format(EndDate, "MM\/dd\/yyyy") & "# ORDER BY VendorReference"
        Me.Cursor = Cursors.WaitCursor
        AgingPOReport(FilterString, "Back Orders Report")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbRptAgingToday_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbRptAgingToday.ItemClick
        AgingReports(1)
    End Sub

    Private Sub rbRptAging30_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbRptAging30.ItemClick
        AgingReports(2)
    End Sub

    Private Sub rbRptAging60_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbRptAging60.ItemClick
        AgingReports(3)
    End Sub

    Private Sub rbRptAging90_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbRptAging90.ItemClick
        AgingReports(4)
    End Sub

    Private Sub rbPurchaseItemsReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPurchaseItemsReport.ItemClick
        ' LoadandConnect(1) prepares the dialog for the purchased-items report. The dialog's Tag
        ' and group index are passed on only when it returns OK.
        frmPOItemsRpt.LoadandConnect(1)
        If frmPOItemsRpt.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            POItemsReport(frmPOItemsRpt.Tag, frmPOItemsRpt.cboGroupBy.SelectedIndex, "Purchased Items Report")
        End If
        frmPOItemsRpt.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbReceivingReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbReceivingReport.ItemClick
        ' LoadandConnect(0) prepares the same dialog for the received-items report.
        frmPOItemsRpt.LoadandConnect(0)
        If frmPOItemsRpt.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            POReceivedReport(frmPOItemsRpt.Tag, frmPOItemsRpt.cboGroupBy.SelectedIndex, "Received Items Report")
        End If
        frmPOItemsRpt.Dispose()
        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region "Doc Mailers"
    Private Sub rbMailPurchaseOrder_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbMailPurchaseOrder.ItemClick
        ' These mailers use POuid rather than reading UniqueID from the current row, and they do
        ' not call SaveChanges first.
        If Me.bsPurchase.Count < 1 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        ' All three mailers write to the same PODoc.pdf in the temp path, so each overwrites the
        ' file left by the last one. The file path is then passed to the composer as the
        ' attachment.
        Dim FilePath As String = TempPath() & "\PODoc.pdf"
        PrintPurchaseOrder(POuid, False, False, False, FilePath)
        Dim email As New clsMail
        email.ShowComposer(POData.MainConnect, "", "New Purchase Order", "New Purchase Order attached", FilePath)
        email = Nothing
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub rbMainRequisition_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbMainRequisition.ItemClick
        If Me.bsPurchase.Count < 1 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim FilePath As String = TempPath() & "\PODoc.pdf"
        ' Renders the document as a requisition, whatever its DocType.
        PrintRequisition(POuid, False, False, False, FilePath)
        Dim email As New clsMail
        email.ShowComposer(POData.MainConnect, "", "New Purchase Requestion", "New Purchase Requisition ready for your review", FilePath)
        email = Nothing
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub rbMailOuote_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbMailOuote.ItemClick
        If Me.bsPurchase.Count < 1 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        Dim FilePath As String = TempPath() & "\PODoc.pdf"
        ' Renders a quotation request PDF, which is then attached to the message the same way.
        PrintQuotationRequest(POuid, False, False, False, FilePath)
        Dim email As New clsMail
        email.ShowComposer(POData.MainConnect, "", "Request for Quatation", "New Quotation request ready for your review", FilePath)
        email = Nothing
        Me.Cursor = Cursors.Default
    End Sub
#End Region

End Class
