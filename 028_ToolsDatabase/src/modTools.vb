Imports System.Data.OleDb
Imports zalsaRex

''' <summary>
''' The Tools program's module: the user's rights, read at start from the launch argument
''' "05496|" &amp; user id, and the small helpers the forms share.
''' </summary>
Module modTools
    ''' <summary>
    ''' Holds the user id that follows the launch prefix. It stays Nothing when the argument is six
    ''' characters or shorter.
    ''' </summary>
    Public strUserID As String
    ''' <summary>
    ''' Twenty zero digits by default. If no user id follows the prefix, AssignModuleRights reads
    ''' only zeros and turns off admin and every right it checks; Rt_History and Rt_Inspect stay on.
    ''' </summary>
    Public UserModRights As String = StrDup(20, "0")
    Public DemoMode As Boolean = False
    Public AllowUpdate As Boolean = True

    ''' <summary>
    ''' Each flag starts True and AssignModuleRights only ever sets flags to False, so calling it
    ''' again never gives back a right that was removed.
    ''' </summary>
    Public Rt_Admin As Boolean = True
    Public Rt_Edit As Boolean = True
    Public Rt_New As Boolean = True
    Public Rt_Delete As Boolean = True
    Public Rt_Print As Boolean = True
    Public Rt_Reports As Boolean = True
    Public Rt_Grid As Boolean = True
    Public Rt_Setup As Boolean = True
    ''' <summary>
    ''' The checkout-history and inspection pages have no digit of their own in the rights string;
    ''' they stay open.
    ''' </summary>
    Public Rt_History As Boolean = True
    Public Rt_Inspect As Boolean = True

    Public Sub MainStartup()
        GetMCSet()       'get connections and define global variables

        Dim strMsg As String
        Dim strSwitch As String = ""

        If Command() <> Nothing Then
            strSwitch = Trim(Command())
        End If

        ' An empty launch argument fails both tests, so the warning is shown and End stops the
        ' process before any rights are read.
        If Trim(strSwitch) = "" And Mid(strSwitch, 1, 5) <> "05496" Then
            strMsg = "Illegal execution of application module. Module will now end." & vbCrLf & vbCrLf
            strMsg = strMsg & "Modules can only be launched from within the application itself."
            MessageBox.Show(strMsg, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

        ' The user id starts at character 7, after the five-digit prefix and the separator. For
        ' example, "05496|jsmith" gives "jsmith".
        If Len(strSwitch) > 6 Then
            strUserID = Trim(Mid(strSwitch, 7, Len(strSwitch)))
            If Trim(strUserID) <> "" Then
                ' These two ids skip the rights lookup and get twenty "1" digits. Only "DemoMode"
                ' also sets the demo flag.
                If strUserID = "DemoMode" Or strUserID = "FullRights" Then
                    UserModRights = StrDup(20, "1")
                    If strUserID = "DemoMode" Then
                        DemoMode = True
                    End If
                Else
                    Try
                        Dim myMod As New selveZa.clsModules
                        ' The returned string is read digit by digit in AssignModuleRights. Any
                        ' exception from the lookup shows its message and ends the process.
                        UserModRights = myMod.GetModuleRights(strUserID, selveZa.clsModules.ModuleNo.mTools, "")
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

        AssignModuleRights()
    End Sub

    ''' <summary>
    ''' Digit 1 is admin, and an admin keeps every flag. Digits 2 and 3 are never read. Mid past the
    ''' end of a short string returns "", which is not "0", so missing digits leave their flags on.
    ''' </summary>
    Public Sub AssignModuleRights()
        Dim sRights As String = UserModRights
        If Mid(sRights, 1, 1) = "0" Then Rt_Admin = False
        If Rt_Admin = False Then
            If Mid(sRights, 4, 1) = "0" Then Rt_Edit = False
            If Mid(sRights, 5, 1) = "0" Then Rt_New = False
            If Mid(sRights, 6, 1) = "0" Then Rt_Delete = False
            If Mid(sRights, 7, 1) = "0" Then Rt_Print = False
            If Mid(sRights, 8, 1) = "0" Then Rt_Reports = False
            If Mid(sRights, 9, 1) = "0" Then Rt_Grid = False
            If Mid(sRights, 10, 1) = "0" Then Rt_Setup = False
        End If

        ' Without edit or admin rights, new, delete, grid and setup are cleared even when their
        ' digits are "1". For example, "0000111111" clears Rt_Edit, so Rt_New goes False too.
        ' Print and reports keep their own digits.
        If Rt_Edit = False And Rt_Admin = False Then
            Rt_New = False
            Rt_Delete = False
            Rt_Grid = False
            Rt_Setup = False
        End If
    End Sub

    ''' <summary>
    ''' Read-only hides the four editing buttons whatever the rights are. Otherwise the buttons
    ''' follow the Rt flags, so this must run after AssignModuleRights.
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

    Public Sub FillQuickCombo(ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, ByVal QuickType As Short, Optional ByVal IncludeBlank As Boolean = False)
        ' OleDb binds "?" by position, so the parameter name added below is not used for matching.
        Dim strSQL As String = "SELECT * FROM QuickAssign WHERE ItemType = ? ORDER BY QItem"
        Dim ctn As New OleDbConnection(ToolsData.MainConnect())
        ctn.Open()

        Dim cmd As New OleDbCommand(strSQL, ctn)
        cmd.Parameters.AddWithValue("@ItemType", QuickType)
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        ' Clearing first means a repeated call replaces the list instead of adding to it. A blank
        ' entry, when asked for, goes first, before the sorted items.
        cbo.Properties.Items.Clear()
        If IncludeBlank Then
            cbo.Properties.Items.Add("")
        End If
        While dr.Read
            ' Rows with a null QItem are skipped.
            If Not IsDBNull(dr.Item("QItem")) Then
                cbo.Properties.Items.Add(dr.Item("QItem"))
            End If
        End While
        dr.Close()
        ctn.Close()
    End Sub

    ''' <summary>
    ''' Shows a short note for ms milliseconds in a small window that closes by itself.
    ''' </summary>
    Public Sub DisplayBarmanMessage(ByVal sMessage As String, ByVal ms As Integer)
        Dim frm As New Form With {.Text = "Tools Database", .FormBorderStyle = FormBorderStyle.FixedToolWindow, .StartPosition = FormStartPosition.CenterScreen, .Width = 360, .Height = 90, .ShowInTaskbar = False}
        frm.Controls.Add(New Label With {.Text = sMessage, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
        ' A Windows Forms timer needs a positive interval, so a value of 0 or below becomes 1 ms.
        Dim tmr As New Timer With {.Interval = Math.Max(ms, 1)}
        ' The first tick disposes the timer and closes the window, so the note closes once. Show
        ' is not modal, so the caller carries on at once.
        AddHandler tmr.Tick, Sub()
                                 tmr.Dispose()
                                 frm.Close()
                             End Sub
        frm.Show()
        tmr.Start()
    End Sub

    ''' <summary>
    ''' Prints the tool's barcode label: the image, once, through the print preview.
    ''' </summary>
    Public Sub PrintLabels(Optional ByVal defImage As Image = Nothing)
        ' Without an image nothing is printed and no preview opens.
        If defImage Is Nothing Then Exit Sub
        Dim doc As New C1.C1Preview.C1PrintDocument
        doc.Body.Children.Add(New C1.C1Preview.RenderImage(defImage))
        Dim PreviewForm As New DALTATOPreview.daltatoPreview
        PreviewForm.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
    End Sub
End Module
