Imports DevExpress.Utils
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports zalsaRex
Imports selveZa
Imports zalnoVio

Module modSafety

    Public strUserUid As String
    Public UserModRights As String = StrDup(20, "0")
    Public DemoMode As Boolean = False
    Public AllowUpdate As Boolean = True

    Public Rt_Admin As Boolean = True  '1'
    Public Rt_Edit As Boolean = True  '4'
    Public Rt_New As Boolean = True  '5'
    Public Rt_Delete As Boolean = True  '6'
    Public Rt_Print As Boolean = True  '7'
    Public Rt_Reports As Boolean = True  '8'
    Public Rt_Grid As Boolean = True  '9'
    Public Rt_DB As Boolean = True  '10'
    Public Rt_Inc As Boolean = True  '11'
    Public Rt_Ass As Boolean = True  '12'
    Public Rt_Wit As Boolean = True  '13'
    Public Rt_Work As Boolean = True  '14'
    Public Rt_Ins As Boolean = True  '15'
    Public Rt_Tasks As Boolean = True  '16'
    Public Rt_WOs As Boolean = True  '17
    Public ModuleID As Integer = 17000

    Public Sub MainStartup()

        GetMCSet()

        Dim strCode As String = ""
        Dim sMsg As String
        Dim mSys As clsModules
        ' Command() returns the raw argument text after the executable name. It is trimmed here,
        ' so a blank argument string becomes "".
        If Command() <> vbNullString Then strCode = Trim$(Command())
        If Command() = "WelriTia" Then strCode = "05496|1"

        ' Once strCode is blank, Mid(strCode, 1, 5) is also blank and the other two tests are
        ' true. The warning and End are therefore reached only when no argument text was passed.
        ' End stops the whole process at once.
        If Trim(strCode) = "" And Mid(strCode, 1, 5) <> "05496" And strCode <> "WelriTia" Then
            sMsg = "Illegal execution of application module. Module will now end." & vbNewLine & vbNewLine
            sMsg += "Modules can only be launched from within the application itself."
            MessageBox.Show(sMsg, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

        If strCode = "WelriTia" Then
            ' "WelriTia" allows access to module without the launch from the main app.
            ' This is only to be used by MS during development.
            UserModRights = StrDup(20, "1")
        ElseIf Len(strCode) > 6 Then
            strUserUid = Trim(Mid(strCode, 7, Len(strCode)))
            If Trim(strUserUid) <> "" Then
                ' "DemoMode" and "FullRights" both get every rights character set to "1". Only
                ' "DemoMode" also sets the DemoMode flag.
                If strUserUid = "DemoMode" Or strUserUid = "FullRights" Then
                    UserModRights = StrDup(20, "1")
                    If strUserUid = "DemoMode" Then DemoMode = True
                Else
                    Try
                        mSys = New clsModules
                        ' GetModuleRights returns the rights string for this user and the Safety
                        ' module. Any exception shows its message and ends the application.
                        UserModRights = mSys.GetModuleRights(strUserUid, clsModules.ModuleNo.Safety, "")
                        mSys = Nothing
                    Catch ex As Exception
                        sMsg = "The module encountered an error and will now close." & vbNewLine & vbNewLine & _
                            ex.Message
                        MessageBox.Show(sMsg, "Module Startup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End
                    End Try
                End If
            End If
        End If

        ' This runs on every path that did not End. The Rt_ flags are only adjusted once it has
        ' run, and before that they all still read True.
        AssignModuleRights()

    End Sub

    ''' <summary>
    ''' A "0" in position 1 turns off Rt_Admin. An admin keeps every flag True and skips all the
    ''' per-flag checks. For a non-admin, only a literal "0" clears a flag. A short string leaves
    ''' the flags whose positions are missing still True, because Mid then returns "" and not "0".
    ''' For example, "0001" clears Admin, keeps Edit, and leaves positions 5 to 17 untouched.
    ''' </summary>
    Private Sub AssignModuleRights()

        Dim strP As String

        'module rights
        strP = UserModRights
        If Mid(strP, 1, 1) = "0" Then Rt_Admin = False

        If Not Rt_Admin Then

            If Mid(strP, 4, 1) = "0" Then Rt_Edit = False
            If Mid(strP, 5, 1) = "0" Then Rt_New = False
            If Mid(strP, 6, 1) = "0" Then Rt_Delete = False
            If Mid(strP, 7, 1) = "0" Then Rt_Print = False
            If Mid(strP, 8, 1) = "0" Then Rt_Reports = False
            If Mid(strP, 9, 1) = "0" Then Rt_Grid = False
            If Mid(strP, 10, 1) = "0" Then Rt_DB = False
            If Mid(strP, 11, 1) = "0" Then Rt_Inc = False
            If Mid(strP, 12, 1) = "0" Then Rt_Ass = False
            If Mid(strP, 13, 1) = "0" Then Rt_Wit = False
            If Mid(strP, 14, 1) = "0" Then Rt_Work = False
            If Mid(strP, 15, 1) = "0" Then Rt_Ins = False
            If Mid(strP, 16, 1) = "0" Then Rt_Tasks = False
            If Mid(strP, 17, 1) = "0" Then Rt_WOs = False
        End If

        ' Edit acts as a master switch. Without it, New, Delete, Grid and DB are forced off even
        ' if their characters are "1". Admins always keep Rt_Edit, so this only affects non-admin
        ' users.
        If Not Rt_Edit Then
            Rt_New = False
            Rt_Delete = False
            Rt_Grid = False
            Rt_DB = False
        End If

    End Sub

    ''' <summary>
    ''' In read-only mode the four editing buttons are hidden whatever rights the user has.
    ''' Otherwise Append follows Rt_New, Cancel and End Edit follow Rt_Edit, and Remove follows
    ''' Rt_Delete. No other navigator buttons are changed.
    ''' </summary>
    Public Sub SetDataNavigator(ByVal DataNav As DataNavigator, Optional ByVal sReadOnly As Boolean = False)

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
    ''' This shows the standard refusal message for a feature the user has no rights to.
    ''' </summary>
    Public Sub NotAllowed()
        Dim sMsg As String = "Sorry but you have not been granted the rights to use this feature."
        MessageBox.Show(sMsg, "Action Denied", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' This inserts one default SafeSettings row, with both counters at 1, prefix on and e-mail
    ''' off. The insert command comes from a command builder generated from a SELECT * query. It
    ''' returns True on success, or False after showing the error. NewIncidentID calls it when the
    ''' table is empty.
    ''' </summary>
    Public Function CreateSettings() As Boolean

        Dim sRtn As Boolean = False
        Dim da As OleDbDataAdapter
        Dim dr As DataRow
        Dim ds As New ObmeRelDataSet

        dr = ds.Tables("SafeSettings").NewRow()

        With dr
            .BeginEdit()
            .Item("NextNo") = 1
            .Item("UsePrefix") = True
            .Item("UseEMail") = False
            .Item("EMailAddress") = " "
            .Item("NextIncident") = 1
            .Item("NextInspect") = 1

            .EndEdit()
        End With
        ds.Tables("SafeSettings").Rows.Add(dr)

        Try
            Dim strCn As String = SafeData.SafeConnect()
            Dim strSQL As String = "SELECT * FROM SafeSettings "
            da = New OleDbDataAdapter(strSQL, strCn)
            Dim daCB As New OleDbCommandBuilder(da)
            da.InsertCommand = daCB.GetInsertCommand()
            da.Update(ds, "SafeSettings")
            ' AcceptChanges marks the inserted row as unchanged once the database write has
            ' succeeded.
            ds.AcceptChanges()

            sRtn = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create Issue Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            sRtn = False
        End Try

        Return sRtn

    End Function

    ''' <summary>
    ''' This has two phases. First a data reader reads the first SafeSettings row and builds a
    ''' "yyMM-n" number. Then an adapter reloads the table and writes the next counter value back.
    ''' On failure it returns "Error".
    ''' </summary>
    Public Function NewIncidentID(Optional ByVal RowBack As Boolean = False, Optional ByVal IsInspect As Boolean = False) As String

        Dim iRtn As Integer = -1
        Dim mSQL As String
        Dim msg As String
        Dim da As OleDbDataAdapter
        Dim dr As DataRow
        Dim ds As ObmeRelDataSet
        Dim cb As OleDbCommandBuilder
        Dim dreader As OleDbDataReader
        Dim mSettingsID As Integer
        Dim mNumber As Integer
        Dim mPrefix As Boolean

        mSQL = "SELECT * FROM SafeSettings"
        NewIncidentID = "Error"

        dreader = SafeData.SafeDataReader(mSQL)

        Try
            ' An empty table gets a default row, and the reader is reopened. If the table is still
            ' empty, the function returns "Error" without saving anything.
            If Not dreader.HasRows Then
                If CreateSettings() Then
                    dreader.Close()
                    dreader = SafeData.SafeDataReader(mSQL)
                End If
                If Not dreader.HasRows Then
                    NewIncidentID = "Error"
                    dreader.Close()
                    Exit Function
                End If
            End If

            ' Only the first row is read, and its SettingsID identifies the row to update later.
            dreader.Read()
            mSettingsID = CInt(dreader.Item("SettingsID"))

            If Not IsInspect Then
                If Not IsDBNull(dreader.Item("NextIncident")) Then

                    ' RowBack stores the counter one lower, while normal use stores it one higher.
                    ' For example, if NextIncident is 7, normal use returns "yyMM-7" and stores 8,
                    ' and RowBack stores 6.
                    If RowBack Then
                        mNumber = CInt(dreader.Item("NextIncident") - 1)
                    Else
                        mNumber = CInt(dreader.Item("NextIncident") + 1)
                    End If


                Else
                    ' A null counter is treated as 1, so the value 2 is stored next.
                    mNumber = 2
                End If

                ' The incident number shown is always the stored counter as read, not mNumber.
                NewIncidentID = Format(DateAndTime.Now, "yyMM") & "-" & Trim(If(IsDBNull(dreader.Item("NextIncident")), "1", dreader.Item("NextIncident")).ToString)
            Else
                If Not IsDBNull(dreader.Item("NextInspect")) Then
                    If RowBack Then
                        mNumber = CInt(dreader.Item("NextInspect") - 1)
                    Else
                        mNumber = CInt(dreader.Item("NextInspect") + 1)
                    End If
                Else
                    mNumber = 2
                End If
                ' The inspection number is derived from mNumber instead. Without RowBack, mNumber
                ' - 1 equals the stored value. With RowBack it is two less: a NextInspect of 7
                ' gives mNumber 6 and an ID ending "-5".
                NewIncidentID = Format(DateAndTime.Now, "yyMM") & "-" & Trim((mNumber - 1).ToString)
            End If
            

        Catch ex As Exception
            ' An error in the read phase returns "Error" before the save phase, so the counter is
            ' left unchanged.
            NewIncidentID = "Error"
            MessageBox.Show(ex.Message, "New Incident ID (Read)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        dreader.Close()

        mSQL = "SELECT * FROM SafeSettings"
        da = New OleDbDataAdapter(mSQL, SafeData.SafeConnect())
        ds = New ObmeRelDataSet
        Try
            da.Fill(ds, "SafeSettings")
            ' Rows.Find looks the row up by the table's primary key, using the SettingsID read
            ' earlier.
            dr = ds.Tables("SafeSettings").Rows.Find(mSettingsID.ToString)
            dr.BeginEdit()
            If Not IsInspect Then
                dr.Item("NextIncident") = mNumber
            Else
                dr.Item("NextInspect") = mNumber
            End If
            dr.EndEdit()

            cb = New OleDbCommandBuilder(da)
            da.UpdateCommand = cb.GetUpdateCommand
            da.Update(ds, "SafeSettings")
            ds.AcceptChanges()

        Catch ex As Exception
            ' If the save fails, the ID that was built is replaced by "Error" and the stored
            ' counter stays where it was.
            NewIncidentID = "Error"
            MessageBox.Show(ex.Message, "New Incident ID (Save)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Function

#Region "Incident Tab Code"

    ''' <summary>
    ''' Choose is 1-based, so Index 0 maps to the first entry. An Index outside the list makes
    ''' Choose return Nothing. The five lookups below work the same way.
    ''' </summary>
    Public Function IncType(ByVal Index As Short) As String
        Return Choose(Index + 1, "First Aid", "Lost Time", "Near Miss", "Medical Treatment", "Restricted Work",
          "Property Damage", "Hazard ID", "Other")
    End Function

    Public Function IncWorkStatus(ByVal Index As Short) As String
        Return Choose(Index + 1, "Returned", "Did Not Return")
    End Function

    Public Function IncTreatment(ByVal Index As Short) As String
        Return Choose(Index + 1, "None", "In-House", "Hospital/Clinic")
    End Function

    Public Function IncServerity(ByVal Index As Short) As String
        Return Choose(Index + 1, "Major", "Serious", "Minor")
    End Function

    Public Function IncProbability(ByVal Index As Short) As String
        Return Choose(Index + 1, "Frequent", "Occassional", "Rare")
    End Function

    Public Function IncDuties(ByVal Index As Short) As String
        Return Choose(Index + 1, "Yes", "No", "N/A")
    End Function

#End Region

#Region "Common Function"

    ''' <summary>
    ''' This returns the Reference of the incident with the given id. It returns a single space when
    ''' no row is found or the field is null.
    ''' </summary>
    Public Function IncReference(ByVal IncUid As Integer) As Object
        Dim sRtn As Object = " "
        Dim mSQL As String = "SELECT * FROM Incidents WHERE IncidentID = " & IncUid.ToString & " ORDER BY IncidentID"
        Dim drB As OleDbDataReader = SafeData.SafeDataReader(mSQL)
        If drB.HasRows Then
            drB.Read()
            If Not IsDBNull(drB.Item("Reference")) Then
                sRtn = drB.Item("Reference")
            End If
        End If
        drB.Close()

        Return sRtn
    End Function

    ''' <summary>
    ''' The combo is filled with the non-null QItem values of one ItemType, sorted by QItem. When
    ''' fAsset is not blank, it is placed into the SQL text unchanged as the AssetID value.
    ''' </summary>
    Public Sub FillSafeCombo(ByVal cbo As ComboBoxEdit, ByVal QuicKAssignType As Short, Optional ByVal IncludeBlank As Boolean = False,
                         Optional ByVal fAsset As String = "")

        With cbo
            .Properties.Items.Clear()
        End With

        Dim mSql As String = "SELECT * FROM QuicKAssign WHERE ItemType = " & QuicKAssignType.ToString & " ORDER BY QItem"

        If Trim(fAsset) <> "" Then
            mSql = "SELECT * FROM QuicKAssign Where ItemType = " & QuicKAssignType.ToString & " AND AssetID = " & fAsset & " ORDER BY QItem"
        End If

        Dim strConn As String = SafeData.SafeConnect()
        Dim cnNW As New OleDbConnection(strConn)

        Try
            ' If the connection fails to open, the message is shown and the exception is rethrown
            ' to the caller.
            cnNW.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fill Issues Combos", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Throw ex
        End Try

        Dim cmd As New OleDbCommand(mSql, cnNW)
        Dim mReader As OleDbDataReader

        Try
            mReader = cmd.ExecuteReader

        Catch ex As Exception
            ' If the query fails, the message is shown and the sub returns with the combo already
            ' cleared and no blank entry added.
            MessageBox.Show(ex.Message, "Fill Issues Combos", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnNW.Close()
            Exit Sub
        End Try

        ' The optional blank entry is added before the query results, so it appears first in the
        ' list.
        If IncludeBlank Then cbo.Properties.Items.Add("")

        If mReader.HasRows Then
            Do While mReader.Read
                If Not IsDBNull(mReader.Item("QItem")) Then cbo.Properties.Items.Add(mReader.Item("QItem"))
            Loop
        End If

        mReader.Close()
        cnNW.Close()

    End Sub

#End Region

End Module
