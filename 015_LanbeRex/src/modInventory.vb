''' <summary>
''' Startup, user rights and shared data helpers for the inventory module. MainStartup runs first:
''' it loads connections, reseeds the Inventory counter, reads the command-line switch, fetches or
''' grants a 20-character rights string and then turns that string into the Rt_ flags. Forms read
''' those flags through SetDataNavigator and NotAllowed. The remaining functions open their own
''' OleDb connections to read part groups, images and quick-pick lists, or add rows through
''' PartsData.
''' </summary>
Module modInventory
    Public strUserID As String
    ''' <summary>
    ''' One character per right, where "0" means denied. AssignModuleRights reads positions 1 and 4
    ''' to 11.
    ''' </summary>
    Public UserModRights As String = StrDup(20, "0")
    Public PartID As Integer = -1
    Public ModuleID As Short = 3000
    Public DemoMode As Boolean = False
    Public AllowUpdate As Boolean = True

    ''' <summary>
    ''' Every Rt_ flag starts True and AssignModuleRights only ever clears it, so the flags are
    ''' correct only if that routine runs once, after UserModRights is final.
    ''' </summary>
    Public Rt_Admin As Boolean = True
    Public Rt_Edit As Boolean = True
    Public Rt_New As Boolean = True
    Public Rt_Delete As Boolean = True
    Public Rt_Print As Boolean = True
    Public Rt_Reports As Boolean = True
    Public Rt_Grid As Boolean = True
    Public Rt_Setup As Boolean = True
    Public Rt_Notes As Boolean = True


    Public Sub MainStartup()
        ' Connections must be defined before ResetAuto, because ResetAuto opens
        ' PartsData.MainConnect.
        GetMCSet()       'get connections and define global variables

        Dim strMsg As String
        Dim strSwitch As String = ""

        ' An empty command line leaves strSwitch as "".
        If Command() <> Nothing Then
            strSwitch = Trim(Command())
        End If

        ' The counter is reseeded before the switch is checked, so it happens even when the module
        ' then ends for a bad startup.
        ResetAuto()

        If Command() = "MSFenlemex" Then
            strSwitch = "1"
        End If
        ' All three conditions hold together only when the switch is blank, so only an empty or
        ' all-space switch ends the process here.
        If Trim(strSwitch) = "" And Mid(strSwitch, 1, 5) <> "05496" And strSwitch <> "MSFenlemex" Then
            strMsg = "Illegal execution of application module. Module will now end." & vbCrLf & vbCrLf
            strMsg = strMsg & "Modules can only be launched from within the application itself."
            MessageBox.Show(strMsg, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

        If strSwitch = "MSFenlemex" Then
            UserModRights = StrDup(20, "1")
        Else   'get actual rights
            ' The first six characters of the switch are skipped and the rest is the user ID. A
            ' seven-character switch yields a one-character ID.
            If Len(strSwitch) > 6 Then
                strUserID = Trim(Mid(strSwitch, 7, Len(strSwitch)))
                If Trim(strUserID) <> "" Then

                    ' These two IDs get all twenty rights without a lookup. DemoMode also raises
                    ' the DemoMode flag.
                    If strUserID = "DemoMode" Or strUserID = "FullRights" Then
                        UserModRights = StrDup(20, "1")
                        If strUserID = "DemoMode" Then
                            DemoMode = True
                        End If
                    Else
                        Try
                            Dim myMod As New selveZa.clsModules
                            ' Any failure in the rights lookup ends the process after showing the
                            ' exception text.
                            UserModRights = myMod.GetModuleRights(strUserID, selveZa.clsModules.ModuleNo.Inventory, "")
                            myMod = Nothing
                        Catch ex As Exception
                            Dim strmsg1 As String = "The module encountered an error and will now close." & vbCrLf & vbCrLf
                            strmsg1 = strmsg1 & ex.Message
                            MessageBox.Show(strmsg1, "Module Startup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End
                        End Try
                    End If

                End If
            End If
        End If

        AssignModuleRights()
    End Sub

    Private Sub AssignModuleRights()

        Dim sRights As String = UserModRights
        ' A "1" in position 1 keeps Rt_Admin True and skips every per-right check, so an admin
        ' keeps all flags.
        If Mid(sRights, 1, 1) = "0" Then
            Rt_Admin = False
        End If
        If Rt_Admin = False Then
            If Mid(sRights, 4, 1) = "0" Then
                Rt_Edit = False
            End If
            If Mid(sRights, 5, 1) = "0" Then
                Rt_New = False
            End If
            If Mid(sRights, 6, 1) = "0" Then
                Rt_Delete = False
            End If
            If Mid(sRights, 7, 1) = "0" Then
                Rt_Print = False
            End If
            If Mid(sRights, 8, 1) = "0" Then
                Rt_Reports = False
            End If
            If Mid(sRights, 9, 1) = "0" Then
                Rt_Grid = False
            End If
            If Mid(sRights, 10, 1) = "0" Then
                Rt_Setup = False
            End If
            If Mid(sRights, 11, 1) = "0" Then
                Rt_Notes = False
            End If
        End If

        ' Without edit or admin, the dependent rights are cleared even if their own characters are
        ' "1". For example, "0001000000..." leaves only Edit. "0000001100..." denies Edit, so
        ' Print and Reports stay True while New, Delete, Grid, Setup and Notes are forced False.
        If Rt_Edit = False And Rt_Admin = False Then
            Rt_New = False
            Rt_Delete = False
            Rt_Grid = False
            Rt_Setup = False
            Rt_Notes = False
        End If

    End Sub

    ''' <summary>
    ''' Read-only mode hides the four editing buttons whatever the user's rights. Otherwise each
    ''' button follows its Rt_ flag, so call this only after MainStartup.
    ''' </summary>
    Public Sub SetDataNavigator(ByVal DataNav As DevExpress.XtraEditors.DataNavigator, Optional ByVal sReadOnly As Boolean = False)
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

    Public Sub NotAllowed()
        Dim str1 As String = "Sorry but you have not been granted the rights to use this feature."
        MessageBox.Show(str1, "Action Denied", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Builds a default ModSettings row for module 3000, with a twenty-zero options string and
    ''' labels for ten user fields.
    ''' </summary>
    Public Function CreateSettings() As Boolean   'Creates the ModSettings record
        CreateSettings = False
        Dim ds1 As New MCMainDataSet
        Dim r1 As DataRow

        r1 = ds1.Tables("ModSettings").NewRow
        r1.BeginEdit()
        With r1
            .Item("ModuleNo") = 3000
            .Item("OptionsString") = "00000000000000000000"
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
        r1.EndEdit()
        ds1.Tables("ModSettings").Rows.Add(r1)
        Return CreateSettings
    End Function


    ''' <summary>
    ''' Links a part to a group by adding one Parts_Assign row with GroupCnt and PartCnt, and
    ''' returns whatever PartsData.PostMainChanges reports.
    ''' </summary>
    Public Function AssignGroup(ByVal PartID As Integer, ByVal GroupID As Integer) As Boolean
        AssignGroup = False
        Dim ds1 As New MCMainDataSet
        Dim r1 As DataRow
        r1 = ds1.Tables("Parts_Assign").NewRow
        r1.BeginEdit()
        With r1
            .Item("GroupCnt") = GroupID
            .Item("PartCnt") = PartID
            .Item("Description") = ""
        End With
        r1.EndEdit()
        ds1.Tables("Parts_Assign").Rows.Add(r1)

        AssignGroup = PartsData.PostMainChanges("Parts_Assign", ds1)
    End Function

    ''' <summary>
    ''' Looks up the assignment through a joined query and returns the AssignID of the first
    ''' matching row, or -1. Single quotes in the group name are doubled so the literal stays
    ''' intact. Any error shows the message with the SQL text.
    ''' </summary>
    Public Function FindGroupID_Old(ByVal GroupName As String, ByVal PartID As Integer) As Integer
        On Error GoTo L0
        FindGroupID_Old = -1
        Dim strSQL As String
        strSQL = "SELECT Parts_Groups.*, Parts_Assign.* FROM Parts_Groups INNER JOIN Parts_Assign ON Parts_Groups.GroupID = "
        strSQL = strSQL & "Parts_Assign.GroupID WHERE PartID = " & PartID.ToString & " AND Parts_Groups.Description = '" & Replace(GroupName, "'", "''") & "'"
        Dim strMsg As String
        Dim dr1 As System.Data.OleDb.OleDbDataReader = PartsData.MainDataReader(strSQL)

        If dr1.HasRows Then
            dr1.Read()
            FindGroupID_Old = dr1("AssignID")
        End If

        dr1.Close()
        Exit Function
L0:
        strMsg = Err.Description & vbCrLf & vbCrLf & "SQL: " & strSQL
        MessageBox.Show(strMsg, "FindGroupID", MessageBoxButtons.OK, MessageBoxIcon.Error)
        If dr1 IsNot Nothing Then dr1.Close()
    End Function

    ''' <summary>
    ''' Two-step lookup. First it finds the lowest GroupID whose description matches, then the
    ''' Parts_Assign row for that part and group. It returns the AssignID, or -1 when the connection
    ''' fails, no group matches or the part is not assigned.
    ''' </summary>
    Public Function FindGroupID(ByVal GroupName As String, ByVal PartID As Integer) As Integer
        Dim ctn As System.Data.OleDb.OleDbConnection
        Dim AssignID, GroupID As Integer        'these are the record counters
        AssignID = -1
        GroupID = -1
        ctn = New System.Data.OleDb.OleDbConnection(connMain)

        Try
            ctn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Connection Open (FindGroupID)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo L0
        End Try

        Dim sSQL1 As String = "SELECT * FROM Parts_Groups WHERE Description = ? ORDER BY GroupID"
        Dim dr1 As System.Data.OleDb.OleDbDataReader
        Try
            Dim cmd1 As New System.Data.OleDb.OleDbCommand(sSQL1, ctn)
            ' A Nothing group name is sent as an empty string, so the parameter always has a
            ' value.
            cmd1.Parameters.AddWithValue("@Description", If(GroupName, ""))
            dr1 = cmd1.ExecuteReader
            If dr1.HasRows Then
                dr1.Read()
                GroupID = dr1.Item("GroupID")
            End If
            dr1.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & sSQL1, "Open Data Reader1 (FindGroupID)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ctn.Close()
        End Try

        ' The second query runs only when a group was found, because GroupID stays -1 otherwise.
        If GroupID > -1 Then
            Dim sSQL2 As String = "SELECT * FROM Parts_Assign WHERE PartCnt = " & PartID.ToString & " AND GroupCnt = " & GroupID.ToString & " ORDER BY GroupCnt "
            Try
                Dim cmd2 As New System.Data.OleDb.OleDbCommand(sSQL2, ctn)
                dr1 = cmd2.ExecuteReader
                If dr1.HasRows Then
                    dr1.Read()
                    AssignID = dr1.Item("AssignID")
                End If
                dr1.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message & vbCrLf & vbCrLf & sSQL2, "Open Data Reader2 (FindGroupID)", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ctn.Close()
            End Try
        End If

        ctn.Close()
L0:
        Return AssignID
    End Function

    ''' <summary>
    ''' Fills a fresh DataSet from strSql and decodes the byte field of the last returned row into
    ''' an Image. It returns Nothing when no rows come back, or after showing the error when
    ''' decoding fails.
    ''' </summary>
    Public Function GetDBImage(ByVal strSql As String, ByVal strTable As String, ByVal strField As String, ByVal strConnect As String) As Image

        Dim cnn As System.Data.OleDb.OleDbConnection
        Dim objCmd As System.Data.OleDb.OleDbCommand
        Dim objAdp As System.Data.OleDb.OleDbDataAdapter
        Dim ds As DataSet
        Dim iCnt As Integer
        Dim b1() As Byte
        Dim img1 As Image = Nothing

        cnn = New System.Data.OleDb.OleDbConnection(strConnect)
        objCmd = New System.Data.OleDb.OleDbCommand(strSql, cnn)
        objAdp = New System.Data.OleDb.OleDbDataAdapter(objCmd)
        ds = New DataSet
        objAdp.Fill(ds, strTable)

        iCnt = ds.Tables(strTable).Rows.Count
        If iCnt > 0 Then
            Try
                ' With three rows iCnt is 3, so row index 2, the last one, supplies the image.
                b1 = ds.Tables(strTable).Rows(iCnt - 1).Item(strField)
                ' The stream is not closed here. GDI+ reads from the source stream for as long as
                ' the image lives.
                Dim m1 As New IO.MemoryStream(b1)
                img1 = Image.FromStream(m1)
            Catch ex As Exception
                cnn.Close()
                MessageBox.Show(ex.Message, "Get Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Function
            End Try
        End If
        cnn.Close()
        Return img1
    End Function

    ''' <summary>
    ''' Replaces the combo's items with the QuickAssign entries of one item type, sorted by QItem,
    ''' skipping null entries. With IncludeBlank the first item is an empty string.
    ''' </summary>
    Public Sub FillQuickCombo(ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, ByVal QuickType As Short, Optional ByVal IncludeBlank As Boolean = False)
        Dim strSQL As String = "SELECT * FROM QuickAssign WHERE ItemType = " & QuickType.ToString & " ORDER BY QItem"
        Dim strConn As String = PartsData.MainConnect
        Dim ctn As New System.Data.OleDb.OleDbConnection(strConn)

        Try
            ctn.Open()
        Catch ex As Exception
            ' A failed open is passed to the caller unchanged, so no reader or item list is
            ' touched.
            Throw ex
        End Try

        Dim cmd As New System.Data.OleDb.OleDbCommand(strSQL, ctn)
        Dim dr As System.Data.OleDb.OleDbDataReader = cmd.ExecuteReader
        cbo.Properties.Items.Clear()
        If IncludeBlank Then
            cbo.Properties.Items.Add("")
        End If

        If dr.HasRows Then
            While dr.Read
                If Not IsDBNull(dr.Item("QItem")) Then
                    cbo.Properties.Items.Add(dr.Item("QItem"))
                End If
            End While
        End If

        dr.Close()
        ctn.Close()
    End Sub

    ''' <summary>
    ''' Sets the Jet/Access AutoNumber seed of Inventory.PartCnt to one above the current highest
    ''' value, so new parts do not reuse counters. With a highest PartCnt of 57 the statement
    ''' becomes COUNTER(58). With an empty table iCnt stays 1 and the seed becomes 2.
    ''' </summary>
    Public Sub ResetAuto()
        Dim strTable As String = "Inventory"
        Dim strColumn As String = "PartCnt"
        Dim CtrSql As String = "SELECT PartCnt FROM Inventory ORDER BY PartCnt DESC"

        Dim strConnect As String = PartsData.MainConnect()

        Dim cnn As New System.Data.OleDb.OleDbConnection(strConnect)

        Try
            cnn.Open()
        Catch ex As Exception
            Throw ex
        End Try

        Dim cmd1 As New System.Data.OleDb.OleDbCommand(CtrSql, cnn)
        Dim dr1 As System.Data.OleDb.OleDbDataReader = cmd1.ExecuteReader
        Dim iCnt As Integer = 1
        Dim sSQL As String

        If dr1.HasRows Then
            dr1.Read()
            ' The query sorts descending, so the first row holds the maximum.
            iCnt = dr1.Item("PartCnt")   'get the highest part counter
        End If
        dr1.Close()
        iCnt = iCnt + 1

        sSQL = "ALTER TABLE " & strTable & " ALTER COLUMN " & strColumn & " COUNTER(" & iCnt & ");"

        Using cnn
            Using command As New System.Data.OleDb.OleDbCommand()
                With command
                    .Connection = cnn
                    .CommandText = sSQL
                    Try
                        command.ExecuteNonQuery()
                        ' A failed reseed is silent unless the module was started with the
                        ' MSFenlemex switch, in which case the error and SQL are shown.
                        Console.WriteLine("Column Reseeded")
                    Catch ex As Exception
                        If Microsoft.VisualBasic.Interaction.Command() = "MSFenlemex" Then
                            MessageBox.Show(ex.Message & vbCrLf & sSQL, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    End Try
                End With
            End Using
            cnn.Close()
        End Using

    End Sub

End Module
