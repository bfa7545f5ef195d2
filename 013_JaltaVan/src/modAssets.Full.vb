Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports selveZa
Imports zalsaRex
Imports renteZo
Imports drabeRex
Imports smcBarcodes
Imports talviRio

''' <summary>
''' Module-level fields hold the start-up state. MainStartup fills strUserUid and UserModRights
''' once, and AssignModuleRights turns the rights string into the Rt_ flags that the module's forms
''' read.
''' </summary>
Module modAssets
    'file information variables
    Public ModuleID As Short = 4000
    ''' <summary>
    ''' Set True only when the user id passed on the command line is exactly DemoMode, and that id
    ''' also gets full rights.
    ''' </summary>
    Public DemoMode As Boolean = False
    Public AllowUpdate As Boolean = True
    ''' <summary>
    ''' Holds the user id taken from the command line from its seventh character on. It stays
    ''' Nothing when the command line is six characters or shorter.
    ''' </summary>
    Public strUserUid As String

    'user rights array variables
    Public UserModRights As String = StrDup(20, "0")

    ''' <summary>
    ''' Each Rt_ flag starts True and AssignModuleRights can only clear it. These start values are
    ''' therefore what a rights string leaves untouched, and running that method a second time
    ''' cannot give rights back.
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
    ''' <summary>
    ''' This is the only flag that starts False. It is set True for a non-admin user who lacks any
    ''' of edit, new or delete.
    ''' </summary>
    Public Rt_LookEdit As Boolean = False
    Public Rt_HistEdit As Boolean = True

    ''' <summary>
    ''' Must run before the start-up form. It loads settings with GetMCSet, checks the command line,
    ''' loads the rights string for the user and then sets the Rt_ flags, or ends the process with
    ''' End when start-up fails.
    ''' </summary>
    Public Sub MainStartup()

        'NOTE - the following procedure runs before the start-up
        'form.

        GetMCSet()

        Dim strPassedString As String = ""

        'see if the command line argument contains some information
        'that is being passed from the parent form to this module
        'if not, then just exit
        Dim strMsg As String
        ' With no arguments Command() returns an empty string, which compares equal to Nothing, so
        ' strPassedString keeps its empty start value.
        If Command() <> Nothing Then
            strPassedString = Trim(Command())
        End If
        ' The three tests are joined with And, and a blank string also passes the second and
        ' third, so the module ends only when the command line is blank; any other text goes on.
        If Trim(strPassedString) = "" And Mid(strPassedString, 1, 5) <> "05496" And strPassedString <> "JQSample" Then
            strMsg = "Illegal execution of application module. Module will now end." & vbNewLine & vbNewLine
            strMsg = strMsg & "Modules can only be launched from within the application itself."
            MessageBox.Show(strMsg, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

        'if ok, then the user passed some type of legit information on
        'the command line

        'evaluate the user's id, then retrieve the rights
            If Len(strPassedString) > 6 Then
                ' Characters one to six are skipped and the rest is the user id. A string of six
                ' characters or fewer leaves UserModRights at its twenty zeros, which
                ' AssignModuleRights turns into every flag False except Rt_LookEdit.
                strUserUid = Trim(Mid(strPassedString, 7, Len(strPassedString)))
                'if the user id is still blank, then just exit
                'out of the program, no harm done
                If Trim(strUserUid) <> "" Then

                    'userid approved
                    If strUserUid = "DemoMode" Or strUserUid = "FullRights" Then
                        ' Twenty ones make AssignModuleRights leave every flag at its start value,
                        ' so Rt_LookEdit stays False.
                        UserModRights = StrDup(20, "1")
                        If strUserUid = "DemoMode" Then DemoMode = True
                    Else
                        Try
                            Dim rights As New clsModules
                            ' The rights string comes back from clsModules for this module and is
                            ' read by position in AssignModuleRights. Any failure here shows the
                            ' message and ends the module.
                            UserModRights = rights.GetModuleRights(strUserUid, clsModules.ModuleNo.Assets, "")
                            rights = Nothing
                        Catch ex As Exception
                            Dim strMessage As String = "The module encountered an error and will now close." & vbCrLf & vbCrLf & ex.Message
                            MessageBox.Show(strMessage, "Module Startup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End
                        End Try
                    End If

                End If
            End If

        'now after the array has been loaded, assign
        'the boolean security variables so the
        'rest of the forms in this module can access them.
        AssignModuleRights()

    End Sub

    ''' <summary>
    ''' Reads UserModRights by position: character 1 is admin, and characters 4 to 13 map in order
    ''' to edit, new, delete, print, reports, grid, setup, DB, docs and history edit. Characters 2,
    ''' 3 and 14 onward are not read. Only a "0" clears a flag, so a missing character (Mid returns
    ''' "") keeps it; for example, a rights string of just "0" clears admin and nothing else.
    ''' </summary>
    Private Sub AssignModuleRights()
        Dim strTemp As String = UserModRights
        If Mid(strTemp, 1, 1) = "0" Then
            Rt_Admin = False
        End If

        ' An admin skips this block, so every other flag keeps its start value whatever the rest
        ' of the string holds.
        If Rt_Admin = False Then
            If Mid(strTemp, 4, 1) = "0" Then Rt_Edit = False
            If Mid(strTemp, 5, 1) = "0" Then Rt_New = False
            If Mid(strTemp, 6, 1) = "0" Then Rt_Delete = False
            If Mid(strTemp, 7, 1) = "0" Then Rt_Print = False
            If Mid(strTemp, 8, 1) = "0" Then Rt_Reports = False
            If Mid(strTemp, 9, 1) = "0" Then Rt_Grid = False
            If Mid(strTemp, 10, 1) = "0" Then Rt_Setup = False
            If Mid(strTemp, 11, 1) = "0" Then Rt_DB = False
            If Mid(strTemp, 12, 1) = "0" Then Rt_Docs = False
            ' Uses the three flags just read, so Rt_LookEdit turns True when any of edit, new or
            ' delete was cleared.
            If Rt_Edit = False Or Rt_New = False Or Rt_Delete = False Then Rt_LookEdit = True
            If Mid(strTemp, 13, 1) = "0" Then Rt_HistEdit = False
        End If

        ' Without edit, the flags for new, delete, grid, setup, DB and docs are cleared too,
        ' whatever their own characters say; print, reports and history edit keep theirs. For
        ' example, "0001111111111" leaves everything but admin True, while "0000111111111" clears
        ' edit and with it new, delete, grid, setup, DB and docs.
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
    ''' Shared message that the forms show when an Rt_ flag forbids an action. It only informs and
    ''' does not stop anything itself.
    ''' </summary>
    Public Sub NotAllowed()
        Dim strMsg As String = "Sorry, but you do not have the proper rights to perform this operation."
        MessageBox.Show(strMsg, "Invalid Rights", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Builds one default ModSettings row for module 4000 with a new GUID key, twenty zeros as
    ''' options and placeholder labels for the ten user fields. It returns whatever PostMainChanges
    ''' reports for saving it.
    ''' </summary>
    Public Function CreateSettings() As Boolean
        Dim blnGood As Boolean = False
        Dim mcData As New MCMainDataSet
        Dim dRow As DataRow = mcData.Tables("ModSettings").NewRow

        dRow.BeginEdit()
        With dRow
            .Item("SettingsID") = Guid.NewGuid
            .Item("ModuleNo") = 4000
            .Item("OptionsString") = "00000000000000000000"

            'add the user field groups here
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
        dRow.EndEdit()

        mcData.Tables("ModSettings").Rows.Add(dRow)

        blnGood = PostMainChanges("ModSettings", mcData)

        Return blnGood
    End Function
    ''' <summary>
    ''' Asks the user for a method and figures, then returns the asset cost minus one period's
    ''' depreciation as text. It returns "" when the user cancels or enters something unusable, and
    ''' in that case cbo is left alone.
    ''' </summary>
    Public Function AssetDepreciation(AssetCost As Double, cbo As ComboBoxEdit, Optional Salvage As Double = 0D, _
                                      Optional Life As Double = 2D, Optional theYear As Short = 1) As String

        'Double Declining (accelerated method)
        'formula = ((cost - total depreciation for prior periods)X 2) / life

        Dim ret As String = ""
        Dim strMsg As String = "Click YES to use the 'double-declining method." & vbNewLine & vbNewLine
        strMsg = strMsg & "Click NO to use the 'straight-line' method" & vbNewLine & vbNewLine
        strMsg = strMsg & "Click CANCEL to abort."
        ' Yes picks double-declining and No picks straight-line. x is kept and checked again when
        ' the figure is computed, and Cancel or closing the box returns "" at once.
        Dim x As DialogResult = MessageBox.Show(strMsg, "Calculate Depreciation", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        If x = Windows.Forms.DialogResult.Cancel Then Return ret
        If x = DialogResult.Yes Then
            strMsg = "This option uses double-declining balance method to calculate the depreciation at an accelerated rate. "
            strMsg = strMsg & "The following formula is used:" & vbNewLine & vbNewLine
            strMsg = strMsg & "Depreciation over period = ((cost - total depreciation from prior periods) X 2) / life" & vbNewLine & vbNewLine
        Else
            strMsg = "This option uses the straight-line depreciation of an asset for a single period, given "
            strMsg = strMsg & "the asset's initial cost, and the salvage value at the end of the asset's useful life "
            strMsg = strMsg & " in years." & vbNewLine & vbNewLine & vbNewLine
        End If
        ' Cancel on the explanation box also returns "" before any figures are asked for.
        If MessageBox.Show(strMsg, "Depreciation Selection", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Cancel Then Return ret

        Dim strPrecision As String = "########0.00"
        Dim Dep As Double
        Dim intCost As Double
        Dim intSalvage As Double
        Dim intLife As Double
        Dim intYear As Double

        'amount of dollars (cost)
        Try
            strMsg = "What's the initial cost of the asset?"
            ' InputBox returns a string that is converted to Double on assignment. Cancel gives an
            ' empty string, and text such as abc is not a number; either makes the conversion
            ' throw, and the Catch turns that into a "" result. The same holds for the next three
            ' prompts.
            intCost = InputBox(strMsg, "Initial Cost", AssetCost.ToString)
        Catch ex As Exception
            Return ret
        End Try
        ' A zero cost stops here, while a negative cost goes on.
        If intCost = 0D Then Return ret

        'salvage (the value of the asset at the end the useful life)
        Try
            intSalvage = InputBox("Enter the asset's value at end of its life.", "Salvage Value", Salvage.ToString)
        Catch ex As Exception
            Return ret
        End Try

        'life (the number of periods, usually years, over which the asset is depreciated )
        Try
            intLife = InputBox("What's the asset's useful life in years?", "Life Time", Life.ToString)
        Catch ex As Exception
            Return ret
        End Try
        ' A life below one year is refused, which also keeps the divisor in both formulas at one
        ' or more.
        If intLife < 1D Then Return ret

        'period (the year for which the depreciation is calculated)
        Try
            intYear = InputBox("Enter the year for depreciation calculation?", "Asset Year", theYear.ToString)
        Catch ex As Exception
            Return ret
        End Try
        ' Only the double-declining branch uses the year; straight-line gives the same figure for
        ' every period.
        If intYear < 1D Then Return ret

        ' Format rounds to two decimals, and the text is converted back into the Double Dep. For
        ' example, double-declining with cost 1000, salvage 0, life 5 and year 1 gives 1000 × 2 /
        ' 5 = 400, so the result is 600. Straight-line with cost 1000, salvage 100 and life 3
        ' gives (1000 − 100) / 3 = 300, so the result is 700.
        If x = DialogResult.Yes Then
            'accelerated depreciation method. When depreciation declines, the DDB method 
            'is ideal for business firms that desire larger depreciation deductions in 
            'the early years of an asset's service life.
            Dep = Format(Financial.DDB(intCost, intSalvage, intLife, intYear), strPrecision)
            ' Index 1 marks double-declining and index 0 marks straight-line in the caller's
            ' combo.
            cbo.SelectedIndex = 1
        Else
            'straight-line method
            Dep = Format(Financial.SLN(intCost, intSalvage, intLife), strPrecision)
            cbo.SelectedIndex = 0
        End If
        ' The Double is converted to String here, so whole amounts come back without decimals,
        ' such as 700 rather than 700.00.
        ret = (intCost - Dep)

        Return ret
    End Function
    ''' <summary>
    ''' Runs strSql through its own OleDb connection and returns the image stored in strField of the
    ''' last row returned. It returns Nothing when there are no rows or when the bytes can't be read
    ''' as a picture, and in that case the error is shown.
    ''' </summary>
    Public Function GetDBImage(strSql As String, strTable As String, strField As String, _
                               strConnect As String) As Image
        Dim intRecCount As Integer
        Dim imgPic As Image = Nothing
        Dim dbConnection As New OleDbConnection(strConnect)
        Dim dbCommand As New OleDbCommand(strSql, dbConnection)
        Dim dbAdapter As New OleDbDataAdapter(dbCommand)
        Dim dbDataSet As DataSet = New DataSet
        ' Fill opens and closes the connection itself when it finds it closed, so the connection
        ' is closed again once Fill returns.
        dbAdapter.Fill(dbDataSet, strTable)
        intRecCount = dbDataSet.Tables(strTable).Rows.Count
        If intRecCount > 0 Then
            Try
                'load the picture if it exists
                Dim imageData As Byte() = DirectCast(dbDataSet.Tables(strTable).Rows(intRecCount - 1)(strField), Byte())
                Dim ms As New System.IO.MemoryStream(imageData)
                ' GDI+ needs the stream to stay open as long as the image is used, so ms must not
                ' be disposed while the returned image is alive.
                imgPic = Image.FromStream(ms)
            Catch err As Exception
                dbConnection.Close()
                MessageBox.Show(err.Message, "Get Image", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return imgPic
            End Try
        End If

        dbConnection.Close()
        Return imgPic

    End Function
    ''' <summary>
    ''' Returns the Name of the employee with this id, or "" when the id is negative, no row matches
    ''' or Name is null. Only the first row read is used, and a negative id never reaches the
    ''' database.
    ''' </summary>
    Public Function GetEmployeeName(EmployID As Integer) As String
        Dim strName As String = ""
        Dim strSql As String = "SELECT * FROM Employees WHERE EmployID = " & EmployID.ToString
        If EmployID < 0 Then Return strName
        ' MainDataReader hands back a reader that is closed below whether or not reading failed,
        ' since the Catch does not rethrow.
        Dim dr As OleDb.OleDbDataReader = MainDataReader(strSql)
        Try
            If dr.HasRows Then
                dr.Read()
                If IsDBNull(dr("Name")) = False Then strName = dr("Name")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        dr.Close()
        Return strName

    End Function
    ''' <summary>
    ''' Same lookup as GetEmployeeName, run against Equipment by EquipID and returning Description.
    ''' </summary>
    Public Function AssetName(AssetID As Integer) As String
        Dim strName As String = ""
        Dim strSql As String = "SELECT * FROM Equipment WHERE EquipID = " & AssetID.ToString
        If AssetID < 0 Then Return strName
        Dim dr As OleDb.OleDbDataReader = MainDataReader(strSql)
        Try
            If dr.HasRows Then
                dr.Read()
                If IsDBNull(dr("Description")) = False Then strName = dr("Description")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Asset Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        dr.Close()
        Return strName

    End Function
    ''' <summary>
    ''' Same lookup against Equipment by EquipID, returning Reference instead of Description.
    ''' </summary>
    Public Function AssetReference(AssetID As Integer) As String
        Dim strName As String = ""
        Dim strSql As String = "SELECT * FROM Equipment WHERE EquipID = " & AssetID.ToString
        If AssetID < 0 Then Return strName
        Dim dr As OleDb.OleDbDataReader = MainDataReader(strSql)
        Try
            If dr.HasRows Then
                dr.Read()
                If IsDBNull(dr("Reference")) = False Then strName = dr("Reference")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Asset Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        dr.Close()
        Return strName
    End Function
    ''' <summary>
    ''' Loads every non-null QItem of the QuickAssign rows with the given ItemType, sorted by QItem,
    ''' into cbo after clearing it. With IncludeBlank, an empty first item lets the user choose
    ''' nothing.
    ''' </summary>
    Public Sub FillQuickCombo(cbo As ComboBoxEdit, QuickType As Short, Optional IncludeBlank As Boolean = False)
        'this procedure fills the given combo box with the
        'quick assign items of the given type.
        Dim cn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim dr As OleDbDataReader
        Dim strSql As String
        Dim strConnect As String

        strSql = "SELECT * FROM QuickAssign WHERE ItemType = " & QuickType.ToString & " ORDER BY QItem"

        strConnect = MainConnect()

        cn = New OleDbConnection(strConnect)
        Try
            ' A failure to open is passed on to the caller. The combo is left untouched because it
            ' is only cleared after the reader is open.
            cn.Open()
        Catch ex As Exception
            Throw ex
        End Try

        cmd = New OleDbCommand(strSql, cn)
        dr = cmd.ExecuteReader()

        ' Clearing happens before the optional blank is added, so the blank is always the first
        ' item.
        cbo.Properties.Items.Clear()
        If IncludeBlank = True Then cbo.Properties.Items.Add("")

        If dr.HasRows = True Then
            Do While dr.Read()
                If IsDBNull(dr("QItem")) = False Then
                    cbo.Properties.Items.Add(dr!QItem)
                End If
            Loop
        End If

        dr.Close()
        cn.Close()

    End Sub
End Module
