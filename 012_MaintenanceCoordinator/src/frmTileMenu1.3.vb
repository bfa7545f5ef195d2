#Region "Option Statements, Directives, and NameSpace Includes..."
Option Explicit On

Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports zalnoVio
Imports renteZo
Imports selveZa.modGenModules

#End Region

Partial Public Class frmTileMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Counts work orders with Status below 9 and a StartDate before 30 days from now, in four
    ''' groups, and passes the counts to CreateChart.
    ''' </summary>
    Private Sub DoChart()
        Dim iDefRow As Integer
        Dim iPending As Integer
        Dim iLate As Integer
        Dim iInProg As Integer
        Dim iStartDate As DateTime
        Dim iDate As String
        Dim iSQL As String
        Dim iConnstring As String
        Dim myCmd As OleDbCommand
        Dim objConn As OleDbConnection
        Dim myReader As OleDbDataReader

        iStartDate = DateAdd(DateInterval.Day, 30, Now)
        ' The date goes between # signs in month/day/year form. For example, a run on 03/15 gives
        ' a cutoff of 04/14, so earlier start dates, including past ones, are counted.
        iDate = Format(iStartDate, "MM/dd/yyyy")

        iSQL = "SELECT * FROM WorkOrders WHERE StartDate < #" & iDate & "# AND Status < 9 ORDER BY StartDate"

        iConnstring = connWork
        objConn = New OleDbConnection(iConnstring)

        Try
            objConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Generate PM Work Orders (Open)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        myCmd = New OleDbCommand(iSQL, objConn)
        myReader = myCmd.ExecuteReader()

        If myReader.HasRows Then
            Do While myReader.Read()
                If Not myReader("Status") = 9 Then
                    ' The order of these tests matters. Status 0 or below counts as Defined and 1
                    ' to 6 as In Progress. Only the remaining statuses are checked against EndDate
                    ' for overdue; the rest are Pending.
                    If myReader("Status") < 1 Then
                        iDefRow = iDefRow + 1       'This is a Defined Charge, Count it
                    ElseIf myReader("Status") > 0 And myReader("Status") < 7 Then
                        iInProg = iInProg + 1       'This is an In Progress WO count it
                    ElseIf myReader("EndDate") < Now() Then
                        iLate = iLate + 1           'This is a WO that is overdue
                    Else
                        'This is a Pending Work Order
                        iPending = iPending + 1
                    End If
                End If
            Loop
            ' CreateChart is called only when at least one row matched, so with no rows the chart
            ' is not redrawn.
            CreateChart(iDefRow, iPending, iLate, iInProg)
        End If
        myReader.Close()

    End Sub

    Private Sub mnuRefreshCharts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        DoChart()
        CreateBar()
    End Sub

    Private Sub DockManager1_Docking(sender As Object, e As DevExpress.XtraBars.Docking.DockingEventArgs)
        If e.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right Then
            ' Docking a panel to the right edge is always refused.
            CType(e, DevExpress.XtraBars.Docking.DockPanelCancelEventArgs).Cancel = True
        End If
    End Sub

    Private Sub btnPrintWOs_Click(sender As Object, e As EventArgs)
        Dim iPrintMessage As String
        Dim iAnswer As Boolean
        Dim iDate As String
        Dim iSQL As String
        Dim iConnstring As String
        Dim myCmd As OleDbCommand
        Dim myReader As OleDbDataReader
        Dim objWO As printWO
        Dim objConn As OleDbConnection

        iPrintMessage = "Do you want to send the work orders scheduled for today directly to the default printer?"

        ' Equality against a date literal with no time part matches only StartDate values at
        ' midnight today.
        iDate = Format(Now, "MM/dd/yy")

        iSQL = "SELECT * FROM WorkOrders WHERE StartDate = #" & iDate & "# ORDER BY StartDate"

        iConnstring = connWork
        objConn = New OleDbConnection(iConnstring)

        Try
            objConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print WOs", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        myCmd = New OleDbCommand(iSQL, objConn)
        myReader = myCmd.ExecuteReader()

        objWO = New printWO

        If myReader.HasRows Then
            ' Only Yes prints. No and Cancel both skip printing.
            iAnswer = MessageBox.Show(iPrintMessage, "Print Work Orders", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
            If iAnswer Then
                Me.Cursor = Cursors.WaitCursor
                Do While myReader.Read()
                    objWO.PrintWorkOrder(connMain, connWork, CInt(myReader("UniqueID")), printWO.pntAction.printDirect, "", False)
                Loop
                Me.Cursor = Cursors.Default
            End If
        Else
            MessageBox.Show("There are no work orders scheduled for today.", "Print Work Orders", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        myReader.Close()
        objWO = Nothing
    End Sub

    ''' <summary>
    ''' Builds the status caption "file.mdb | user". For example, "...\Data\Main.mdb" gives
    ''' "Main.mdb", taken from the last backslash before ".MDB" to the end of the extension.
    ''' </summary>
    Private Sub GetDBName()
        ' Any error jumps here and leaves the caption as it was.
        On Error GoTo ExitRoutine
        Dim iStart As Integer
        Dim iEnd As Integer
        Dim iLen As Integer
        Dim iName As String
        Dim iCaption As String

        iStart = 0
        iEnd = InStr(UCase(connMain), ".MDB")

        ' The scan runs only when ".MDB" has at least four characters before it. Without a
        ' backslash, iStart stays 0 and the name starts at the first character.
        If Not Trim(connMain) = "" And iEnd > 4 Then
            For i As Integer = iEnd To 1 Step -1
                If Mid(connMain, i, 1) = "\" Then
                    iStart = i
                    Exit For
                End If
            Next
        End If

        iName = Mid(connMain, iStart + 1, iEnd - iStart + 3)

        iCaption = iName & " | " & UserName

        lblDBName.Caption = iCaption

ExitRoutine:

    End Sub

    Private Sub mnuCompactRepair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If MessageBox.Show("This option shuts down the main program and launches the database utility. Do you want to continue?", "Databases Utility", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim iUseProgram As String = RunPath() & "\MCConnections.exe"
            StartModule(iUseProgram, "")
            ' Disposing the menu shuts down the main program, as the prompt states, while the
            ' utility runs.
            Me.Dispose()
        End If

    End Sub

    Private Sub mnuInstallPatches_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim iUseProgram As String = RunPath() & "\PatchChecker.exe"

        ' Unlike the other utilities, this starts with no confirmation prompt before the menu is
        ' disposed.
        LaunchApp(iUseProgram)
        Me.Dispose()
    End Sub

    Private Sub mnuDatabaseBackup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If MessageBox.Show("This option shuts down the main program and launches the database Backup utility. Do you want to continue?", "Databases Backup", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim iUseProgram As String = RunPath() & "\MCBackup.exe"
            StartModule(iUseProgram, "Maintenance Coordinator")
            Me.Dispose()
        End If
    End Sub
End Class
