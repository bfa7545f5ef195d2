''' <summary>
''' Hosts three report views in one group panel and switches between them from a navigation bar. The
''' spreadsheet, Snap and chart views live in fields. ShowControl clears the panel through
''' RemoveControls, docks the chosen view to fill it and sets the panel caption. On load the saved
''' skin is applied and the spreadsheet view is shown first. Each navigation link calls a method on
''' its view's field, so that field must hold the view on screen when the link is used.
''' </summary>
Public Class frmMCReports
    Public ucSSReports As New ExcelReports()
    Private ucCharts As New ucCharts()
    Private ucSnap As New ucSnap()

    ''' <summary>
    ''' The control is added only when the panel lacks it, so a view that was kept is reused rather
    ''' than added twice.
    ''' </summary>
    Sub ShowControl(ByVal ctrl As Control, ByVal ctrlTitle As String)
        Cursor = Cursors.WaitCursor
        RemoveControls()

        ' Add the control to the client area container.
        If Not GroupControl1.Controls.Contains(ctrl) Then GroupControl1.Controls.Add(ctrl)

        ' Strech to dock.
        ctrl.Dock = DockStyle.Fill

        ' Part of the client area changes
        GroupControl1.Text = ctrlTitle

        Cursor = Cursors.Default
    End Sub
    Private Sub RemoveControls() ' Just to hide all controls so none will show on the background
        Try
            ' Views of the listed types are kept but undocked and moved to 5000,5000 so they sit
            ' outside the visible area. Any other control, such as the chart view, is disposed and
            ' must be built again.
            For Each ctrl As Object In GroupControl1.Controls
                If TypeOf ctrl Is ucSSReports Or _
                    TypeOf ctrl Is ucSnap Or _
                    TypeOf ctrl Is ExcelReports Then

                    Dim oCtrl As Control = CType(ctrl, Control)
                    oCtrl.Dock = DockStyle.None
                    oCtrl.Location = New Point(5000, 5000)
                Else
                    ctrl.Dispose()
                End If
            Next
        Catch ex As Exception
            ' A failure is shown with its message and ends the loop, so later controls stay as
            ' they were.
            MessageBox.Show(ex.Message, "Hide Control")
        End Try

    End Sub
    Private Sub frmMCReports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DevExpress.UserSkins.BonusSkins.Register()
        Dim defLook As DevExpress.LookAndFeel.UserLookAndFeel = DevExpress.LookAndFeel.UserLookAndFeel.Default
        ' GetSetting reads the stored skin name for this application, section and key. When none
        ' is stored it falls back to the skin name of the current default look and feel.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", defLook.SkinName)
        Me.Activate()

        ShowControl(Me.ucSSReports, "Spreadsheet Reports")
    End Sub

    Private Sub NavBarControl1_ActiveGroupChanged1(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarGroupEventArgs) Handles NavBarControl1.ActiveGroupChanged
        Cursor = Cursors.WaitCursor

        ' The active group's Name picks the view. A name matching none of the three branches
        ' leaves the panel unchanged.
        Dim Item As String = CType(NavBarControl1.ActiveGroup, DevExpress.XtraNavBar.ComponentCollectionItem).Name
        If Item = "barSpreadReports" Then
            Try
                Dim e1 As New ExcelReports()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Open Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
            ShowControl(Me.ucSSReports, "Spreadsheet Reports")
        ElseIf Item = "barReports" Then
            Try
                Dim r As New ucSnap()
            Catch ex As Exception
            End Try
            ShowControl(Me.ucSnap, "Designer 'Snap' Reports")
        ElseIf Item = "barCharts" Then
            ' A new chart view is built on every switch to this group; the chart links act on it.
            Me.ucCharts = New ucCharts()
            ShowControl(Me.ucCharts, "Chart Designer")
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub nbSSPreview_LinkClicked1(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbSSPreview.LinkClicked
        ' The spreadsheet links act on the single ucSSReports instance, which is kept across group
        ' switches.
        Me.ucSSReports.PrintSetup()
    End Sub

    Private Sub nbSSOpenSetup_LinkClicked1(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbSSOpenSetup.LinkClicked
        Me.ucSSReports.OpenSetup()
    End Sub

    Private Sub nbSSExportPDF_LinkClicked1(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbSSExportPDF.LinkClicked
        Me.ucSSReports.ExportPDF()
    End Sub

    Private Sub nbSSExportExcel_LinkClicked1(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbSSExportExcel.LinkClicked
        Me.ucSSReports.ExportExcel()
    End Sub

    Private Sub nbChartPreview_LinkClicked1(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbChartPreview.LinkClicked
        ' The chart links act on the instance made at the last switch to the chart group.
        Me.ucCharts.PreviewChart()
    End Sub

    Private Sub nbChartExportPicture_LinkClicked1(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbChartExportPicture.LinkClicked
        Me.ucCharts.ExportImage()
    End Sub

    Private Sub nbSnapExport_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbSnapExport.LinkClicked
        ' Runs the Snap control's own Save As command, whose file types are the export formats.
        Me.ucSnap.FileSaveAsItem1.PerformClick()
    End Sub

    Private Sub nbSnapSaveAs_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbSnapSaveAs.LinkClicked
        ' Save As and export both run the same command.
        Me.ucSnap.FileSaveAsItem1.PerformClick()
    End Sub

    Private Sub nbSnapDataSource_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbSnapDataSource.LinkClicked
        ' This acts on the one ucSnap instance, which RemoveControls keeps between switches.
        Me.ucSnap.NewDataset()
    End Sub
End Class
