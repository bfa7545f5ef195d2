' Connects the contact editor's ribbon items, lookup buttons and grid navigators to actions on the
' current row of bsContacts. Most editing handlers first check Rt_Edit and call NotAllowed and
' stop when it is False. Title and state pickers from zalsaRex.clsLookups write their choice back
' into form controls. Documents, notes and special fields go through drabeRex.clsDocs, using
' module number 6000 to tie records to contacts. Copy and paste share the CopyRec array, and the
' report handlers build SQL text that RptContactList or RptPhoneList runs.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Environment
Imports FNC = Contacts.modGeneralFunctions
Imports DEV = DevExpress.Utils
Imports System.IO
Imports DevExpress.XtraLayout

Partial Public Class frmMainContacts
  Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Contact Save"

#End Region

#Region "Look-up Images"

  ''' <summary>
  ''' Opens the quick lookup for the Contact_Title list. On OK the chosen text goes into the primary
  ''' title combo, and both title combos are refilled so each shows any entry added or changed
  ''' inside the lookup.
  ''' </summary>
  Private Sub btnContactTitle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnContactTitle.Click
    If Rt_Edit = False Then
      NotAllowed()
      Exit Sub
    End If
    Dim tLook As New zalsaRex.clsLookups ' LookUps

    If tLook.ShowQuick(MainConnect, Contact_Title, "Contact Titles", False, False) = DialogResult.OK Then
      cboContactTitle.Text = tLook.qwkText
      FillQuickCombo(cboContactTitle, Contact_Title, False)
      FillQuickCombo(cboAltContactTitle, Contact_Title, False)
    End If
    tLook = Nothing
  End Sub

  ''' <summary>
  ''' Same lookup as the primary title button, but the result goes into the alternate combo. Both
  ''' combos are still refilled because they draw on the same Contact_Title list.
  ''' </summary>
  Private Sub btnAltContactTitle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAltContactTitle.Click
    If Rt_Edit = False Then
      NotAllowed()
      Exit Sub
    End If
    Dim tLook As New zalsaRex.clsLookups ' LookUps

    If tLook.ShowQuick(MainConnect, Contact_Title, "Contact Titles", False, False) = DialogResult.OK Then
      cboAltContactTitle.Text = tLook.qwkText
      FillQuickCombo(cboContactTitle, Contact_Title, False)
      FillQuickCombo(cboAltContactTitle, Contact_Title, False)
    End If
    tLook = Nothing
  End Sub

  ''' <summary>
  ''' Shows the state picker and copies recState into the mailing state only on OK, so Cancel leaves
  ''' the field as it was.
  ''' </summary>
  Private Sub btnSelectState_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectState.Click
    If Rt_Edit = False Then
      NotAllowed()
      Exit Sub
    End If
    Dim tLook As New zalsaRex.clsLookups ' LookUps

    If tLook.ShowStates = DialogResult.OK Then
      txtState.Text = tLook.recState
    End If
    tLook = Nothing
  End Sub

  ''' <summary>
  ''' Same state picker, writing into the billing state field instead.
  ''' </summary>
  Private Sub btnBillState_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBillState.Click
    If Rt_Edit = False Then
      NotAllowed()
      Exit Sub
    End If
    Dim tLook As New zalsaRex.clsLookups ' LookUps

    If tLook.ShowStates = DialogResult.OK Then
      txtBillState.Text = tLook.recState
    End If
  End Sub
  'Check if reference in the file
  Private Sub btnCheckReference_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCheckReference.Click
    ' The empty check comes first so bsContacts.Current is never read when no row is loaded.
    If bsContacts.Count < 1 Then Exit Sub
    If Rt_Edit = False Then
      NotAllowed()
      Exit Sub
    End If

    Dim CRow As DataRowView = bsContacts.Current
    Dim Ref As String = Trim(Me.txtReference.Text)
    If Ref = "" Then
      MessageBox.Show("There is no 'Reference' entered to test against. Action aborted.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
      Exit Sub
    End If
    Dim wrkUnique As Boolean
    ' The current row's ContactCnt is passed along with the trimmed reference, and the Boolean
    ' result picks which message box is shown.
    wrkUnique = UniqueReference(Ref, CRow("ContactCnt"), True)
    If wrkUnique = True Then
      MessageBox.Show("The 'Reference' is unique. No other matches were found.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
    Else
      MessageBox.Show("WARNING: The 'Reference' is NOT unique. One or more matches were found.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)

    End If

  End Sub
  ''' <summary>
  ''' Builds a reference from the cleaned company name plus a five-digit counter and keeps the first
  ''' candidate that UniqueReference accepts for this ContactCnt.
  ''' </summary>
  Private Sub btnAutoReference_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAutoReference.Click
    If Rt_Edit = False Then
      NotAllowed()
      Exit Sub
    End If

    ' The user is asked only when a reference already exists. Both No and Cancel keep the old
    ' value.
    If Trim(Me.txtReference.Text) <> "" Then
      If MessageBox.Show("Do you want to overwrite the existing Reference with a new one?", "Replace Reference", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> DialogResult.Yes Then
        Exit Sub
      End If
    End If

    ' This check runs after the overwrite prompt, so with no rows loaded the user can be asked and
    ' the handler still quits without writing anything.
    If bsContacts.Count < 1 Then Exit Sub
    HasChanges = True

    Dim CRow As DataRowView = bsContacts.Current
    Dim wrkCnt As Integer = CRow("ContactCnt")
    Dim wrkDefault As String = ""
    Dim wCtr As Integer = 0
    Dim wrkCtr As String
    Dim wrkRef As String

    ' Create a default code based on Company + 5 digit sequential number
    wrkDefault = CleanReference(Me.txtCompany.Text)
    wCtr = 0

    ' The counter starts at 1. For a cleaned company of "ACME" the first candidate is "ACME00001",
    ' then "ACME00002", and so on until one is unique. If "ACME99999" is taken, one more pass
    ' builds "ACME100000", the counter then exceeds 99999 and the loop ends. That last candidate
    ' is written whether or not it was unique.
    While (1 = 1)
      wCtr += 1
      wrkCtr = Format(wCtr, "00000")
      wrkRef = wrkDefault & wrkCtr
      If UniqueReference(wrkRef, wrkCnt, False) = True Then Exit While
      If wCtr > 99999 Then
        Exit While
      End If
    End While
    Me.txtReference.Text = wrkRef
  End Sub

#End Region

#Region "Lookup List"

  Private Sub rbContactLookup_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbContactLookup.ItemClick
    Dim look As New clsLookups
    ' The result is compared with 1, which is the numeric value of DialogResult.OK.
    If look.ShowVendors(MainConnect, False, False) = 1 Then
      ' The lookup returns the chosen contact's ContactCnt. That value is used to move to the
      ' matching row.
      bsContacts.Position = bsContacts.Find("ContactCnt", look.recUID)
    End If
  End Sub

#End Region

#Region "Documents"
  ''' <summary>
  ''' Public entry so code outside the form can open the same document list as the ribbon button.
  ''' </summary>
  Public Sub OpenDocuments()
    ShowDocuments()
  End Sub
  Private Sub rbDocuments_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDocuments.ItemClick
    ShowDocuments()
  End Sub

  Private Sub ShowDocuments()
    Dim tDocs As New drabeRex.clsDocs
    ' 6000 is the module number this file uses for contact documents and special fields. The
    ' remaining arguments are passed as empty strings and False.
    tDocs.ShowDocs(MainConnect, 6000, "", False, "", "")
    tDocs = Nothing
  End Sub
#End Region

#Region "Ribbon Actions - Sort"

  ''' <summary>
  ''' Reloads the data and then sets a filter that keeps every row with a non-negative ContactType.
  ''' This replaces any single-type filter, but rows whose ContactType is negative or null stay
  ''' hidden.
  ''' </summary>
  Private Sub rbDefaultSort_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDefaultSort.ItemClick
    RefreshData()
    bsContacts.Filter = "ContactType >= 0"
  End Sub

  Private Sub rbFilterVendors_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterVendors.ItemClick
    ' Each type filter replaces the whole Filter string, so the filters never stack. They act on
    ' the rows already loaded and do not reload data.
    bsContacts.Filter = "ContactType = 0"
  End Sub

  Private Sub rbFilterContractors_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterContractors.ItemClick
    bsContacts.Filter = "ContactType = 1"
  End Sub

  Private Sub rbFilterGeneral_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterGeneral.ItemClick
    bsContacts.Filter = "ContactType = 2"
  End Sub

#End Region

#Region "Ribbon Actions - Copy/Paste"
  Private Sub rbCopyContact_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCopyContact.ItemClick
    If Rt_Edit = False Then
      NotAllowed()
      Exit Sub
    End If
    ' CopyRec is shared with rbPasteContact_ItemClick. All 21 slots are cleared first so nothing
    ' from an earlier copy survives, then slots 0 to 15 are filled. A null column leaves its slot
    ' as an empty string.
    Dim x As Short = 0
    If bsContacts.Count > 0 Then
      Dim CRow As DataRowView = bsContacts.Current

      For x = 0 To 20
        CopyRec(x) = ""
      Next
      If IsDBNull(CRow("Company")) = False Then CopyRec(0) = CRow("Company")
      If IsDBNull(CRow("Account")) = False Then CopyRec(1) = CRow("Account")
      If IsDBNull(CRow("Website")) = False Then CopyRec(2) = CRow("Website")
      ' ContactType is numeric, so it is stored as text here and turned back into a number by Val
      ' when pasted.
      If IsDBNull(CRow("ContactType")) = False Then CopyRec(3) = CRow("ContactType").ToString
      If IsDBNull(CRow("Address1")) = False Then CopyRec(4) = CRow("Address1")
      If IsDBNull(CRow("Address2")) = False Then CopyRec(5) = CRow("Address2")
      If IsDBNull(CRow("City")) = False Then CopyRec(6) = CRow("City")
      If IsDBNull(CRow("State")) = False Then CopyRec(7) = CRow("State")
      If IsDBNull(CRow("Zip")) = False Then CopyRec(8) = CRow("Zip")
      If IsDBNull(CRow("Country")) = False Then CopyRec(9) = CRow("Country")
      If IsDBNull(CRow("ContactName")) = False Then CopyRec(10) = CRow("ContactName")
      If IsDBNull(CRow("ContactTitle")) = False Then CopyRec(11) = CRow("ContactTitle")
      If IsDBNull(CRow("ContactEmail")) = False Then CopyRec(12) = CRow("ContactEmail")
      If IsDBNull(CRow("BusinessPhone")) = False Then CopyRec(13) = CRow("BusinessPhone")
      If IsDBNull(CRow("Extension")) = False Then CopyRec(14) = CRow("Extension")
      If IsDBNull(CRow("FaxNumber")) = False Then CopyRec(15) = CRow("FaxNumber")
    End If
  End Sub

  ''' <summary>
  ''' Writes only slots that are not blank after trimming, so an empty or null field in the copied
  ''' contact never overwrites a value in the target row.
  ''' </summary>
  Private Sub rbPasteContact_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPasteContact.ItemClick
    If Rt_Edit = False Then
      NotAllowed()
      Exit Sub
    End If
    If bsContacts.Count > 0 Then
      Dim CRow As DataRowView = bsContacts.Current

      If Trim(CopyRec(0)) <> "" Then CRow("Company") = CopyRec(0)
      If Trim(CopyRec(1)) <> "" Then CRow("Account") = CopyRec(1)
      If Trim(CopyRec(2)) <> "" Then CRow("WebSite") = CopyRec(2)
      ' Val turns the stored text back into a number, for example "2" becomes 2.
      If Trim(CopyRec(3)) <> "" Then CRow("ContactType") = Val(CopyRec(3))
      If Trim(CopyRec(4)) <> "" Then CRow("Address1") = CopyRec(4)
      If Trim(CopyRec(5)) <> "" Then CRow("Address2") = CopyRec(5)
      If Trim(CopyRec(6)) <> "" Then CRow("City") = CopyRec(6)
      If Trim(CopyRec(7)) <> "" Then CRow("State") = CopyRec(7)
      If Trim(CopyRec(8)) <> "" Then CRow("Zip") = CopyRec(8)
      If Trim(CopyRec(9)) <> "" Then CRow("Country") = CopyRec(9)
      If Trim(CopyRec(10)) <> "" Then CRow("ContactName") = CopyRec(10)
      If Trim(CopyRec(11)) <> "" Then CRow("ContactTitle") = CopyRec(11)
      If Trim(CopyRec(12)) <> "" Then CRow("ContactEmail") = CopyRec(12)
      If Trim(CopyRec(13)) <> "" Then CRow("BusinessPhone") = CopyRec(13)
      If Trim(CopyRec(14)) <> "" Then CRow("Extension") = CopyRec(14)
      If Trim(CopyRec(15)) <> "" Then CRow("FaxNumber") = CopyRec(15)
    End If
  End Sub

#End Region

#Region "Ribbon Actions - Notes"
  ''' <summary>
  ''' Opens the rich-text editor on the current Notes value, titled with the company name when one
  ''' exists. The Notes column is replaced only when the editor returns OK. The wait cursor stays on
  ''' while the editor is open.
  ''' </summary>
  Private Sub rbContactNotes_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbContactNotes.ItemClick
    If bsContacts.Count > 0 Then
      Me.Cursor = Cursors.WaitCursor
      Dim bRow As DataRowView = bsContacts.Current
      Dim tDocs As New drabeRex.clsDocs
      Dim wrkNotes As String = ""
      If IsDBNull(bRow("Notes")) = False Then wrkNotes = bRow("Notes")
      Dim wrkTitle As String = "Contact Notes"
      If IsDBNull(bRow("Company")) = False Then wrkTitle = "Notes for: " & bRow("Company")
      If tDocs.ShowRTFEditor(wrkNotes, True, wrkTitle, "") = DialogResult.OK Then
        bRow("Notes") = tDocs.RichText
      End If
      tDocs = Nothing
      Me.Cursor = Cursors.Default
    End If
  End Sub

#End Region

#Region "Ribbon Actions - Print"
  ''' <summary>
  ''' The print handlers differ only in the two flags passed to PrintContact. Preview passes True as
  ''' the second argument, Print passes False twice, and Quick Print passes True as the third
  ''' argument.
  ''' </summary>
  Public Sub PreviewContact()

    PrintContact(Contactuid, True, False)
  End Sub
  Private Sub rbPrintPreview_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
    PrintContact(Contactuid, True, False)
  End Sub

  Private Sub rbPrintContact_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintContact.ItemClick
    PrintContact(Contactuid, False, False)
  End Sub

  Private Sub rbQuickPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbQuickPrint.ItemClick

    PrintContact(Contactuid, False, True)

  End Sub


#End Region

#Region "Ribbon Actions - Envelope"
  ''' <summary>
  ''' Fills the return block from CompanyInformation and the recipient block from ContactAddress for
  ''' Contactuid. The remittance handler below passes True instead of False. The dialog is disposed
  ''' after it closes, so each use gets a fresh default instance of frmPrintEnvelope.
  ''' </summary>
  Public Sub MailEnvelope()
    If bsContacts.Count > 0 Then
      Dim cRow As DataRowView = bsContacts.Current
      With frmPrintEnvelope
        .memoReturn.Text = CompanyInformation(False, True, True)
        .memoVendor.Text = ContactAddress(Contactuid, False)
        .ShowDialog()
        .Dispose()
      End With
    End If
  End Sub
  Private Sub rbEnvelopeMail_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEnvelopeMail.ItemClick
    MailEnvelope()
  End Sub

  Private Sub rbEnvelopeRemittance_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEnvelopeRemittance.ItemClick
    If bsContacts.Count > 0 Then
      Dim cRow As DataRowView = bsContacts.Current
      With frmPrintEnvelope
        .memoReturn.Text = CompanyInformation(False, True, True)
        .memoVendor.Text = ContactAddress(Contactuid, True)
        .ShowDialog()
        .Dispose()
      End With
    End If
  End Sub

#End Region

#Region "Ribbon Actions - Report"

  ''' <summary>
  ''' Lists every contact ordered by company. PrintContactList below runs the same report ordered by
  ''' contact name.
  ''' </summary>
  Private Sub AddressReport()
    Me.Cursor = Cursors.WaitCursor
    Dim tSql As String = "SELECT * FROM Contacts ORDER BY Company"
    RptContactList(tSql, "Contact List")
    Me.Cursor = Cursors.Default
  End Sub

  Private Sub rbRptAddressCompany_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptAddressCompany.ItemClick
    AddressReport()
  End Sub

  Public Sub PrintContactList()
    Me.Cursor = Cursors.WaitCursor
    Dim tSql As String = "SELECT * FROM Contacts ORDER BY ContactName"
    RptContactList(tSql, "Contact List")
    Me.Cursor = Cursors.Default
  End Sub
  Private Sub rbRptAddressContact_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptAddressContact.ItemClick
    PrintContactList()
  End Sub

  ''' <summary>
  ''' frmContactGroups returns the selected GroupCnt in btnSelect.Tag and the group name in its own
  ''' Tag, which becomes the report title. The query joins Contacts_Assign to Contacts for that
  ''' group. Because wrkGroup is an Integer, only a number is put into the WHERE clause.
  ''' </summary>
  Private Sub rbGroupAddresses_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGroupAddresses.ItemClick
    If frmContactGroups.ShowDialog = DialogResult.OK Then
      Dim wrkGroup As Integer = frmContactGroups.btnSelect.Tag
      Dim wrkTitle As Object = "Group: " + frmContactGroups.Tag
      Dim tSql As String = "SELECT Contacts_Assign.*, Contacts.*, Contacts.Company as Company,"
      tSql &= "Contacts.ContactCnt as Contactuid FROM Contacts_Assign INNER JOIN Contacts ON Contacts_Assign.ContactCnt = "
      tSql &= "Contacts.ContactCnt WHERE Contacts_Assign.GroupCnt = " & wrkGroup.ToString & " ORDER BY Contacts.Company"
      Me.Cursor = Cursors.WaitCursor
      RptContactList(tSql, wrkTitle)
      Me.Cursor = Cursors.Default
      frmContactGroups.Dispose()
    End If

  End Sub

  ''' <summary>
  ''' Same group selection and query as the address report, but the rows go to the phone list
  ''' report.
  ''' </summary>
  Private Sub rbGroupPhones_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGroupPhones.ItemClick
    If frmContactGroups.ShowDialog = DialogResult.OK Then
      Dim wrkGroup As Integer = frmContactGroups.btnSelect.Tag
      Dim wrkTitle As Object = "Group: " + frmContactGroups.Tag
      Dim tSql As String = "SELECT Contacts_Assign.*, Contacts.*, Contacts.Company as Company,"
      tSql &= "Contacts.ContactCnt as Contactuid FROM Contacts_Assign INNER JOIN Contacts ON Contacts_Assign.ContactCnt = "
      tSql &= "Contacts.ContactCnt WHERE Contacts_Assign.GroupCnt = " & wrkGroup.ToString & " ORDER BY Contacts.Company"
      Me.Cursor = Cursors.WaitCursor
      RptPhoneList(tSql, wrkTitle)
      Me.Cursor = Cursors.Default
      frmContactGroups.Dispose()
    End If

  End Sub


  ''' <summary>
  ''' Phone list of all contacts ordered by company.
  ''' </summary>
  Private Sub rbRptPhonebyCompany_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptPhonebyCompany.ItemClick
    Me.Cursor = Cursors.WaitCursor
    Dim tSql As String = "SELECT * FROM Contacts ORDER BY Company"
    RptPhoneList(tSql, "Contact Phone List")
    Me.Cursor = Cursors.Default
  End Sub

  ''' <summary>
  ''' Phone list of all contacts ordered by contact name.
  ''' </summary>
  Private Sub rbRptPhonebyContact_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptPhonebyContact.ItemClick
    Me.Cursor = Cursors.WaitCursor
    Dim tSql As String = "SELECT * FROM Contacts ORDER BY ContactName"
    RptPhoneList(tSql, "Contact Phone List")
    Me.Cursor = Cursors.Default
  End Sub


#End Region

#Region "Ribbon Actions - Exit"
  ''' <summary>
  ''' On Error Resume Next means an error raised inside SaveChanges does not stop the form from
  ''' closing.
  ''' </summary>
  Private Sub rbExit_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExit.ItemClick
    On Error Resume Next
    Dim Msg As String = "Would like to save any changes prior to existing?"
    Dim Result As Short

    Result = MessageBox.Show(Msg, "Exit Module", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
    ' The result is checked as numbers. 2 is Cancel, which keeps the form open. 6 is Yes, which
    ' saves first. No (7) closes without saving.
    If Result = 2 Then Exit Sub
    If Result = 6 Then
      SaveChanges()
    End If
    Me.Close()
  End Sub

#End Region

#Region "Open Email"
  ''' <summary>
  ''' Builds a mailto URI from the trimmed alternate address and hands it to LaunchApp. A blank
  ''' address does nothing.
  ''' </summary>
  Private Sub btnAltEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAltEmail.Click
    If Trim(txtAltEmail.Text) <> "" Then
      Dim tEmail As String = "MailTo:" & Trim(txtAltEmail.Text)
      LaunchApp(tEmail)
    End If
  End Sub
#End Region

#Region "Ribbon Actions"
  ''' <summary>
  ''' New-record creation goes through dataActions with the "AddNew" key.
  ''' </summary>
  Private Sub rbAddNew_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick
    dataActions("AddNew")
  End Sub

  Private Sub rvSaveChanges_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rvSaveChanges.ItemClick
    If Rt_Edit = False Then
      NotAllowed()
      Exit Sub
    End If

    SaveChanges()
  End Sub
#End Region

#Region "Open Linked Contact"
  ''' <summary>
  ''' Moves the main contact list to the linked child by looking up its ContactCnt among the loaded
  ''' contacts.
  ''' </summary>
  Private Sub btnOpenLink_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenLink.Click
    If bsLinks.Count > 0 Then
      Dim uRow As DataRowView = bsLinks.Current
      Dim wrkUID As Integer = uRow("ChildID")

      bsContacts.Position = bsContacts.Find("ContactCnt", wrkUID)
    End If
  End Sub

#End Region

#Region "Linked Contacts"
  Private Sub dataLinks_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataLinks.ButtonClick
    If bsContacts.Count < 1 Then Exit Sub
    ' Setting Handled stops the navigator's own removal so RemoveLinkedContact does the work
    ' instead.
    If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
      e.Handled = True
      RemoveLinkedContact()
    ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then

      ' EndEdit pushes any pending grid edit into the Rec_Links table before the adapter writes
      ' it. An error is shown, and the handler does not throw.
      Try
        bsLinks.EndEdit()
        taRec_Links.Update(Me.MCMainDataSet.Rec_Links)
      Catch ex As Exception
        MessageBox.Show(ex.Message, "Save Linked Asset Error",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
    End If

  End Sub
#End Region

#Region "Open Special Fields"

  Private Sub rbSpecialFieldsList_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialFieldsList.ItemClick
    Dim tDocs As New drabeRex.clsDocs
    tDocs.ShowSpecialList(MainConnect, 6000)
    tDocs = Nothing
  End Sub

  Private Sub rbSpecialFieldsCurrent_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialFieldsCurrent.ItemClick
    If bsSpecial.Count > 0 Then
      Dim uRow As DataRowView = bsSpecial.Current
      Dim wrkUID As Integer = uRow("UniqueID")
      Dim tDocs As New drabeRex.clsDocs
      If tDocs.SpecialFieldsCurrent(MainConnect, wrkUID) = DialogResult.OK Then
        RefreshSpecial()
      End If
      tDocs = Nothing
    End If
  End Sub
#End Region

#Region "Special Fields"
  Private Sub dataSpecial_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataSpecial.ButtonClick
    If bsContacts.Count < 1 Then Exit Sub
    ' On No, Handled cancels the navigator's delete. On Yes, the built-in removal goes ahead and
    ' reaches the database only when EndEdit later runs SaveSpecials.
    If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then

      If MessageBox.Show("Do you want to remove the selected Special record?", "Delete Record",
             MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
        e.Handled = True
        Exit Sub
      End If
    ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
      ' The navigator's blank append is replaced by the add-special dialog for the current
      ' contact.
      e.Handled = True
      NewSpecialFields(True)
    ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
      SaveSpecials()
    End If
  End Sub

  ''' <summary>
  ''' EndEdit must run before Update so that an edit still open in the grid is included in what the
  ''' adapter writes.
  ''' </summary>
  Private Sub SaveSpecials()
    If Me.bsSpecial.Count > 0 Then
      Try
        Me.bsSpecial.EndEdit()
        Me.taSpecial.Update(Me.MCMainDataSet.Special)
      Catch ex As Exception
        MessageBox.Show(ex.Message, "Save Specials Error",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
    End If
  End Sub

  ''' <summary>
  ''' Reloads the whole Special table, then narrows the view to this module and contact. For
  ''' ContactCnt 42 the filter is "ModuleNo = 6000 AND ParentID = 42".
  ''' </summary>
  Private Sub RefreshSpecial()
    If Me.bsContacts.Count > 0 Then
      Dim cRow As DataRowView = Me.bsContacts.Current
      Dim wUid As Integer = cRow("ContactCnt")
      Me.taSpecial.Fill(Me.MCMainDataSet.Special)
      Me.bsSpecial.Filter = "ModuleNo = 6000 AND ParentID = " & cRow("ContactCnt").ToString
    End If
  End Sub


  ''' <summary>
  ''' Reads bsContacts.Current without its own count check. The navigator handler that calls it has
  ''' already returned when there are no contacts. After a successful add, the specials view is
  ''' refilled.
  ''' </summary>
  Private Sub NewSpecialFields(Optional ByVal AddRec As Boolean = True)
    Dim cRow As DataRowView = Me.bsContacts.Current
    Dim wUid As Integer = cRow("ContactCnt")
    Dim tDocs As New drabeRex.clsDocs
    If tDocs.ShowAddSpecial(MainConnect, 6000, wUid) = DialogResult.OK Then
      RefreshSpecial()
    End If
  End Sub

  ''' <summary>
  ''' Prompts with the item's current caption. A blank answer, which is also what InputBox returns
  ''' on Cancel, leaves the label unchanged. Otherwise the caption is cut to its first 25
  ''' characters. Nothing happens when no special records are loaded.
  ''' </summary>
  Private Sub ReassignUserField(ByVal lbl As LayoutControlItem)
    If bsSpecial.Count < 1 Then Exit Sub
    Dim wrkText As String = lbl.Text
    Dim wrkCaption As String = InputBox("Edit the user field and then click OK.", "Edit Field", wrkText, -1, -1)
    If Trim(wrkCaption) <> "" Then
      lbl.Text = Mid(wrkCaption, 1, 25)
    End If
  End Sub
#End Region
End Class
