Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data
Imports System.Data.OleDb

''' <summary>
''' Holds the contacts module's launch check, its user permission flags and a set of shared data
''' helpers. MainStartup runs first: it reads the command-line keyword, takes a user identifier from
''' it, loads a twenty-character rights string and then calls AssignModuleRights, which turns that
''' string into the Rt_ flags. Forms later read those flags, for example through SetDataNavigator or
''' before calling NotAllowed. The remaining helpers read from or write to the main database through
''' MainConnect, MainDataReader and PostMainChanges. They build settings rows, link contacts to
''' groups, check that a reference is unique, format addresses and fill combo boxes.
''' </summary>
Module modContacts
    Public ModuleID As Short = 6000
    Public DemoMode As Boolean = False
    Public strUserUid As String = ""
    ''' <summary>
    ''' Starts as twenty "0" characters, so no rights are granted unless MainStartup replaces it.
    ''' Each character position stands for one right and is decoded by AssignModuleRights.
    ''' </summary>
    Public UserModRights As String = StrDup(20, "0")
    Public AllowUpdate As Boolean = True

    ''' <summary>
    ''' Every flag starts True, and AssignModuleRights only ever clears flags. A flag therefore
    ''' stays True unless its rights character is "0".
    ''' </summary>
    Public Rt_Admin As Boolean = True
    Public Rt_Edit As Boolean = True
    Public Rt_New As Boolean = True
    Public Rt_Delete As Boolean = True
    Public Rt_Print As Boolean = True
    Public Rt_Reports As Boolean = True
    Public Rt_Grid As Boolean = True
    Public Rt_Setup As Boolean = True
    Public Rt_DB As Boolean = True
    Public Rt_Docs As Boolean = True

    Public Sub MainStartup()
        Call GetMCSet()

        ' let's check if that is a call from ModManager to start a new application module...
        Dim KeyWord As String = ""
        Dim Reason As String

        ' let's check if someone/evil tries to start the module from a shortcut outside of ModManager
        ' by checking for arguments presence.
        If Command() <> Nothing Then
            KeyWord = Trim(Command())
        End If

        ' then let's check for developer mode
        If Command() = "DevAccess" Then
        End If

        ' When this condition holds, the module warns the user and stops the whole process with
        ' End, so nothing below runs.
        If Trim(KeyWord) = "" And Mid(KeyWord, 1, 5) <> "05496" And KeyWord <> "DevAccess" Then
            Reason = "Illegal execution of application module. Module will now end." & vbNewLine & vbNewLine
            Reason = Reason & "Modules can only be launched from within the application itself."

            MessageBox.Show(Reason, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

            ' We need to remove the userUID from the Command string
            ' Check the length of the key
            If Len(KeyWord) > 6 Then
                ' Everything from the seventh character onward is taken as the user identifier;
                ' the first six characters are not kept.
                Dim sUid As String = Trim(Mid(KeyWord, 7, Len(KeyWord)))
                strUserUid = sUid

                ' Check the presence of a valid UserUid. In case of demo module.
                If Trim(sUid) <> "" Then
                    ' Check if that is a demo - we won't go any further
                    If sUid = "DemoMode" Or sUid = "FullRights" Then
                        UserModRights = StrDup(20, "1")
                        If sUid = "DemoMode" Then
                            DemoMode = True
                        End If
                    Else
                        Try
                            Dim ModRights As New selveZa.clsModules
                            ' Replaces the all-"0" default with the stored rights for this user.
                            ' Any failure here is fatal and ends the module.
                            UserModRights = ModRights.GetModuleRights(strUserUid, selveZa.clsModules.ModuleNo.Contacts, "")

                            ModRights = Nothing
                        Catch ex As Exception
                            Reason = "The module encountered an error and will now close." & vbNewLine & vbNewLine
                            Reason = Reason & ex.Message
                            MessageBox.Show(Reason, "Module Startup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End
                        End Try
                    End If
                End If
            End If
        ' Runs on every path that gets past the launch check, including when no identifier was
        ' given. In that case the all-"0" default clears the flags.
        Call AssignModuleRights()
    End Sub

    ''' <summary>
    ''' Decodes UserModRights into the Rt_ flags. Position 1 is the admin switch; only when it is
    ''' "0" are positions 4 through 12 read, one per flag, and positions 2 and 3 are never read.
    ''' </summary>
    Private Sub AssignModuleRights()
        Dim sFunction As String

        Dim sString As String = UserModRights
        sFunction = Mid(sString, 1, 1)
        If sFunction = "0" Then
            Rt_Admin = False
        End If

        If Rt_Admin = False Then
            sFunction = Mid(sString, 4, 1)
            If sFunction = "0" Then
                Rt_Edit = False
            End If
            sFunction = Mid(sString, 5, 1)
            If sFunction = "0" Then
                Rt_New = False
            End If
            sFunction = Mid(sString, 6, 1)
            If sFunction = "0" Then
                Rt_Delete = False
            End If
            sFunction = Mid(sString, 7, 1)
            If sFunction = "0" Then
                Rt_Print = False
            End If
            sFunction = Mid(sString, 8, 1)
            If sFunction = "0" Then
                Rt_Reports = False
            End If
            sFunction = Mid(sString, 9, 1)
            If sFunction = "0" Then
                Rt_Grid = False
            End If
            sFunction = Mid(sString, 10, 1)
            If sFunction = "0" Then
                Rt_Setup = False
            End If
            sFunction = Mid(sString, 11, 1)
            If sFunction = "0" Then
                Rt_DB = False
            End If
            sFunction = Mid(sString, 12, 1)
            If sFunction = "0" Then
                Rt_Docs = False
            End If
        End If

        ' Losing Edit also removes New, Delete, Grid, Setup, DB and Docs, while Print and Reports
        ' keep their own values. For example, with a "0" at positions 1 and 4 and a "1" everywhere
        ' else, only Rt_Print and Rt_Reports stay True. An admin never reaches this step with
        ' Rt_Edit False, because the admin branch above is skipped.
        If Rt_Edit = False Then
            Rt_New = False
            Rt_Delete = False
            Rt_Grid = False
            Rt_Setup = False
            Rt_DB = False
            Rt_Docs = False
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the navigator's editing buttons to match the current rights. Call it after
    ''' MainStartup so the flags are already set.
    ''' </summary>
    Public Sub SetDataNavigator(ByVal DataNav As DevExpress.XtraEditors.DataNavigator, Optional sReadOnly As Boolean = False)
        ' Read-only mode hides the editing buttons whatever the user's rights are; it does not
        ' make any button visible.
        If sReadOnly = True Then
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

    Public Sub NotAllowed()
        MessageBox.Show("Sorry but you have not been granted the rights to use this feature.", "Action Denied", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Builds one default ModSettings row for module 6000, with twenty "0" option characters and
    ''' generic labels for the ten user fields. It returns whatever PostMainChanges reports for
    ''' saving that row.
    ''' </summary>
    Public Function CreateSettings() As Boolean
        CreateSettings = False

        ' A fresh data set is used, so the only row posted is the new one added below.
        Dim DS As New MCMainDataSet
        Dim id As DataRow

        id = DS.Tables("ModSettings").NewRow
        id.BeginEdit()
        With id
            .Item("ModuleNo") = 6000
            .Item("OptionsString") = StrDup(20, "0")
            .Item("UserGroup") = "User Defined Fields"
            .Item("User1") = "User Field 1"
            .Item("User2") = "User Field 2"
            .Item("User3") = "User Field 3"
            .Item("User4") = "User Field 4"
            .Item("User5") = "User Field 5"
            .Item("User6") = "User Field 6"
            .Item("User7") = "User Field 7"
            .Item("User8") = "User Field 8"
            .Item("User9") = "User Field 9"
            .Item("User10") = "User Field 10"
        End With
        id.EndEdit()
        DS.Tables("ModSettings").Rows.Add(id)

        CreateSettings = PostMainChanges("ModSettings", DS)
    End Function

    ''' <summary>
    ''' Saves a link row in Contacts_Assign that ties ContactID to GroupID. It returns
    ''' PostMainChanges' success flag.
    ''' </summary>
    Public Function AssignGroup(ContactID As Integer, GroupID As Integer) As Boolean
        AssignGroup = False

        Dim DS As New MCMainDataSet
        Dim id As DataRow

        id = DS.Tables("Contacts_Assign").NewRow
        id.BeginEdit()
        With id
            .Item("GroupCnt") = GroupID
            .Item("ContactCnt") = ContactID
            .Item("Description") = ""
        End With
        id.EndEdit()
        DS.Tables("Contacts_Assign").Rows.Add(id)

        AssignGroup = PostMainChanges("Contacts_Assign", DS)
    End Function

    ''' <summary>
    ''' Looks up a contact's membership in a group by the group's description. It returns the link
    ''' row's AssignID, not the group's own number, or -1 when the contact has no such group.
    ''' </summary>
    Public Function FindGroupID(GroupName As String, ContactUid As Integer) As Integer
        FindGroupID = -1

        Dim Sql As String
        Sql = "SELECT Contact_Groups.*, Contacts_Assign.* FROM Contact_Groups INNER JOIN Contacts_Assign ON Contact_Groups.GroupCnt = "
        ' Single quotes in the group name are doubled so the literal stays intact inside the SQL
        ' string.
        Sql += "Contacts_Assign.GroupCnt WHERE ContactCnt = " & ContactUid.ToString & " AND Contact_Groups.Description = '" & Replace(GroupName, "'", "''")
        Sql += "'"

        Dim tReader As OleDbDataReader
        tReader = MainDataReader(Sql)
        If tReader.HasRows Then
            ' Only the first matching row is read; any further matches are ignored.
            tReader.Read()
            FindGroupID = tReader.Item("AssignID")
        End If
        tReader.Close()
    End Function

    ''' <summary>
    ''' Returns True only when no contact other than ID uses IDtoCheck as its Reference. A negative
    ''' ID, a blank reference or a failed connection all return False. GiveFeedback only controls
    ''' whether a message is shown on those early exits.
    ''' </summary>
    Public Function UniqueReference(IDtoCheck As String, ID As Integer, Optional GiveFeedback As Boolean = True) As Boolean
        UniqueReference = False

        Dim SQL As String
        Dim ConString As String
        Dim DbConnect As OleDbConnection

        ' *** Check all data fields ***
        ' We need to find out if there is a key field to check the Reference...
        If ID < 0 Then
            If GiveFeedback = True Then MessageBox.Show("There is no key element supplied to test the Reference against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If

        ' Check if there indeed is a Reference to check...
        If Trim(IDtoCheck) = "" Then
            If GiveFeedback = True Then MessageBox.Show("There is no valid 'Reference' supplied to test against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If

        ' Ok... go and find it.
        SQL = "SELECT * FROM Contacts WHERE Reference = ?"
        ConString = MainConnect()

        DbConnect = New OleDbConnection(ConString)
        Try
            DbConnect.Open()
        Catch ex As Exception
            If GiveFeedback = True Then MessageBox.Show(ex.Message(), "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        Dim DbCommand As OleDbCommand = New OleDbCommand(SQL, DbConnect)
        DbCommand.Parameters.AddWithValue("@Reference", IDtoCheck)
        Dim DbReader As OleDbDataReader = DbCommand.ExecuteReader()

        If DbReader.HasRows Then
            Try
                While DbReader.Read()
                    ' A row whose ContactCnt equals ID is the record being checked, so it is
                    ' allowed. For example, with ID 12, rows for 12 alone give True, while any row
                    ' for 15 gives False.
                    If DbReader.Item("ContactCnt") <> ID Then
                        ' we got someone else with that same Reference
                        DbReader.Close()
                        ' Jumping to BadID skips the line that sets True, so the function closes
                        ' the connection and returns False.
                        GoTo BadID
                    End If
                End While
            Catch ex As Exception
                If GiveFeedback = True Then MessageBox.Show(ex.Message(), "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                DbReader.Close()
                DbConnect.Close()
                Exit Function
            End Try
        End If

        DbReader.Close()

        ' Well, if we made it this far than the ID must be unique...
        UniqueReference = True

' Both the success and the duplicate paths pass through here, so the connection is closed either
' way.
BadID:  DbConnect.Close()
    End Function

    ''' <summary>
    ''' Formats a contact's mailing address as lines: company, address 1, address 2, then "City,
    ''' State Postal". Null fields are left out, and a negative RecUid returns an empty string
    ''' without querying.
    ''' </summary>
    Public Function ContactAddress(RecUid As Integer, Optional ByVal UseBilling As Boolean = False) As String
        Dim SQL As String
        SQL = "SELECT * FROM Contacts WHERE ContactCnt = " & RecUid.ToString

        ContactAddress = ""

        If RecUid < 0 Then Exit Function

        Dim tAddress As String = ""
        Dim Reader As OleDbDataReader = MainDataReader(SQL)

        Try
            If Reader.HasRows Then
                Reader.Read()
                If UseBilling = True Then
                    If IsDBNull(Reader.Item("BillAddress1")) Then
                        ' A missing billing address line falls back to the normal address after
                        ' asking the user. Cancel returns an empty string, and the Finally block
                        ' still closes the reader.
                        If MessageBox.Show("The Remittance address does not appear to be setup correctly. Using the normal address instead.", "Mailing Envelope", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.Cancel Then
                            Exit Function
                        End If
                        UseBilling = False
                    End If
                End If

                If UseBilling = True Then
                    If Not IsDBNull(Reader.Item("BillCompany")) Then tAddress += Reader.Item("BillCompany") & vbNewLine
                    If Not IsDBNull(Reader.Item("BillAddress1")) Then tAddress += Reader.Item("BillAddress1") & vbNewLine
                    If Not IsDBNull(Reader.Item("BillAddress2")) Then tAddress += Reader.Item("BillAddress2") & vbNewLine
                    ' City, state and postal code share the last line, for example "Springfield,
                    ' IL 62701", with no line break after the postal code.
                    If Not IsDBNull(Reader.Item("BillCity")) Then tAddress += Reader.Item("BillCity") + ", "
                    If Not IsDBNull(Reader.Item("BillState")) Then tAddress += Reader.Item("BillState") & " "
                    If Not IsDBNull(Reader.Item("BillPostal")) Then tAddress += Reader.Item("BillPostal")
                Else
                    If Not IsDBNull(Reader.Item("Company")) Then tAddress += Reader.Item("Company") & vbNewLine
                    If Not IsDBNull(Reader.Item("Address1")) Then tAddress += Reader.Item("Address1") & vbNewLine
                    If Not IsDBNull(Reader.Item("Address2")) Then tAddress += Reader.Item("Address2") & vbNewLine
                    If Not IsDBNull(Reader.Item("City")) Then tAddress += Reader.Item("City") + ", "
                    If Not IsDBNull(Reader.Item("State")) Then tAddress += Reader.Item("State") & " "
                    If Not IsDBNull(Reader.Item("Zip")) Then tAddress += Reader.Item("Zip")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Vendor Information Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Reader.Close()
        End Try

        ContactAddress = tAddress
    End Function

    ''' <summary>
    ''' Replaces the combo's items with every non-null QItem of the given QuickType, sorted by
    ''' QItem. When IncludeBlank is set, an empty entry is added first.
    ''' </summary>
    Public Sub FillQuickCombo(ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, QuickType As Int16, Optional ByVal IncludeBlank As Boolean = False)
        Dim SQL As String
        SQL = "SELECT * FROM QuickAssign WHERE ItemType = " & QuickType.ToString & " ORDER BY QItem"

        Dim ConString As String = MainConnect()
        Dim DbConnect As OleDbConnection = New OleDbConnection(ConString)

        Try
            DbConnect.Open()
        Catch ex As Exception
            ' A connection failure goes to the caller, and the combo's items are left as they were
            ' because clearing happens only after the connection opens.
            Throw (ex)
        End Try

        Dim DbCommand As OleDbCommand = New OleDbCommand(SQL, DbConnect)
        Dim DbReader As OleDbDataReader = DbCommand.ExecuteReader()
        cbo.Properties.Items.Clear()

        If IncludeBlank = True Then
            cbo.Properties.Items.Add("")
        End If

        If DbReader.HasRows Then
            While DbReader.Read()
                If Not IsDBNull(DbReader.Item("QItem")) Then
                    cbo.Properties.Items.Add(DbReader.Item("QItem"))
                End If
            End While
        End If

        DbReader.Close()
        DbConnect.Close()
    End Sub

End Module
