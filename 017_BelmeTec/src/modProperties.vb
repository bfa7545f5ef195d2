''' <summary>
''' Holds the shared startup state for the module: connection strings, the user's rights string and
''' the Rt_ permission flags that other code reads. The flags keep their True defaults until
''' MainStartup runs. MainStartup calls GetMCSet to load the connection strings once. It then reads
''' the command line and either grants a full-rights string or fetches one through
''' selveZa.clsModules.GetModuleRights, and AssignModuleRights turns that string into flags.
''' SetDataNavigator and FillQuickCombo use the flags and the main connection to set up DevExpress
''' controls, and the other helpers show a denial message, launch a process or return the program
''' folder.
''' </summary>
Module modProperties

    Public connMain As String = ""      ' Primary SQL connection
    Public connWork As String = ""      ' Work Order SQL connection
    Public connBuy As String = ""       ' Purchase Order SQL connection
    Public connUser As String = ""      ' Security Database SQL connection
    Public connIssues As String = ""    ' Safety Issues SQL connection
    Public connSafety As String = ""   ' Safety Folder SQL connection
    Public strUserGuid As String        ' User's log-on GUID will be injected via command line

    Public DemoMode As Boolean = True
    Public UserUID As String = ""
    Public UserModRights As String = StrDup(20, "0")
    Public AllowUpdate As Boolean = True
    'Module/User specific Permissions
    Public Rt_Admin As Boolean = True
    Public Rt_Edit As Boolean = True
    Public Rt_New As Boolean = True
    Public Rt_Delete As Boolean = True
    Public Rt_Print As Boolean = True
    Public Rt_Reports As Boolean = True
    Public Rt_Grid As Boolean = True
    Public Rt_Setup As Boolean = True
    Public Rt_Assets As Boolean = True
    Public Rt_Parts As Boolean = True
    Public Rt_Tree As Boolean = True
    Public Rt_Notes As Boolean = True
    Public Rt_WOs As Boolean = True
    Public ModuleID As Short = 7000

    Public Sub MainStartup()
        ' Let's get the settings from the set file
        GetMCSet()

        ' The command line will send us the user's GUID, which will serve to
        '  identify the user loggin in. Build the SQL connection strings too
        Dim strCmd As String = ""
        Dim strMess As String
        Dim mBll As selveZa.clsModules
        ' Comparing with Nothing treats it as an empty string, so strCmd stays empty when no
        ' arguments are passed.
        If Command() <> Nothing Then strCmd = Trim(Command())
        ' This exact argument is replaced with a fixed string of length 7, so the parsing below
        ' takes "1" from position 7.
        If Command() = "MSFenlemex" Then
            strCmd = "62554|1"
        End If
        ' strCmd is already trimmed, and an empty string also fails all three prefix tests, so
        ' this ends the program only when the command line is empty; any non-empty argument
        ' passes.
        If Trim(strCmd) = "" And (Mid(strCmd, 1, 5) <> "05496" And strCmd <> "MSFenlemex") And Mid(strCmd, 1, 5) <> "62554" Then
            strMess = "Illegal execution of application module. Module will now end." & vbCrLf & vbCrLf
            strMess = strMess & "Modules can only be launched from within the application itself."
            MessageBox.Show(strMess, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

        ' Now get the user's GUID passed to the module
        If strCmd = "MSFenlemex" Then
            UserModRights = StrDup(20, "1")
        Else
            If Len(strCmd) > 6 Then
                ' The first six characters are a prefix and the rest is the identifier, so
                ' "12345|abc" gives "abc"; six or fewer characters leave UserModRights all zeros.
                strUserGuid = Trim(Mid(strCmd, 7, Len(strCmd)))
                If Trim(strUserGuid) <> "" Then
                    If strUserGuid = "DemoMode" Or strUserGuid = "FullRights" Then
                        UserModRights = StrDup(20, "1")
                        If strUserGuid = "DemoMode" Then DemoMode = True
                    Else
                        Try
                            mBll = New selveZa.clsModules
                            ' A failed lookup shows the error and ends the program rather than
                            ' continuing with the all-zero default.
                            UserModRights = mBll.GetModuleRights(strUserGuid, selveZa.clsModules.ModuleNo.Properties, "")
                            mBll = Nothing

                        Catch ex As Exception
                            Dim exMess As String = "The module encountered an error and will now close." & vbCrLf & vbCrLf & ex.Message
                            MessageBox.Show(exMess, "Module Startup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End
                        End Try
                    End If
                End If
            End If
        End If
        ' Let's set the scope of rights for this module for our user
        AssignModuleRights()

    End Sub

    ''' <summary>
    ''' Maps UserModRights to the Rt_ flags by position: 1 is admin, and 4 to 15 are single
    ''' features, with 12 for work orders and 13 for parts. A "1" at position 1 skips every other
    ''' position, so an admin keeps all flags True. Mid returns an empty string past the end, so a
    ''' short string leaves later flags True; for example "0001" clears Admin but keeps Edit and
    ''' everything after it.
    ''' </summary>
    Private Sub AssignModuleRights()
        Dim strAll As String = UserModRights

        If Mid(strAll, 1, 1) = "0" Then Rt_Admin = False
        If Rt_Admin = False Then
            If Mid(strAll, 4, 1) = "0" Then Rt_Edit = False
            If Mid(strAll, 5, 1) = "0" Then Rt_New = False
            If Mid(strAll, 6, 1) = "0" Then Rt_Delete = False
            If Mid(strAll, 7, 1) = "0" Then Rt_Print = False
            If Mid(strAll, 8, 1) = "0" Then Rt_Reports = False
            If Mid(strAll, 9, 1) = "0" Then Rt_Grid = False
            If Mid(strAll, 10, 1) = "0" Then Rt_Setup = False
            If Mid(strAll, 11, 1) = "0" Then Rt_Assets = False
            If Mid(strAll, 13, 1) = "0" Then Rt_Parts = False
            If Mid(strAll, 14, 1) = "0" Then Rt_Tree = False
            If Mid(strAll, 15, 1) = "0" Then Rt_Notes = False
            If Mid(strAll, 12, 1) = "0" Then Rt_WOs = False
        End If

        ' Edit gates the dependent rights: without it, New, Delete, Grid, Setup, Notes and WOs are
        ' cleared whatever their own positions hold, while Print, Reports, Assets, Parts and Tree
        ' keep theirs.
        If Rt_Edit = False Then
            Rt_New = False
            Rt_Delete = False
            Rt_Grid = False
            Rt_Setup = False
            Rt_Notes = False
            Rt_WOs = False
        End If

    End Sub

    ''' <summary>
    ''' Sets the visibility of the Append, CancelEdit, EndEdit and Remove buttons from the current
    ''' flags, or hides all four when sReadOnly is True regardless of rights, so it reflects rights
    ''' only after MainStartup.
    ''' </summary>
    Public Sub SetDataNavigator(ByVal DataNav As DevExpress.XtraEditors.DataNavigator, Optional ByVal sReadOnly As Boolean = False)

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

    Public Sub GetMCSet()

        ' A non-empty main connection means settings are already loaded, so repeat calls return
        ' without querying again.
        If Trim(connMain) <> "" Then Exit Sub

        Dim mset As New selveZa.clsModules
        Dim strMCSet As String = RunPath() & "\MCSet.set"
        ' Values are copied only when GetConnections returns 1; any other result leaves every
        ' connection string empty and DemoMode at its True default.
        Dim Result As Integer = mset.GetConnections("")

        If Result = 1 Then
            connMain = Trim(mset.getMaindb)
            connWork = Trim(mset.getWOdb)
            connBuy = Trim(mset.getPOdb)
            connUser = Trim(mset.getUserdb)
            connIssues = Trim(mset.getIssues)
            connSafety = Trim(mset.getSafety)

            DemoMode = mset.getDemoMode
            UserUID = mset.getUserUID
        End If

        mset = Nothing

    End Sub

    Public Function RunPath() As String

        Return IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)

    End Function

    Public Enum pntAction
        pPreview
        pPrintDialog
        pNoDialog
        pExport
        pSaveTo
    End Enum ' Used for report actions with printing and exporting

    Public Enum pntElem
        pAssets = 1
        pInvent = 2
        pNotes = 3
    End Enum ' The element printPropertyElements prints after the property details

    ''' <summary>
    ''' Start failures are shown with the path and not passed on, so the caller cannot tell whether
    ''' the launch worked.
    ''' </summary>
    Public Sub LaunchApp(ByVal App_Path As String)
        Try
            System.Diagnostics.Process.Start(App_Path)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & App_Path, "Launch Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Refills cbo from QuickAssign rows whose ItemType equals QuickType, sorted by QItem,
    ''' optionally after a blank first entry; null QItem values are skipped.
    ''' </summary>
    Public Sub FillQuickCombo(ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, ByVal QuickType As Short, Optional ByVal IncludeBlank As Boolean = False)

        Dim sSql As String = "SELECT * FROM QuickAssign WHERE ItemType = " & QuickType.ToString & " ORDER BY QItem"
        Dim cmd As OleDb.OleDbCommand
        Dim cnQ As OleDb.OleDbConnection
        Dim drQ As OleDb.OleDbDataReader
        Dim strCon As String = MainConnect()
        cnQ = New OleDb.OleDbConnection(strCon)
        Try
            cnQ.Open()
        Catch ex As Exception
            Throw ex
        End Try

        cmd = New OleDb.OleDbCommand(sSql, cnQ)
        drQ = cmd.ExecuteReader()

        cbo.Properties.Items.Clear()
        If IncludeBlank = True Then cbo.Properties.Items.Add("")

        If drQ.HasRows Then
            Do While drQ.Read
                If Not IsDBNull(drQ!QItem) Then Call cbo.Properties.Items.Add(drQ!QItem)
            Loop
        End If
        drQ.Close()
        cnQ.Close()

    End Sub
#Region "Main Form Section"
    Public Function AppPath() As String

        Return IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)

    End Function

#End Region

End Module
