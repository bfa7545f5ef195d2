Imports DevExpress.XtraEditors

Module mProjectPlanner

    ' module level variables used throughout the app
    Public connMain As String = ""
    Public connWork As String = ""
    Public connBuy As String = ""
    Public connUser As String = ""
    Public connIssues As String = ""
    Public connSafety As String = ""
    Public DemoMode As Boolean = True
    Public UserUID As String = ""

    Public Sub GetMCSet()

        ' Settings load only once, and an empty main connection means they are not loaded yet. If
        ' GetConnections does not return 1, nothing is set, DemoMode stays True, and the next call
        ' tries again.
        If Trim(connMain) = "" Then

            With New selveZa.clsModules
                Dim set_file As String = AppPath() & "\MCSet.set"
                If .GetConnections("") = 1 Then
                    connMain = Trim(.getMaindb)
                    connWork = Trim(.getWOdb)
                    connBuy = Trim(.getPOdb)
                    connUser = Trim(.getUserdb)
                    connIssues = Trim(.getIssues)
                    connSafety = Trim(.getSafety)
                    DemoMode = .getDemoMode
                    UserUID = .getUserUID
                End If

            End With

        End If

    End Sub

    Public Sub main()

        Dim URLtext As String
        URLtext = Command()
        If URLtext <> "AlexSample" Then
        End If

    End Sub
    ' added to replace IMPORTED classic vb App.Path -- using built in Assembly functions
    Public Function AppPath() As String

        Dim aPath As String
        Dim i As Integer

        aPath = System.Reflection.Assembly.GetExecutingAssembly.Location

        i = Len(aPath)

        ' Scan back to the last directory separator and cut there, so "C:\App\Planner.exe" gives
        ' "C:\App" with no trailing separator. With no separator, the full location is returned.
        While i >= 1
            If Mid(aPath, i, 1) = IO.Path.DirectorySeparatorChar Then
                aPath = Mid(aPath, 1, i - 1)
                Exit While
            Else
                i -= 1
            End If
        End While

        Return aPath

    End Function

    ' Launch
    Public Sub LaunchApp(ByVal App_Path As String)

        Try
            Process.Start(App_Path)

        Catch ex As Exception
            ' Any launch failure is shown with the path and swallowed, so callers never see an
            ' error.
            MessageBox.Show(ex.Message & vbNewLine & vbNewLine & App_Path, "Launch Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Public PFile As PrjFile
    Public PrjType As Short
    Public PrjIsNew As Boolean

    ''' <summary>
    ''' Field order and fixed widths set the record layout, so changing either changes every stored
    ''' task record.
    ''' </summary>
    Public Structure PrjFile
        <VBFixedString(60)> Public Title As String

        Public TypeOrColumns As Integer '2accomodate calender view 2 carry days

        Public StartDate As Date
        Public EndDate As Date
        <VBFixedString(8)> Public StartTime As String '  carry time string locally rather
        <VBFixedString(8)> Public EndTime As String '  carry time string locally rather
        <VBFixedString(200)> Public Notes1 As String
        <VBFixedString(200)> Public Notes2 As String
        Public PercentDone As Short
        <VBFixedString(40)> Public Assign1 As String
        <VBFixedString(40)> Public Assign2 As String
        <VBFixedString(40)> Public Assign3 As String
        Public SSRow As Integer
        Public FillColor As Integer
        Public Graphic As Short
        <VBFixedString(172)> Public FutureUse As String '  straighten out above total 480
    End Structure

End Module
