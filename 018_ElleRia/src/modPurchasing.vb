Imports System.IO
Imports System.Data.OleDb
Imports DevExpress.BarCodes
Imports DevExpress.XtraEditors

''' <summary>
''' Holds the purchasing module's shared state and helper routines. MainStartup reads the command
''' line, resolves a string of '0'/'1' right flags and turns it into the public Rt_ Boolean flags
''' that forms read and that SetDataNavigator applies. The other routines each open their own OleDb
''' connection or data adapter against POData.POConnect, POData.MainConnect or connMain, run one
''' query, and either return a formatted string or value or write one row back through an
''' OleDbCommandBuilder. Most of them report failures in a MessageBox and return a fallback such as
''' "", " ", -1, 0, False or "Error" instead of throwing. Purchase numbers come from the NextPO
''' counter in POSetup, checked against existing Purchase rows by UniquePO. Receiving, movement and
''' cost routines update Inventory, Parts_Move and Parts_Costs, and SaveAssetHistory writes a text
''' summary of a purchase into EquipLog.
''' </summary>
Module modPurchasing
#Region "Declarations"
    'These are administrative variables used by the application
    Public ModuleNo As Object = 7000
    ''' <summary>
    ''' User id taken from the seventh character onward of the command line; it stays Nothing when
    ''' the command line has six characters or fewer.
    ''' </summary>
    Public strUserUid As String
    ''' <summary>
    ''' One character per right, read by position in AssignModuleRights (positions 1 and 4 through
    ''' 17). Only a '0' revokes a right. Starting as twenty zeros means that a launch which never
    ''' replaces this string ends with every Rt_ flag False.
    ''' </summary>
    Public UserModRights As String = StrDup(20, "0")
    ''' <summary>
    ''' Set True only when the user id is exactly "DemoMode"; "FullRights" grants the same flags
    ''' without setting it.
    ''' </summary>
    Public DemoMode As Boolean = False
    Public AllowUpdate As Boolean = True

    ''' <summary>
    ''' Every Rt_ flag starts True, and AssignModuleRights only ever sets flags to False. Any code
    ''' that reads them before MainStartup has run therefore sees full rights.
    ''' </summary>
    Public Rt_Admin As Boolean = True
    Public Rt_Edit As Boolean = True
    Public Rt_New As Boolean = True
    Public Rt_Delete As Boolean = True
    Public Rt_Print As Boolean = True
    Public Rt_Reports As Boolean = True
    Public Rt_Grid As Boolean = True
    Public Rt_Setup As Boolean = True
    Public Rt_Status As Boolean = True
    Public Rt_User As Boolean = True

    Public Rt_Budget As Boolean = True
    Public Rt_Approve As Boolean = True
    Public Rt_Receive As Boolean = True

    Public Rt_Docs As Boolean = True
    Public Rt_Mail As Boolean = True

    'This is the default From address for sending emails
    Public MailFrom As String = "purchasing@mail.example"


#End Region

#Region "Administrative Procedures"
    ''' <summary>
    ''' Must run before any form relies on the Rt_ flags; it is the only routine here that replaces
    ''' UserModRights and calls AssignModuleRights.
    ''' </summary>
    Public Sub MainStartup()
        'Let's set our admin settings if need be
        GetMCSet()

        ' Stays empty when no command line was passed. In VB string comparison Nothing equals "",
        ' so the test below is true only for a non-empty command line.
        Dim UAccess As String = ""

        'Get our user mod rights
        If Command() <> Nothing Then
            ' Surrounding spaces are trimmed, so the character positions used below count from the
            ' first non-blank character.
            UAccess = Trim(Command())
        End If

        ' The three tests are joined with And, so the module ends here only when the trimmed
        ' command line is empty; for an empty string the other two tests are then also true.
        If Trim(UAccess) = "" And Mid(UAccess, 1, 5) <> "05496" And UAccess <> "WelriTia" Then
            Dim Msg, Title As String
            Msg = "Illegal execution of application module. Module will now end." + vbCrLf + vbCrLf
            Msg = Msg + "Modules can only be launched from within the application itself."
            Title = "Bad Startup"   ' Define title.
            ' End follows this message and stops the whole process at once, without running form
            ' closing events.
            MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If

            ' The first six characters are a prefix and the user id starts at character 7. For
            ' example, six prefix characters followed by "user01" yield strUserUid "user01". With
            ' six or fewer characters the rights stay at their all-zero default.
            If Len(UAccess) > 6 Then
                strUserUid = Trim(Mid$(UAccess, 7, Len(UAccess)))

                If Trim(strUserUid) <> "" Then
                    'We are going to assign rights to user
                    'either because of demomode or user mode
                    If strUserUid = "DemoMode" Or strUserUid = "FullRights" Then
                        ' Both special ids set all twenty positions to '1', so AssignModuleRights
                        ' leaves every Rt_ flag True.
                        UserModRights = StrDup(20, "1")

                        If strUserUid = "DemoMode" Then
                            DemoMode = True
                        End If
                    Else
                        Try
                            ' Rights for any other user come from selveZa.clsModules for the
                            ' Purchasing module number. Any exception ends the application, so the
                            ' module never runs with rights it failed to load.
                            Dim cMod As New selveZa.clsModules
                            UserModRights = cMod.GetModuleRights(strUserUid, selveZa.clsModules.ModuleNo.Purchasing, "")
                            cMod = Nothing
                        Catch ex As Exception
                            Dim msg1, Title1 As String
                            msg1 = "The module encountered an error and will now close." + vbCrLf + vbCrLf
                            msg1 += ex.Message
                            Title1 = "Module Startup"   ' Define title.
                            MessageBox.Show(msg1, Title1, MessageBoxButtons.OK, MessageBoxIcon.Error)

                            End
                        End Try
                    End If
                End If
            End If

        ' Reached on every path that does not end, including a blank strUserUid; in that case the
        ' all-zero default denies everything.
        AssignModuleRights()

    End Sub

    ''' <summary>
    ''' Mid$ returns "" past the end of a short string, and "" is not "0". A rights string too short
    ''' for a position therefore leaves that flag True.
    ''' </summary>
    Private Sub AssignModuleRights()
        Dim rts As String = UserModRights

        ' Position 1 is the admin flag. When it is anything but '0', positions 4 to 17 are not
        ' examined and every flag keeps its True default.
        If Mid$(rts, 1, 1) = "0" Then
            Rt_Admin = False
        End If

        'Only Check Individual Rights if Rt_Admin = False
        If Not Rt_Admin Then
            ' Example: with "0001000..." admin is off, position 4 is '1' so Rt_Edit stays True,
            ' and the '0' at positions 5 onward clears Rt_New, Rt_Delete and the rest.
            If Mid$(rts, 4, 1) = "0" Then
                Rt_Edit = False
            End If
            If Mid$(rts, 5, 1) = "0" Then
                Rt_New = False
            End If
            If Mid$(rts, 6, 1) = "0" Then
                Rt_Delete = False
            End If
            If Mid$(rts, 7, 1) = "0" Then
                Rt_Print = False
            End If
            If Mid$(rts, 8, 1) = "0" Then
                Rt_Reports = False
            End If
            If Mid$(rts, 9, 1) = "0" Then
                Rt_Grid = False
            End If
            If Mid$(rts, 10, 1) = "0" Then
                Rt_Setup = False
            End If
            If Mid$(rts, 11, 1) = "0" Then
                Rt_Status = False
            End If
            If Mid$(rts, 12, 1) = "0" Then
                Rt_User = False
            End If

            If Mid$(rts, 13, 1) = "0" Then
                Rt_Budget = False
            End If
            If Mid$(rts, 14, 1) = "0" Then
                Rt_Approve = False
            End If
            If Mid$(rts, 15, 1) = "0" Then
                Rt_Receive = False
            End If
            If Mid$(rts, 16, 1) = "0" Then
                Rt_Docs = False
            End If
            If Mid$(rts, 17, 1) = "0" Then
                Rt_Mail = False
            End If
        End If

        ' Without Rt_Edit, these six flags are cleared even if their own positions were '1'.
        ' Rt_Print, Rt_Reports, Rt_Status, Rt_User, Rt_Approve, Rt_Receive and Rt_Mail keep
        ' whatever value they already had.
        If Not Rt_Edit Then
            Rt_New = False
            Rt_Delete = False
            Rt_Grid = False
            Rt_Setup = False

            Rt_Budget = False
            Rt_Docs = False

        End If
    End Sub

    ''' <summary>
    ''' Controls the navigator's append, cancel, end-edit and remove buttons. sReadOnly hides all
    ''' four whatever the user's rights; otherwise each button follows Rt_New, Rt_Edit or Rt_Delete.
    ''' </summary>
    Public Sub SetDataNavigator _
        (ByVal DataNav As DataNavigator, _
        Optional ByVal sReadOnly As Boolean = False)
        If sReadOnly Then
            With DataNav.Buttons
                .Append.Visible = False
                .CancelEdit.Visible = False
                .EndEdit.Visible = False
                .Remove.Visible = False
            End With
        Else
            With DataNav.Buttons
                .Append.Visible = Rt_New
                .CancelEdit.Visible = Rt_Edit
                .EndEdit.Visible = Rt_Edit
                .Remove.Visible = Rt_Delete
            End With
        End If
    End Sub

    ''' <summary>
    ''' Only shows a message. It changes no flag and does not stop the caller, which must return on
    ''' its own after calling it.
    ''' </summary>
    Public Sub NotAllowed()
        Dim msg1, Title1 As String
        msg1 = "Sorry but you have not been granted the rights to use this feature."
        Title1 = "Action Denied"   ' Define title.
        MessageBox.Show(msg1, Title1, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
#End Region

    ''' <summary>
    ''' Builds one POSetup row of defaults in a new ZalroZaDataSet and inserts it through a command
    ''' builder. The result is True only when the second Try's Update completes. GetUserFields calls
    ''' this when POSetup has no row.
    ''' </summary>
    Public Function CreateBuySettings() As Boolean
        'Default Ship-To Text
        Dim tstr As String = "ABC Company" + vbCrLf
        tstr = tstr + "123 South Main Street" + vbCrLf
        tstr = tstr + "My City, MyState 90000" + vbCrLf
        tstr = tstr + "677-776-0132"

        'Default Purchase Order Comment Text
        Dim tstr2 As String = "Please include our Purchase Order Number "
        tstr2 = tstr2 + "on all invoices and other documents relating to "
        tstr2 = tstr2 + "this Purchase Order. "

        'Default Requisition Comment Text
        Dim tstr3 As String = "Approvals:" + vbCrLf + vbCrLf
        tstr3 = tstr3 + "__________   __________   __________"

        Dim tok As Boolean = False

        ' Colors are stored as ARGB integers. PurpleBlue holds LightBlue's value and is used as
        ' both the PO and the requisition back color.
        Dim c As Color = Color.LightBlue
        Dim PurpleBlue As Integer = c.ToArgb

        Dim d As Color = Color.LightGray
        Dim LightGray As Integer = d.ToArgb()

        tok = False

        Dim NewSet As New ZalroZaDataSet

        Dim nRow As DataRow
        nRow = NewSet.Tables.Item("POSetup").NewRow
        nRow.BeginEdit()
        Try
            With nRow
                ' The purchase counter starts at 1; NewPOID reads and advances this column.
                .Item("NextPO") = 1
                .Item("UsePOPrefix") = True
                .Item("UseISO") = False
                .Item("ISOReqs") = ""
                .Item("ISOPOs") = ""
                'new 2.0
                .Item("PrintLandscape") = False
                .Item("TaxRate") = 0
                '2.1a
                .Item("UseApproval") = False
                .Item("ShipTo") = tstr
                '2.4
                .Item("POComments") = tstr2
                .Item("ReqComments") = tstr3
                .Item("ApprovalText") = "Approval Signature __________________________"

                'Reporting feature
                .Item("UseEmail") = False
                .Item("PrintAcctInfo") = False
                .Item("PrintUnits") = False

                'budget tracking
                .Item("UseTaxes") = False
                'Print warning on duplicate Part No.
                .Item("WarnPrintDuplicates") = False

                'User fields
                .Item("User1") = "User Field 1"
                ' These four labels match the defaults GetUserFields falls back to, so a fresh
                ' setup row and a null column show the same text.
                .Item("User2") = "User Field 2"
                .Item("User3") = "User Field 3"
                .Item("User4") = "User Field 4"

                'PO printing options
                .Item("POOptions") = "000000000000000000000000"
                'Legacy Purchase Order Settings
                .Item("PODocStyle") = 0
                .Item("POBackColor") = PurpleBlue
                .Item("POOrientation") = 0
                .Item("POPrintLine1") = True
                .Item("POPrintLine2") = True
                .Item("POPrintLine3") = True
                .Item("POBorderVendor") = True
                .Item("POBorderItems") = True
                .Item("POBorderInfoLines") = True
                .Item("POUseColor") = True

                'Legacy Requisition Settings
                .Item("ReqBackColor") = PurpleBlue
                .Item("ReqOrientation") = 0
                .Item("ReqPrintUser") = False
                .Item("ReqUseBorders") = True
                .Item("ReqUseColor") = True
                .Item("QuoteUseColor") = True
                .Item("QuoteColor") = LightGray
            End With
            ' The row is added to the table only after EndEdit. If any column assignment throws,
            ' the row is never added and nothing is inserted.
            nRow.EndEdit()
            NewSet.Tables.Item("POSetup").Rows.Add(nRow)
        Catch ex As Exception
            tok = False
            MessageBox.Show(ex.Message, "Create PO Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Try
            Dim BuyConnect As String = POData.POConnect()

            Dim strSQL As String = "SELECT * FROM POSetup "
            Dim DataAdap As New OleDbDataAdapter(strSQL, BuyConnect)
            Dim CMB As New OleDbCommandBuilder(DataAdap)
            ' Only an INSERT is needed because the single new row has RowState Added.
            DataAdap.InsertCommand = CMB.GetInsertCommand

            DataAdap.Update(NewSet, "POSetup")

            ' AcceptChanges marks the row unchanged, so a later Update on this set would not
            ' insert it a second time.
            NewSet.AcceptChanges()
            tok = True

        Catch ex As Exception
            tok = False
            MessageBox.Show(ex.Message, "Create PO Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return tok

    End Function

    ''' <summary>
    ''' Returns the next free purchase number and moves POSetup.NextPO on; with RowBack the stored
    ''' counter goes one below the number tested instead of one above. Returns "Error" when the
    ''' setup row cannot be read or saved.
    ''' </summary>
    Public Function NewPOID(Optional RowBack As Boolean = False) As String
        Dim tstr As String = ""
        Dim strSQL As String = _
            "SELECT NextPO, SetupID, UsePOPrefix FROM POSetup"
        Dim DataAdap As New OleDbDataAdapter(strSQL, POData.POConnect)

        Dim NewSet As New ZalroZaDataSet
        Dim nRow As DataRow

        Try
            DataAdap.Fill(NewSet, "POSetup")
            ' Only the first POSetup row is used. An empty table makes Rows(0) throw, which ends
            ' in the Catch and the "Error" result.
            nRow = NewSet.Tables.Item("POSetup").Rows(0)

            Dim nn As Integer = 0

            Dim PID As Integer = CInt(nRow.Item("NextPO"))

            ' Tries up to four candidates, and each failed UniquePO check bumps PID by one. If all
            ' four are taken, the fourth candidate is still returned and nn is based on it.
            For TestCnt As Integer = 1 To 4
                If RowBack Then
                    ' nn is computed before this pass can bump PID, so after the loop it equals
                    ' the PID of the returned number plus or minus one.
                    nn = PID - 1
                Else
                    nn = PID + 1
                End If

                If nRow.Item("UsePOPrefix") = True Then
                    ' With the prefix, the number is a four-digit year-month taken from Now, a
                    ' dash, and PID padded to six digits; PID 41 gives the prefix followed by
                    ' "-000041". Without the prefix, PID 41 becomes "0000041".
                    tstr = Format(Now, "yyMM") + "-" + Format(PID, "000000")
                    ' Above 99999 the digits are used unpadded.
                    If PID > 99999 Then
                        tstr = Format(Now, "yyMM") + "-" + CStr(PID)
                    End If
                Else
                    tstr = Format(PID, "0000000")
                End If
                ' Passing ID -10 with no feedback makes UniquePO compare the candidate against
                ' every Purchase row whose UniqueID is not -10, without showing any message.
                If UniquePO(tstr, -10, False) Then
                    Exit For
                Else
                    PID += 1
                End If
            Next

            nRow.BeginEdit()
            ' Example: NextPO 41, the candidate built from 41 is free and RowBack is False, so
            ' that number is returned and NextPO is saved as 42. With RowBack True it is saved as
            ' 40.
            nRow.Item("NextPO") = nn
            nRow.EndEdit()

            ' The command builder derives the UPDATE from the SELECT, which must return a primary
            ' key or unique column of POSetup for GetUpdateCommand to succeed.
            Dim CmdUp As New OleDbCommandBuilder(DataAdap)

            ' A row that fails to update raises an exception instead of being skipped, so the
            ' Catch reports it.
            DataAdap.ContinueUpdateOnError = False
            DataAdap.UpdateCommand = CmdUp.GetUpdateCommand

            DataAdap.Update(NewSet, "POSetup")
            NewSet.AcceptChanges()
        Catch ex As Exception
            ' Callers must check for the literal "Error". On this path no valid number is produced
            ' and the counter change may not have been saved.
            tstr = "Error"
            MessageBox.Show(ex.Message, "New PO ID (Save)", _
                MessageBoxButtons.OK, MessageBoxIcon.Warning)


        End Try


        Return tstr
    End Function

    ''' <summary>
    ''' Returns Employees.Name for the id, or "" for a negative id, no match, an unopenable database
    ''' or a null name; CStr of DBNull throws and the Catch handles it.
    ''' </summary>
    Public Function EmployeeName(ByVal Employid As Integer) As String
        Dim tstr As String = "SELECT * FROM Employees WHERE EmployID = " + Employid.ToString()
        Dim tok As String = ""

        If Employid < 0 Then Return tok

        Dim AcctConnection As New OleDbConnection(POData.MainConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EmployeeName Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try

        Dim AcctCommand As New OleDbCommand(tstr, AcctConnection)

        ' ExecuteReader sits outside the Try, so an exception from the query itself reaches the
        ' caller rather than a message box.
        Dim AcctReader As OleDbDataReader = AcctCommand.ExecuteReader

        Try
            If AcctReader.HasRows Then
                AcctReader.Read()

                tok = CStr(AcctReader("Name"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function

    ''' <summary>
    ''' Builds a multi-line vendor block from one Contacts row in this order: Reference, Company,
    ''' optionally the contact name and a phone/fax line, Address1, a non-blank Address2, then City,
    ''' State and Zip on the last line with no trailing line break. Null columns are skipped.
    ''' </summary>
    Public Function VendorInfomation(ByVal Recuid As Integer, Optional ByVal IncludeContact As Boolean = False, Optional ByVal OmitReference As Boolean = False) As String
        Dim tstr As String = "SELECT * FROM Contacts WHERE ContactCnt = " + Recuid.ToString()
        Dim tok As String = ""

        If Recuid < 0 Then Return tok

        Dim AcctConnection As OleDbConnection
        Dim AcctCommand As OleDbCommand

        Dim AcctReader As OleDbDataReader

        tok = ""
        AcctConnection = New OleDbConnection(POData.MainConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "VendorInformation Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try

        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        AcctReader = AcctCommand.ExecuteReader

        Try
            If AcctReader.HasRows Then
                AcctReader.Read()

                'Reference
                If Not OmitReference Then
                    ' OmitReference drops only the first line. When it is shown, this assignment
                    ' starts tok, and the later lines are appended to it.
                    If Not IsDBNull(AcctReader.Item("Reference")) Then
                        tok = AcctReader("Reference") + vbCrLf
                    End If
                End If

                'Company
                If Not IsDBNull(AcctReader("Company")) Then
                    tok += AcctReader("Company") & vbCrLf
                End If

                'Contact
                If IncludeContact Then
                    If Not IsDBNull(AcctReader("ContactName")) Then
                        tok += AcctReader("ContactName") & vbCrLf
                    End If
                    ' With IncludeContact this line is appended even when both phone and fax are
                    ' null, which gives an empty line. With only a fax, the line starts with ",
                    ' Fax:".
                    Dim tlstr As String = ""

                    If Not IsDBNull(AcctReader("BusinessPhone")) Then
                        tlstr = "Phone: " & AcctReader("BusinessPhone")
                    End If
                    If Not IsDBNull(AcctReader("FaxNumber")) Then
                        tlstr += ", Fax: " & AcctReader("FaxNumber")
                    End If
                    tlstr += vbCrLf
                    tok += tlstr
                End If


                'Address 1
                If Not IsDBNull(AcctReader("Address1")) Then
                    tok += AcctReader("Address1") & vbCrLf
                End If

                'Address 2
                If Not IsDBNull(AcctReader("Address2")) Then
                    ' Address2 is skipped when null or only spaces, so no blank line appears in
                    ' the block.
                    If Trim(AcctReader("Address2")) <> "" Then
                        tok += AcctReader("Address2") & vbCrLf
                    End If
                End If

                'City State Zip
                If Not IsDBNull(AcctReader("City")) Then
                    ' City, State and Zip are each added only when not null, so a missing City
                    ' also drops its comma and a missing State drops its trailing space.
                    tok += AcctReader("City") + ", "
                End If

                If Not IsDBNull(AcctReader("State")) Then
                    tok += AcctReader("State") & " "
                End If

                If Not IsDBNull(AcctReader("Zip")) Then
                    tok += AcctReader("Zip")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Vendor Information Name", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function

    ''' <summary>
    ''' Returns Contacts.Company for the id, or a single space rather than "" when the id is
    ''' negative, nothing matches or the company is null. Callers that Trim the result get "".
    ''' </summary>
    Public Function VendorName(ByVal Recuid As Integer) As String
        Dim tstr As String = "SELECT * FROM Contacts WHERE ContactCnt = " + Recuid.ToString()
        Dim tok As String = " "

        If Recuid < 0 Then Return tok

        Dim AcctConnection As OleDbConnection
        Dim AcctCommand As OleDbCommand

        Dim AcctReader As OleDbDataReader

        AcctConnection = New OleDbConnection(POData.MainConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "VendorName Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try

        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        AcctReader = AcctCommand.ExecuteReader

        Try
            If AcctReader.HasRows Then
                AcctReader.Read()

                If Not IsDBNull(AcctReader.Item("Company")) Then
                    tok = CStr(AcctReader.Item("Company"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Vendor Information Name", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function

    ''' <summary>
    ''' Same lookup as VendorName but returns the Reference column, with the same single-space
    ''' fallback.
    ''' </summary>
    Public Function VendorReference(ByVal Recuid As Integer) As String
        Dim tstr As String = "SELECT * FROM Contacts WHERE ContactCnt = " + Recuid.ToString()
        Dim tok As String = " "

        If Recuid < 0 Then Return tok

        Dim AcctConnection As OleDbConnection
        Dim AcctCommand As OleDbCommand

        Dim AcctReader As OleDbDataReader

        AcctConnection = New OleDbConnection(POData.MainConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "VendorReference Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try

        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        AcctReader = AcctCommand.ExecuteReader

        Try
            If AcctReader.HasRows Then
                AcctReader.Read()

                If Not IsDBNull(AcctReader.Item("Reference")) Then
                    tok = CStr(AcctReader.Item("Reference"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Vendor Information Name", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function

    ''' <summary>
    ''' Reads QItem from the QuickAssign table in the main database by AssignID; GetQuickPO reads
    ''' the same column from POQuick in the purchasing database.
    ''' </summary>
    Public Function GetQuickAssign(ByVal Recuid As Integer) As String
        Dim tstr As String = "SELECT * FROM QuickAssign WHERE AssignID = " + Recuid.ToString()
        Dim tok As String = ""

        If Recuid < 0 Then Return tok

        Dim AcctConnection As OleDbConnection
        Dim AcctCommand As OleDbCommand

        Dim AcctReader As OleDbDataReader

        AcctConnection = New OleDbConnection(POData.MainConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GetQuickAssign Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try

        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        AcctReader = AcctCommand.ExecuteReader

        Try
            If AcctReader.HasRows Then
                AcctReader.Read()
                ' A null QItem makes CStr throw; the Catch reports it and "" is returned.
                tok = CStr(AcctReader("QItem"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Quick Main", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function

    ''' <summary>
    ''' Uses POData.POConnect, unlike GetQuickAssign, because POQuick lives in the purchasing
    ''' database.
    ''' </summary>
    Public Function GetQuickPO(ByVal Recuid As Integer) As String
        Dim tstr As String = "SELECT * FROM POQuick WHERE AssignID = " + Recuid.ToString()
        Dim tok As String = ""

        If Recuid < 0 Then Return tok

        Dim AcctConnection As OleDbConnection
        Dim AcctCommand As OleDbCommand

        Dim AcctReader As OleDbDataReader

        AcctConnection = New OleDbConnection(POData.POConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GetQuickPO Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try

        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        AcctReader = AcctCommand.ExecuteReader

        Try
            If AcctReader.HasRows Then
                AcctReader.Read()
                tok = CStr(AcctReader("QItem"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Quick PO", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function

    ''' <summary>
    ''' Reverse of GetQuickPO: finds the AssignID of a POQuick row whose QItem equals the text.
    ''' Returns -1 when the text is blank, nothing matches or the database cannot be opened.
    ''' </summary>
    Public Function GetQuickuid(ByVal AssignText As String) As Integer
        Dim tstr As String = "SELECT * FROM POQuick WHERE QItem = ?"
        Dim tok As Integer = -1

        If Trim(AssignText) = "" Then
            Return tok
        End If

        Dim AcctConnection As OleDbConnection
        Dim AcctCommand As OleDbCommand

        Dim AcctReader As OleDbDataReader

        AcctConnection = New OleDbConnection(POData.POConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GetQuickUid Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try

        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        ' OleDb binds parameters by position to the ? placeholder, so the name given here plays no
        ' part in matching. Passing the text as a parameter keeps quotes inside it from breaking
        ' the SQL.
        AcctCommand.Parameters.AddWithValue("@QItem", AssignText)
        AcctReader = AcctCommand.ExecuteReader

        Try
            If AcctReader.HasRows Then
                AcctReader.Read()
                ' With no ORDER BY, if several rows share the same QItem, the one the provider
                ' returns first wins.
                tok = CInt(AcctReader("AssignID"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Quick", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function

    ''' <summary>
    ''' Fills the four ByRef labels from the first POSetup row, falling back field by field to "User
    ''' Field n" for nulls. If the database cannot be opened, the ByRef variables keep the values
    ''' the caller passed in.
    ''' </summary>
    Public Sub GetUserFields _
        (ByRef Field1 As String, ByRef Field2 As String, _
            ByRef Field3 As String, ByRef Field4 As String)

        '******************************
        'This will return the user field descrptors
        '******************************

        Dim tstr As String = "SELECT * FROM POSetup"

        Dim AcctConnection As New OleDbConnection(POData.POConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GetUserFields Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim AcctCommand As New OleDbCommand(tstr, AcctConnection)

        Dim AcctReader As OleDbDataReader = AcctCommand.ExecuteReader

        ' The defaults are set only after the connection opened, which is why the failed-open path
        ' leaves the arguments untouched.
        Field1 = "User Field 1"
        Field2 = "User Field 2"
        Field3 = "User Field 3"
        Field4 = "User Field 4"
        If Not AcctReader.HasRows Then
            ' With no setup row, a default row is created for later calls. This call still returns
            ' the defaults, which are the same labels CreateBuySettings writes.
            CreateBuySettings()
        Else
            AcctReader.Read()

            If Not IsDBNull(AcctReader.Item("User1")) Then
                Field1 = CStr(AcctReader.Item("User1"))
            End If
            If Not IsDBNull(AcctReader.Item("User2")) Then
                Field2 = CStr(AcctReader.Item("User2"))
            End If
            If Not IsDBNull(AcctReader.Item("User3")) Then
                Field3 = CStr(AcctReader.Item("User3"))
            End If
            If Not IsDBNull(AcctReader.Item("User4")) Then
                Field4 = CStr(AcctReader.Item("User4"))
            End If

        End If

        AcctReader.Close()
        AcctConnection.Close()

    End Sub

    ''' <summary>
    ''' Returns the ShipTo text of the first POSetup row. The result is "" if the database cannot be
    ''' opened, and "Error" when there is no row or ShipTo is null, since CStr of DBNull throws.
    ''' </summary>
    Public Function DefaultShipTo() As String
        Dim tok As String = ""

        Dim tstr As String = "SELECT * FROM POSetup"

        Dim AcctConnection As New OleDbConnection(POData.POConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DEfaultShipTo Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try

        Dim AcctCommand As New OleDbCommand(tstr, AcctConnection)

        Dim AcctReader As OleDbDataReader = AcctCommand.ExecuteReader

        Try
            If Not AcctReader.HasRows Then
                tok = "Error"
                AcctReader.Close()
                AcctConnection.Close()
                Return tok
            Else
                AcctReader.Read()
                tok = CStr(AcctReader("ShipTo"))
            End If
        Catch ex As Exception
            tok = "Error"
            MessageBox.Show(ex.Message, "Default Ship To", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            AcctReader.Close()
            AcctConnection.Close()
            Return tok
        End Try

        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function


    ''' <summary>
    ''' Sets Inventory.OnOrder for one part, and a negative id does nothing. A missing part makes
    ''' foundRows(0) throw, which is shown in a message rather than raised to the caller.
    ''' </summary>
    Public Sub SetOnOrder(ByVal PartID As Integer, ByVal OnOrder As Boolean)
        If PartID < 0 Then Exit Sub
        Dim tstr As String = _
            "SELECT PartCnt, OnOrder FROM Inventory WHERE PartCnt = " + PartID.ToString()

        Dim pDataAdap As New OleDbDataAdapter(tstr, POData.MainConnect)
        Dim pSet As New ZalroZaDataSet

        Try
            pDataAdap.Fill(pSet, "Inventory")

            Dim fstr As String = PartID.ToString
            fstr = "PartCnt = " + PartID.ToString
            Dim foundRows() As DataRow = Nothing
            ' The Select re-filters the filled table by the same PartCnt that the SQL already
            ' used.
            foundRows = pSet.Tables("Inventory").Select(fstr)

            foundRows(0).BeginEdit()

            foundRows(0).Item("OnOrder") = OnOrder
            foundRows(0).EndEdit()

            ' The UPDATE is generated from the two-column SELECT, which needs a key column of
            ' Inventory for the builder to locate the row.
            Dim CMB As New OleDbCommandBuilder(pDataAdap)
            pDataAdap.UpdateCommand = CMB.GetUpdateCommand

            pDataAdap.Update(pSet, "Inventory")
            pSet.AcceptChanges()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update On-Order", _
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Returns Inventory.UnitPrice for the part, or 0 when the database cannot be opened, the part
    ''' is missing, the price is null or reading fails; Exit Function returns the Double default of
    ''' 0.
    ''' </summary>
    Public Function GetUnitCost(ByVal Partuid As Integer) As Double
        Dim tok As Double = 0

        Dim tstr As String = "SELECT  PartCnt, UnitPrice FROM Inventory WHERE PartCnt = " + Partuid.ToString()

        Dim AcctConnection As New OleDbConnection(POData.MainConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DEfaultShipTo Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        Dim AcctCommand As New OleDbCommand(tstr, AcctConnection)

        Dim AcctReader As OleDbDataReader = AcctCommand.ExecuteReader

        Try
            If Not AcctReader.HasRows Then
                AcctReader.Close()
                AcctConnection.Close()
                Exit Function
            Else
                AcctReader.Read()
                If Not IsDBNull(AcctReader("UnitPrice")) Then
                    tok = CDbl(AcctReader("UnitPrice"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Unit Price", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            AcctReader.Close()
            AcctConnection.Close()
            Exit Function
        End Try

        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function

    ''' <summary>
    ''' Applies a receipt to one Inventory row: it adds QtyRec to InStockQty (null counts as 0),
    ''' replaces UnitPrice with NewPrice and sets OnOrder to the opposite of Done, then returns the
    ''' result of POData.ACCSave. Example: InStockQty 5, QtyRec 3 and Done False give InStockQty 8
    ''' with OnOrder True.
    ''' </summary>
    Public Function POReceiveItem(ByVal Partid As Integer, ByVal QtyRec As Integer, ByVal NewPrice As Double, ByVal Done As Boolean) As Boolean
        Dim Pok As Boolean = False

        Dim pstr As String = "SELECT * FROM Inventory WHERE PartCnt = " + Partid.ToString()

        Dim pDataAdap As New OleDbDataAdapter(pstr, POData.MainConnect)
        Dim pSet As New MCMainDataSet

        Dim TotalInstock As Integer = 0

        Try
            pDataAdap.Fill(pSet, "Inventory")

            Dim fstr As String = "PartCnt = " + Partid.ToString
            Dim foundRows() As DataRow = Nothing
            foundRows = pSet.Tables("Inventory").Select(fstr)

            If Not IsDBNull(foundRows(0).Item("InStockQty")) Then
                TotalInstock = foundRows(0).Item("InstockQty") + QtyRec
            Else
                TotalInstock = QtyRec
            End If

            foundRows(0).BeginEdit()

            ' Done True clears OnOrder. Done False sets it True even if it was False before.
            foundRows(0).Item("OnOrder") = (Not Done)
            foundRows(0).Item("UnitPrice") = NewPrice
            foundRows(0).Item("InStockQty") = TotalInstock
            foundRows(0).EndEdit()

            Pok = POData.ACCSave(pSet, pDataAdap, "Inventory")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PO Receive Item", _
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Return Pok
    End Function

    ''' <summary>
    ''' Adds one Parts_Move row for the part through connMain. Errors are shown and swallowed, and
    ''' being a Sub it gives callers no success result.
    ''' </summary>
    Public Sub RecordPartMovement _
        (ByVal Partuid As Integer, _
        ByVal MoveType As String, _
        ByVal DocID As Integer, _
        ByVal mQty As Integer, _
        Optional ByVal Account As String = "", _
        Optional ByVal UserName As String = "Unknown")

        Dim pstr As String = "SELECT * FROM Parts_Move WHERE PartCnt = " + Partuid.ToString()

        Dim pDataAdap As New OleDbDataAdapter(pstr, connMain)
        Dim pSet As New MCMainDataSet

        Try
            ' The part's existing movements are loaded so the table has its schema; the added row
            ' is the only change Update sends.
            pDataAdap.Fill(pSet, "Parts_Move")
            Dim tRow As DataRow = pSet.Tables("Parts_Move").NewRow

            tRow.BeginEdit()

            tRow("PartID") = Partuid
            tRow("RefID") = DocID
            tRow("ActivityType") = MoveType
            tRow("Qty") = mQty
            tRow("UserName") = UserName
            ' The date is stored as short-date text in the current culture's format, not as a
            ' DateTime.
            tRow("PODate") = FormatDateTime(Now, DateFormat.ShortDate)
            tRow("Account") = Account

            tRow.EndEdit()
            pSet.Tables("Parts_Move").Rows.Add(tRow)
            Dim CMB As New OleDbCommandBuilder(pDataAdap)
            ' Only the update command is assigned. The command builder stays attached to the
            ' adapter and generates the INSERT for the added row when Update runs.
            pDataAdap.UpdateCommand = CMB.GetUpdateCommand

            pDataAdap.Update(pSet, "Parts_Move")
            pSet.AcceptChanges()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Part Movement", _
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Performs the same insert as RecordPartMovement but returns a Boolean, uses an untyped
    ''' DataSet, and trims text fields and cuts them to the lengths below. A quantity below 1 or a
    ''' negative part id counts as nothing to record and returns True.
    ''' </summary>
    Public Function Record_PartMovement _
     (ByVal Partuid As Integer, _
     ByVal MoveType As String, _
     ByVal RefID As String, _
     ByVal mQty As Integer, _
     Optional ByVal Account As String = "", _
     Optional ByVal UserName As String = "Unknown", _
     Optional ByVal DocRef As String = "") As Boolean

        Dim pDataAdap As OleDbDataAdapter
        Dim pConnection As OleDbConnection
        Dim pSet As DataSet
        Dim CMB As OleDbCommandBuilder

        Dim pok As Boolean = False

        If mQty < 1 Then
            pok = True
            Return pok
        End If

        If Partuid < 0 Then
            pok = True
            Return pok
        End If

        Dim pstr As String = "SELECT * FROM Parts_Move WHERE PartCnt = " & Partuid.ToString
        pConnection = New OleDbConnection(connMain)
        Dim AddMoveCommand As New OleDbCommand(pstr, pConnection)
        AddMoveCommand.CommandTimeout = 30

        pDataAdap = New OleDbDataAdapter
        pDataAdap.SelectCommand = AddMoveCommand
        ' Opening the connection before Fill keeps it open after Fill returns, and it is closed
        ' explicitly at the end. Open and Fill are outside the Try, so their exceptions reach the
        ' caller.
        pConnection.Open()

        pSet = New DataSet
        pDataAdap.Fill(pSet, "Parts_Move")
        Dim pRow As DataRow
        Try
            pRow = pSet.Tables("Parts_Move").NewRow

            pRow.BeginEdit()

            pRow("PartCnt") = Partuid
            pRow("Date") = FormatDateTime(Now, DateFormat.ShortDate)
            pRow("ActivityType") = Mid(Trim(MoveType), 1, 20)
            pRow("Qty") = mQty
            ' Mid(...,1,n) keeps at most the first n characters. For example, a 16-character RefID
            ' "ABCDEFGHIJKLMNOP" is stored as "ABCDEFGHIJKLMNO".
            pRow("RefID") = Mid(Trim(RefID), 1, 15)
            pRow("Account") = Mid(Trim(Account), 1, 30)
            pRow("UserName") = Mid(Trim(UserName), 1, 30)
            pRow("DocRef") = Mid(Trim(DocRef), 1, 20)
            ' EquipCnt and DocumentID are written as -1 instead of being left null.
            pRow("EquipCnt") = -1
            pRow("DocumentID") = -1
            pRow.EndEdit()
            CMB = New OleDbCommandBuilder(pDataAdap)
            ' Both commands are generated before the row is added, so Update has an explicit
            ' INSERT for it.
            pDataAdap.InsertCommand = CMB.GetInsertCommand
            pDataAdap.UpdateCommand = CMB.GetUpdateCommand
            pSet.Tables("Parts_Move").Rows.Add(pRow)
            pDataAdap.Update(pSet, "Parts_Move")
            pSet.AcceptChanges()

            pok = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Parts Movement", _
                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
            pok = False
        End Try

        pConnection.Close()
        Return pok
    End Function

    ''' <summary>
    ''' Variant of Record_PartMovement that writes ActDate instead of Date and hands the save to
    ''' POData.SQLSave, returning that call's result. It keeps the same guards that return True for
    ''' nothing to record.
    ''' </summary>
    Public Function SavePartMovement _
    (ByVal Partuid As Integer, _
    ByVal MoveType As String, _
    ByVal RefID As String, _
    ByVal mQty As Integer, _
    Optional ByVal Account As String = "", _
    Optional ByVal UserName As String = "Unknown", _
    Optional ByVal DocRef As String = "") As Boolean

        Dim pok As Boolean = False

        If mQty < 1 Then
            pok = True
            Return pok
        End If

        If Partuid < 0 Then
            pok = True
            Return pok
        End If

        ' The query has no WHERE clause, so Fill reads every movement row before the one new row
        ' is added.
        Dim pstr As String = "SELECT * FROM Parts_Move ORDER BY MoveCnt"
        Dim pConnection As New OleDbConnection(connMain)

        Dim AddMoveCommand As New OleDbCommand(pstr, pConnection)
        AddMoveCommand.CommandTimeout = 30

        Dim pDataAdap As New OleDbDataAdapter
        pDataAdap.SelectCommand = AddMoveCommand
        pConnection.Open()

        Dim pSet As New DataSet
        pDataAdap.Fill(pSet, "Parts_Move")
        Dim pRow As DataRow
        Try
            pRow = pSet.Tables("Parts_Move").NewRow

            pRow.BeginEdit()

            pRow("PartCnt") = Partuid
            pRow("ActDate") = FormatDateTime(Now, DateFormat.ShortDate)
            pRow("ActivityType") = Mid(Trim(MoveType), 1, 20)
            pRow("Qty") = mQty
            pRow("RefID") = Mid(Trim(RefID), 1, 15)
            pRow("Account") = Mid(Trim(Account), 1, 30)
            pRow("UserName") = Mid(Trim(UserName), 1, 30)
            pRow("DocRef") = Mid(Trim(DocRef), 1, 20)
            pRow("EquipCnt") = -1
            pRow("DocumentID") = -1
            pRow.EndEdit()

            pSet.Tables("Parts_Move").Rows.Add(pRow)
            pok = POData.SQLSave(pSet, pDataAdap, "Parts_Move")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Parts Movement", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
            pok = False
        End Try
        pConnection.Close()


        Return pok
    End Function

    ''' <summary>
    ''' Inserts a Parts_Costs row carrying the vendor's name looked up by VendorID. A negative part
    ''' id or a quantity below 1 returns True without writing anything.
    ''' </summary>
    Public Function Record_PartsCosts _
         (ByVal Partuid As Integer, _
         ByVal mQty As Integer, _
         ByVal mUnitCost As Double, _
         ByVal VendorID As Integer _
         ) As Boolean

        Dim pok As Boolean = False

        If Partuid < 0 Then
            pok = True
            Return pok
        End If

        If mQty < 1 Then
            pok = True
            Return pok
        End If
        pok = False

        ' VendorName gives " " for an unknown vendor, and Trim below turns that into an empty
        ' VendorName column.
        Dim VendorN As String = VendorName(VendorID)
        Dim pstr As String = "SELECT * FROM Parts_Costs"

        Dim AddCostAdap As New OleDbDataAdapter(pstr, POData.MainConnect)

        Dim AddCostSet As New MCMainDataSet
        Dim pRow As DataRow
        Try
            ' Fill reads the whole Parts_Costs table to obtain its schema before the single row is
            ' added.
            AddCostAdap.Fill(AddCostSet, "Parts_Costs")

            pRow = AddCostSet.Tables("Parts_Costs").NewRow

            pRow.BeginEdit()

            pRow("ParentID") = Partuid
            pRow("VendorName") = Mid(Trim(VendorN), 1, 40)
            pRow("Qty") = mQty
            pRow("VendorID") = VendorID
            ' Stored as short-date text, the same as the movement dates.
            pRow("CostDate") = FormatDateTime(Now, DateFormat.ShortDate)
            pRow("UnitCost") = mUnitCost

            pRow.EndEdit()
            AddCostSet.Tables("Parts_Costs").Rows.Add(pRow)

            Dim AddCB As New OleDbCommandBuilder(AddCostAdap)

            AddCostAdap.UpdateCommand = AddCB.GetUpdateCommand
            AddCostAdap.InsertCommand = AddCB.GetInsertCommand

            AddCostAdap.Update(AddCostSet, "Parts_Costs")
            AddCostSet.AcceptChanges()
            pok = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Parts Costs", _
                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Return pok
    End Function

    ''' <summary>
    ''' Returns True when the database opens and every row read for UniqueID = ID has that same
    ''' UniqueID. A negative ID, a blank IDtoCheck or a failed open returns False through Exit
    ''' Function, with a message only when GiveFeedback is set. IDtoCheck itself is not part of the
    ''' query.
    ''' </summary>
    Public Function UniquePO_OLD _
        (ByVal IDtoCheck As String, _
         ByVal ID As Integer, _
         Optional ByVal GiveFeedback As Boolean = True) As Boolean

        Dim pok As Boolean = False
        Dim tstr As String

        If ID < 0 Then
            If GiveFeedback Then
                Dim msg, Title As String
                msg = "There is no key element supplied to test the Reference against."
                Title = "Check Reference"   ' Define title.
                MessageBox.Show(msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Exit Function
        End If

        If Trim(IDtoCheck) = "" Then
            If GiveFeedback Then
                Dim msg, Title As String
                msg = "There is no valid 'Reference' supplied to test against."
                Title = "Check Reference"   ' Define title.
                MessageBox.Show(msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Exit Function
        End If

        tstr = "SELECT * FROM Purchase WHERE UniqueID = "
        tstr += ID.ToString

        Dim BuyConnection As String = POData.POConnect()
        Dim AcctConnection As OleDbConnection

        AcctConnection = New OleDbConnection(BuyConnection)

        Dim AcctCommand As OleDbCommand
        Dim AcctReader As OleDbDataReader

        Try
            AcctConnection.Open()
        Catch ex As Exception
            If GiveFeedback Then
                MessageBox.Show(ex.Message, "Check ID", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Exit Function
        End Try

        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        AcctReader = AcctCommand.ExecuteReader

        If AcctReader.HasRows Then
            Try
                Do While AcctReader.Read()
                    ' A row with a different UniqueID closes the reader and returns False at once.
                    If AcctReader.Item("UniqueID") <> ID Then
                        AcctReader.Close()
                        pok = False
                        Exit Function
                    End If
                Loop
            Catch ex As Exception
                If GiveFeedback Then
                    MessageBox.Show(ex.Message, "Check ID", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                Exit Function
            End Try
        End If

        AcctReader.Close()
        AcctConnection.Close()

        pok = True

        Return pok
    End Function

    ''' <summary>
    ''' Returns True when no Purchase row other than the one with UniqueID = ID has a PONum equal to
    ''' IDtoCheck. Example: record 12 being saved with PONum "0000041" is unique unless some other
    ''' record also holds "0000041".
    ''' </summary>
    Public Function UniquePO _
    (ByVal IDtoCheck As String, _
     ByVal ID As Integer, _
     Optional ByVal GiveFeedback As Boolean = True) As Boolean

        Dim pok As Boolean = False
        Dim tstr As String

        ' A negative ID only produces the message, and the check still runs; this is how NewPOID's
        ' -10 works. The blank-reference test applies only when ID is not negative.
        If ID < 0 Then
            If GiveFeedback Then
                Dim msg, Title As String
                msg = "There is no key element supplied to test the Reference against."
                Title = "Check Reference"   ' Define title.
                MessageBox.Show(msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            If Trim(IDtoCheck) = "" Then
                If GiveFeedback Then
                    Dim msg, Title As String
                    msg = "There is no valid 'Reference' supplied to test against."
                    Title = "Check Reference"   ' Define title.
                    MessageBox.Show(msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                ' Exit Function returns the initial False, so a blank reference is never reported
                ' as unique.
                Exit Function
            End If
        End If


        tstr = "SELECT * FROM Purchase WHERE PONum = ? AND UniqueID <> " & ID.ToString

        Dim BuyConnection As String = POData.POConnect()
        Dim AcctConnection As OleDbConnection

        AcctConnection = New OleDbConnection(BuyConnection)

        Dim AcctCommand As OleDbCommand
        Dim AcctReader As OleDbDataReader

        Try
            AcctConnection.Open()
        Catch ex As Exception
            If GiveFeedback Then
                MessageBox.Show(ex.Message, "Check ID", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Exit Function
        End Try

        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        ' If() turns a Nothing reference into "", so the parameter value is never null.
        AcctCommand.Parameters.AddWithValue("@PONum", If(IDtoCheck, ""))
        AcctReader = AcctCommand.ExecuteReader

        ' Only whether any row exists matters; no row is read before the reader is closed.
        If AcctReader.HasRows Then
            pok = False
        Else
            pok = True
        End If

        AcctReader.Close()
        AcctConnection.Close()

        Return pok
    End Function

    ''' <summary>
    ''' Returns Amt multiplied by the POSetup TaxRate when UseTaxes is on and the rate is non-zero,
    ''' and 0 otherwise. The rate is a multiplier: Amt 200 with TaxRate 0.075 gives 15. An Amt of
    ''' zero or less skips the database entirely.
    ''' </summary>
    Public Function CalcTax(ByVal Amt As Double) As Double
        Dim pok As Double = 0

        If Amt > 0 Then
            Dim tstr As String = "SELECT UseTaxes, SetupID, TaxRate FROM POSetup"

            Dim trow As OleDbDataReader

            ' POData.PODataReader supplies the reader for this query, and only its first row is
            ' used.
            trow = POData.PODataReader(tstr)

            If trow.HasRows Then
                trow.Read()

                ' Both columns are checked for null first, because comparing DBNull with True or 0
                ' throws in late-bound VB.
                If Not IsDBNull(trow.Item("UseTaxes")) And Not IsDBNull(trow.Item("TaxRate")) Then
                    If trow.Item("UseTaxes") = True Then
                        If trow.Item("TaxRate") <> 0 Then
                            'Taxing is set to on so lets set the rate
                            pok = Amt * Val(trow.Item("TaxRate"))
                        End If
                    End If
                End If
            End If
            trow.Close()
        End If

        Return pok
    End Function

    ''' <summary>
    ''' Builds company text from the first MainSettings row. NameOnly takes precedence over
    ''' AddressOnly and returns just the company name; AddressOnly returns only the address lines;
    ''' otherwise the result is the company, a line break, then the address. Unless OmitPhone is
    ''' set, a phone/fax line is appended. With no settings row the result is "".
    ''' </summary>
    Public Function CompanyInformation _
        (ByVal NameOnly As Boolean, _
         ByVal AddressOnly As Boolean, _
         Optional ByVal OmitPhone As Boolean = False) As String

        Dim tstr As String = ""
        Dim Company As String = "ABC Maintenance Company"
        Dim Address As String = "12345 Main Street" + vbCrLf + "West Side, CA 90206"

        Dim strSQL As String = "SELECT * FROM MainSettings"
        Dim AcctConnection As New OleDbConnection(POData.MainConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CompanyInformation Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tstr
        End Try

        Dim AcctCommand As New OleDbCommand(strSQL, AcctConnection)

        Dim AcctReader As OleDbDataReader = AcctCommand.ExecuteReader

        If AcctReader.HasRows Then
            AcctReader.Read()

            If Not IsDBNull(AcctReader("Company")) Then
                Company = CStr(AcctReader("Company"))
            End If

            ' Once a settings row exists, the built-in address is discarded and only its non-null,
            ' non-blank columns are used.
            Address = ""

            If Not IsDBNull(AcctReader("Address1")) Then
                ' Address1 gets its own line and Address2 is added only when non-blank. City,
                ' Region and Postal are joined on one line as "City, Region Postal".
                Address = AcctReader("Address1") + vbCrLf
            End If

            If Not IsDBNull(AcctReader("Address2")) Then
                If Trim(AcctReader("Address2")) <> "" Then
                    Address = Address + AcctReader("Address2") + vbCrLf
                End If
            End If

            If Not IsDBNull(AcctReader("City")) Then
                If Trim(AcctReader("City")) <> "" Then
                    Address = Address + AcctReader("City") + ", "
                End If
            End If

            If Not IsDBNull(AcctReader("Region")) Then
                If Trim(AcctReader("Region")) <> "" Then
                    Address = Address + AcctReader("Region") + " "
                End If
            End If

            If Not IsDBNull(AcctReader("Postal")) Then
                If Trim(AcctReader("Postal")) <> "" Then
                    Address = Address + AcctReader("Postal")
                End If
            End If

            If NameOnly Then
                tstr = Company
                AcctReader.Close()
                Return tstr
            End If

            If AddressOnly Then
                tstr = Address
            Else
                tstr = Company + vbCrLf + Address
            End If

            If Not OmitPhone Then
                ' The phone line starts with a line break even when Telephone and FaxNo are both
                ' null, which leaves a trailing empty line.
                tstr += vbCrLf
                If Not IsDBNull(AcctReader("Telephone")) Then
                    tstr += "Phone: " + Trim(CStr(AcctReader("Telephone"))) + "  "
                End If
                If Not IsDBNull(AcctReader("FaxNo")) Then
                    tstr += "FaxNo: " + Trim(CStr(AcctReader("FaxNo")))
                End If
            End If
        End If

        AcctReader.Close()
        AcctConnection.Close()

        Return tstr
    End Function

    ''' <summary>
    ''' Returns the logo from the last MainSettings row, or Nothing when there are no rows or that
    ''' row's Logo is null.
    ''' </summary>
    Public Function CompanyLogo() As Image
        Dim imgbytes As Integer
        Dim imgstream As MemoryStream

        Dim Logo As Image = Nothing

        Dim AcctCommand As OleDbCommand
        Dim AcctConnection As OleDbConnection

        Dim strSQL As String = "SELECT SettingsID, Logo FROM MainSettings"

        AcctConnection = New OleDbConnection(POData.MainConnect)

        AcctCommand = New OleDbCommand(strSQL, AcctConnection)

        Dim AcctDataAdap As New OleDbDataAdapter(AcctCommand)

        Dim AcctDataSet As New DataSet

        ' Fill opens and closes the connection on its own. Its errors are not caught here and
        ' reach the caller.
        AcctDataAdap.Fill(AcctDataSet, "MainSettings")

        ' imgbytes holds the row count, not a byte count; the last row is read at index imgbytes -
        ' 1.
        imgbytes = AcctDataSet.Tables("MainSettings").Rows.Count

        If imgbytes > 0 AndAlso Not IsDBNull(AcctDataSet.Tables("MainSettings").Rows(imgbytes - 1)("Logo")) Then
            Dim imgbit As Byte() = _
                CType(AcctDataSet.Tables("MainSettings").Rows(imgbytes - 1)("Logo"), Byte())
            ' The MemoryStream is not disposed. Image.FromStream needs its stream to stay open for
            ' the life of the image, so closing it here would break later drawing or saving.
            imgstream = New MemoryStream(imgbit)
            Logo = Image.FromStream(imgstream)
        End If

        AcctConnection.Close()

        Return Logo
    End Function

    ''' <summary>
    ''' Maps a stored status code to its label. Choose is 1-based, hence the + 1: 0 gives On Hold, 2
    ''' gives On Order and 4 gives Canceled, and anything outside 0 to 4 gives "Unknown".
    ''' </summary>
    Public Function POStatus(ByVal StatusInt As Int16) As String
        Dim tok As String = "Unknown"

        If StatusInt >= 0 And StatusInt < 5 Then
            tok = Choose(StatusInt + 1, "On Hold", "Waiting Approval", "On Order", "Completed", "Canceled")
        End If

        Return tok
    End Function

    ''' <summary>
    ''' Returns the PONum of the purchase with that UniqueID, or "" when the id is negative, no row
    ''' matches, PONum is null or reading fails.
    ''' </summary>
    Public Function GetPONum(ByVal POuid As Integer) As String
        Dim tstr As String = "SELECT UniqueID, PONum  FROM Purchase WHERE UniqueID = " + POuid.ToString()
        Dim tok As String = ""

        If POuid < 0 Then Return tok

        Dim AcctConnection As OleDbConnection
        Dim AcctCommand As OleDbCommand

        Dim AcctReader As OleDbDataReader

        AcctConnection = New OleDbConnection(POData.POConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GetPONum Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try


        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        AcctReader = AcctCommand.ExecuteReader

        Try
            If AcctReader.HasRows Then
                AcctReader.Read()

                If Not IsDBNull(AcctReader.Item("PONum")) Then
                    tok = CStr(AcctReader.Item("PONum"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get PO Number", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function

    ''' <summary>
    ''' Returns EMailTo from the first POSetup row, or "" when there is no row, the value is null or
    ''' it cannot be read. SendNewNotices uses it as the recipient for purchases that have no MailTo
    ''' of their own.
    ''' </summary>
    Public Function DefaultEMailTo() As String
        Dim tok As String = ""

        Dim tstr As String = "SELECT * FROM POSetup"

        Dim AcctConnection As New OleDbConnection(POData.POConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DefaultMailTo Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try

        Dim AcctCommand As New OleDbCommand(tstr, AcctConnection)

        Dim AcctReader As OleDbDataReader = AcctCommand.ExecuteReader

        Try
            If Not AcctReader.HasRows Then
                tok = ""
                AcctReader.Close()
                Return tok
            Else
                AcctReader.Read()
                If Not IsDBNull(AcctReader("EmailTo")) Then
                    tok = CStr(AcctReader("EMailTo"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Default EMail To", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tok
        End Try

        AcctReader.Close()
        AcctConnection.Close()

        Return tok
    End Function

    ''' <summary>
    ''' Marks one purchase as notified by setting SentEmail True, so the query in SendNewNotices
    ''' skips it on later calls.
    ''' </summary>
    Private Function UpdateNewNoticeSend _
    (ByVal POuid As Integer) As Boolean

        Dim tok As Boolean = False

        Dim DataStr As String = _
            "SELECT UniqueID, SentEmail " + _
            " FROM Purchase WHERE UniqueID = " + POuid.ToString

        Dim POcomm As New OleDbDataAdapter(DataStr, POData.POConnect)

        Dim DocSet As New ZalroZaDataSet
        Dim ntry As DataRow
        Try
            POcomm.Fill(DocSet, "Purchase")

            Dim IdTest As String = POuid.ToString
            ' Rows.Find searches by the DataTable's primary key, which ZalroZaDataSet must define
            ' for Purchase. A missing key, or a missing row that leaves ntry Nothing, throws and
            ' is reported by the Catch.
            ntry = DocSet.Tables("Purchase").Rows.Find(IdTest)
            ntry.BeginEdit()
            ntry("SentEmail") = True
            ntry.EndEdit()
            Dim cbu As New OleDbCommandBuilder(POcomm)
            POcomm.UpdateCommand = cbu.GetUpdateCommand
            POcomm.Update(DocSet, "Purchase")
            DocSet.AcceptChanges()
            tok = True
        Catch ex As Exception
            tok = False
            MessageBox.Show(ex.Message, "New Email", _
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return tok
        End Try

        Return tok
    End Function

    ''' <summary>
    ''' Sends a notice for each Purchase row not yet marked SentEmail, except CurrentGuid, and only
    ''' when the registry setting read below is "True". After each successful send the row is marked
    ''' so it is not mailed again, and an alert window is shown.
    ''' </summary>
    Public Sub SendNewNotices(ByVal CurrentGuid As Integer)
        ' GetSetting reads the per-user VB settings store in the registry. The "False" default
        ' keeps notices off until the setting is saved as exactly "True".
        Dim cMP As String = GetSetting("Maintenance Coordinator", "Purchasing", "New PO Email", "False")

        Dim tSubject As String = "There is a newly created purchase document ready for your review."
        Dim tMsg As String = tSubject
        Dim tMailTo As String = DefaultEMailTo()
        Dim tDefaultTo As String = tMailTo

        If cMP = "True" Then
            ' In Access SQL a null SentEmail fails the <> test, so rows whose SentEmail was never
            ' set are not selected.
            Dim strNEW As String = _
                "SELECT * FROM Purchase WHERE SentEmail <> True"
            Dim connNEW As New OleDbConnection(POData.POConnect)
            Try
                connNEW.Open()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "SendNewNotices Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            Dim cmdNEW As New OleDbCommand(strNEW, connNEW)
            Dim rdNEW As OleDbDataReader

            rdNEW = cmdNEW.ExecuteReader

            If rdNEW.HasRows Then
                Do While rdNEW.Read()
                ' CurrentGuid is excluded only from this pass; a later call can still mail it
                ' while its SentEmail is not True.
                If rdNEW("UniqueID") <> CurrentGuid Then
                    ' The message and recipient are reset for each row so one row's PONum or
                    ' MailTo does not carry into the next.
                    tMsg = tSubject
                    tMailTo = tDefaultTo
                    If Not IsDBNull(rdNEW("PONum")) Then
                        tMsg += vbCrLf + "Document No: " + rdNEW("PONum")
                    End If

                    ' A purchase's own MailTo overrides the POSetup default. If both are blank the
                    ' row is skipped and stays unsent.
                    If Not IsDBNull(rdNEW("MailTo")) Then
                        'new 2.0
                        tMailTo = rdNEW("MailTo")
                    End If
                    If Trim(tMailTo) <> "" Then
                        If SendEmailMessage(MailFrom, tMailTo, tSubject, tMsg, "") Then
                            ' The flag is written through UpdateNewNoticeSend's own adapter while
                            ' this reader is still open on connNEW.
                            UpdateNewNoticeSend(CInt(rdNEW("UniqueID")))
                            'new 1.2
                            frmMainPurchase.ShowAlertWindow("Purchasing Email Sent", _
                                "New Purchase Document Added", "New Purchase Document Added")
                        End If
                    End If
                End If
                Loop
            End If

            rdNEW.Close()
            connNEW.Close()

        End If

    End Sub

    ''' <summary>
    ''' Refills the combo with the QItem values of POQuick rows of the given ItemType, sorted by
    ''' QItem, with an optional empty first entry; null QItems are skipped.
    ''' </summary>
    Public Sub FillPOQuick _
        (ByVal cbo As ComboBoxEdit, _
         ByVal QuickType As Int16, _
         Optional ByVal IncludeBlank As Boolean = False)

        Dim tstr As String = "SELECT * FROM POQuick WHERE ItemType = " + _
            QuickType.ToString + " ORDER BY QItem"

        Dim AcctConnection As OleDbConnection
        Dim BuyConnection As String = POData.POConnect
        AcctConnection = New OleDbConnection(BuyConnection)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            ' A failure to open is passed on to the caller instead of being shown here.
            Throw ex
        End Try

        Dim AcctCommand As OleDbCommand
        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        Dim AcctReader As OleDbDataReader
        AcctReader = AcctCommand.ExecuteReader
        ' Clearing happens only after the query has run, so an exception from Open or
        ' ExecuteReader leaves the combo's previous items in place.
        cbo.Properties.Items.Clear()
        If IncludeBlank Then cbo.Properties.Items.Add("")
        If AcctReader.HasRows Then
            Do While AcctReader.Read
                If Not IsDBNull(AcctReader("QItem")) Then
                    cbo.Properties.Items.Add(AcctReader("QItem"))
                End If
            Loop
        End If

        AcctReader.Close()
        AcctConnection.Close()

    End Sub

    ''' <summary>
    ''' Returns True only when the part's Inventory row exists and its OnOrder is True. Open
    ''' failures are rethrown to the caller.
    ''' </summary>
    Public Function CheckOnOrder(ByVal PartID As Integer) As Boolean
        Dim pOK As Boolean = False

        Dim tstr As String = "SELECT * FROM Inventory WHERE PartCnt = " + _
            PartID.ToString + " ORDER BY Description"

        Dim AcctConnection As OleDbConnection
        Dim BuyConnection As String = connMain
        AcctConnection = New OleDbConnection(BuyConnection)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            Throw ex
        End Try

        Dim AcctCommand As OleDbCommand
        AcctCommand = New OleDbCommand(tstr, AcctConnection)
        Dim AcctReader As OleDbDataReader
        AcctReader = AcctCommand.ExecuteReader

        If AcctReader.HasRows Then
            AcctReader.Read()
            If AcctReader("OnOrder") = True Then
                pOK = True
            End If
        End If

        AcctReader.Close()
        AcctConnection.Close()

        Return pOK
    End Function

    ''' <summary>
    ''' Renders BarText as a barcode image through DevExpress BarCode at 72 DPI, black on white,
    ''' with no printed text and no checksum. Returns Nothing if rendering throws.
    ''' </summary>
    Public Function POBarCode(ByVal BarText As String) As Image
        Dim BarCodeImage As Image = Nothing

        Dim BarCode As BarCode = New BarCode()
        BarCode.CodeText = BarText

        BarCode.Symbology = CType(4, Symbology)

        BarCode.Options.Code39.CalcCheckSum = False
        BarCode.Options.Code39.WideNarrowRatio = 2.5
        BarCode.Options.Code39.ShowCodeText = False
        BarCode.AutoSize = True
        BarCode.BackColor = System.Drawing.Color.White
        BarCode.ForeColor = System.Drawing.Color.Black
        ' The binary data is the same text encoded with the system's default code page.
        BarCode.CodeBinaryData = System.Text.Encoding.Default.GetBytes(BarCode.CodeText)
        BarCode.DpiX = 72
        BarCode.DpiY = 72

        Try
            ' The image is taken before the BarCode is disposed below, so the returned image is
            ' the one fetched here.
            BarCodeImage = BarCode.BarCodeImage
        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, _
                MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        BarCode.Dispose()

        Return BarCodeImage

    End Function

    ''' <summary>
    ''' Builds the header of a purchase history entry: the title, then "for PO No." plus date
    ''' ordered, total and vendor lines for each non-null column. With no matching row only the
    ''' title is returned; a negative id or a failed open returns "".
    ''' </summary>
    Public Function HistoryHeader(ByVal POID As Integer) As String
        Dim tstr As String = ""
        If POID < 0 Then Return tstr

        Dim AcctCmdText As String = "SELECT * FROM Purchase WHERE UniqueID = " + POID.ToString

        tstr = "Purchasing Document History"

        Dim AcctConnection As New OleDbConnection(POData.POConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "HistoryHeader Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ""
        End Try

        Dim AcctCommand As New OleDbCommand(AcctCmdText, AcctConnection)

        Dim rd As OleDbDataReader = AcctCommand.ExecuteReader

        Dim vTmp As String = ""
        If rd.HasRows Then
            rd.Read()
            If Not IsDBNull(rd("PONum")) Then
                tstr += " for PO No. " + rd("PONum") + vbCrLf
            End If
            If Not IsDBNull(rd("DateOrdered")) Then
                ' The short date and the two-decimal currency both follow the current culture.
                tstr += "Date Ordered: " + FormatDateTime(rd("DateOrdered"), DateFormat.ShortDate) + vbCrLf
            End If
            If Not IsDBNull(rd("CostTotal")) Then
                tstr += "Total Amount: " + FormatCurrency(rd("CostTotal"), 2) + vbCrLf
            End If
            vTmp = "Unknown"
            If Not IsDBNull(rd("VendorID")) Then
                ' VendorName yields " " for an unknown vendor, and a null VendorID leaves
                ' "Unknown".
                vTmp = VendorName(rd("VendorID"))
            End If
            tstr += "Purchased From: " + vTmp + vbCrLf
        End If

        rd.Close()
        AcctConnection.Close()

        Return tstr
    End Function

    ''' <summary>
    ''' Lists every POItems row of the purchase on its own line as quantity, part number,
    ''' description and unit price, with "?" for a null quantity or price. Returns "" when there are
    ''' no items, so the ITEMS PURCHASED title appears only with at least one item.
    ''' </summary>
    Public Function HistoryDetails(ByVal POid As Integer) As String
        Dim tstr As String = ""
        If POid < 0 Then Return tstr

        Dim AcctCmdText As String = "SELECT * FROM POItems WHERE PO_ID = " + POid.ToString
        Dim Lstr As String = "ITEMS PURCHASED:" + vbCrLf + vbCrLf

        Dim items As String = ""
        Dim AcctConnection As New OleDbConnection(POData.POConnect)
        Try
            AcctConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "HistoryDetails Reader", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return tstr
        End Try

        Dim AcctCommand As New OleDbCommand(AcctCmdText, AcctConnection)

        Dim rd As OleDbDataReader = AcctCommand.ExecuteReader

        If rd.HasRows Then
            '** items
            Do While rd.Read()
                items = ""
                If Not IsDBNull(rd("Qty")) Then
                    items += "Qty: " + FormatNumber(rd("Qty")) + ", "
                Else
                    items += "Qty:  ?, "
                End If
                If Not IsDBNull(rd("PartNo")) Then
                    items += " PartNo: " + rd("PartNo") + ", "
                End If
                If Not IsDBNull(rd("Description")) Then
                    items += " " + rd("Description") + ", "
                End If
                If Not IsDBNull(rd("UnitPrice")) Then
                    items += " Unit Price: " + FormatCurrency(rd("UnitPrice"), 2) + ", "
                Else
                    items += " Unit Price:  ?, "
                End If
                ' items always holds at least the quantity text, so every row ends with a line
                ' break.
                If Trim(items) <> "" Then
                    items += vbCrLf
                End If
                Lstr += items
            Loop
            tstr = Lstr
        End If

        rd.Close()
        AcctConnection.Close()

        Return tstr
    End Function

    ''' <summary>
    ''' Adds an EquipLog entry that links purchase POid to asset Assetid. strHeader is the entry,
    ''' and the details are the HistoryHeader text, a blank line, then the HistoryDetails text. An
    ''' asset id of 0 or less, or a negative POid, returns False without writing.
    ''' </summary>
    Public Function SaveAssetHistory(ByVal POid As Integer, ByVal Assetid As Integer, strHeader As String) As Boolean
        Dim logsql As String
        Dim AcctDataAdap As OleDbDataAdapter
        Dim newsql As String

        Dim pok As Boolean = False
        If Assetid <= 0 Or POid < 0 Then Return pok

        logsql = "SELECT * FROM EquipLog WHERE EquipID = " + Assetid.ToString

        AcctDataAdap = New OleDbDataAdapter(logsql, POData.MainConnect)

        Dim LogSet As New MCMainDataSet

        ' The adapter is never filled. The new row is built on the empty EquipLog table that
        ' MCMainDataSet defines, so the only change Update sends is this insert.
        Dim lRow As DataRow = LogSet.Tables("EquipLog").NewRow

        lRow.BeginEdit()

        ' Each history call opens its own connection and shows its own errors. A failure there
        ' yields shorter or empty text rather than stopping the save.
        newsql = HistoryHeader(POid) + vbCrLf + vbCrLf + HistoryDetails(POid)

        lRow("Entry") = strHeader
        lRow("Details") = newsql
        lRow("EquipID") = Assetid
        ' LogDate gets a full DateTime here, unlike the short-date text stored for part movements
        ' and costs.
        lRow("LogDate") = Now
        lRow("LogType") = "Purchasing"
        ' ParentID ties the log entry back to the purchase it describes.
        lRow("ParentID") = POid

        Try
            lRow.EndEdit()
            LogSet.Tables("EquipLog").Rows.Add(lRow)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save To History", _
                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            pok = False
            Return pok
        End Try


        Try
            Dim CMLog As New OleDbCommandBuilder(AcctDataAdap)
            AcctDataAdap.UpdateCommand = CMLog.GetUpdateCommand()

            'add the purchasing event to the log/history screen
            AcctDataAdap.Update(LogSet, "EquipLog")
            LogSet.AcceptChanges()
            pok = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save To History", _
                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            pok = False
        End Try

        Return pok
    End Function

    ''' <summary>
    ''' Sets POPrinted, or ReqPrinted when IsPO is False, on one Purchase row and returns True once
    ''' the update is saved. RecUID must be numeric text; CInt of anything else throws and ends in a
    ''' False result.
    ''' </summary>
    Public Function RecordPrinted _
     (ByVal RecUID As String, _
     Optional ByVal IsPO As Boolean = True) As Boolean

        Dim PrintOK As Boolean = False

        Dim pstr As String = _
            "SELECT * FROM Purchase WHERE UniqueID = ?"

        Dim pDataAdap As New OleDbDataAdapter(pstr, POData.POConnect)
        Dim pSet As New ZalroZaDataSet
        Dim nRow As DataRow
        Try
            pDataAdap.SelectCommand.Parameters.AddWithValue("@UniqueID", CInt(RecUID))
            pDataAdap.Fill(pSet, "Purchase")

            ' A missing purchase makes Rows(0) throw, which also ends in False with a warning.
            nRow = pSet.Tables("Purchase").Rows(0)
            nRow.BeginEdit()
            If IsPO Then
                nRow.Item("POPrinted") = True
            Else
                nRow.Item("ReqPrinted") = True
            End If
            nRow.EndEdit()

            Dim CMB As New OleDbCommandBuilder(pDataAdap)
            pDataAdap.UpdateCommand = CMB.GetUpdateCommand

            pDataAdap.Update(pSet, "Purchase")
            pSet.AcceptChanges()

            PrintOK = True

        Catch ex As Exception
            PrintOK = False
            MessageBox.Show(ex.Message, "Record Printed", _
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Return PrintOK

    End Function

End Module
