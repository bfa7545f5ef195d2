' Hosts the import screens as MDI children and swaps them whenever the navigation bar's active
' group changes. On load it applies a skin from saved settings, chosen by whether the command line
' marks a PM run, and then opens a main import form. Link clicks either switch the active group,
' which routes through the group-change handler, or call save and print actions on other forms.
Imports DevExpress.UserSkins

Public Class mdiImports

    ''' <summary>
    ''' Disposes only the active child; any other open children stay open.
    ''' </summary>
    Private Sub RemoveForms()
        'Closes the active child form
        Dim ChildForm As Form

        ChildForm = Me.ActiveMdiChild

        If Not ChildForm Is Nothing Then
            ChildForm.Dispose()
        End If

    End Sub

    Private Sub NavBarControl1_ActiveGroupChanged1(sender As Object, e As DevExpress.XtraNavBar.NavBarGroupEventArgs) Handles NavBarControl1.ActiveGroupChanged
        Cursor = Cursors.WaitCursor
        ' Clearing the current child first keeps the new screen from stacking on the previous one.
        RemoveForms()

        Select Case NavBarControl1.ActiveGroup.Name
            Case "navExcel"
                frmImportExcel.MdiParent = Me
                frmImportExcel.Show()
            Case "navMainOptions"
                ' Unlike the other branches, which reuse the project's default form instances,
                ' this builds a fresh form each time. A group name not listed leaves no child
                ' shown.
                Dim x As New frmImportMain
                x.MdiParent = Me
                x.Show()
            Case "navAccess"
                frmImportAccess.MdiParent = Me
                frmImportAccess.Show()
            Case "navDatabase"
                frmOpenDatabase.MdiParent = Me
                frmOpenDatabase.Show()
        End Select
        Cursor = Cursors.Default
    End Sub

    Private Sub mdiImports_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Only an exact "PM Coord" command line sets the PM flag; any other text leaves it
        ' unchanged.
        If Command() = "PM Coord" Then IsPM = True

        ' Bonus skins are registered before the saved skin name is applied so that a stored bonus
        ' skin name can be resolved.
        BonusSkins.Register()

        Const MCSkinRegPath = "Maintenance Coordinator"
        Const PMSkinRegPath = "PM Coordinator"
        Const SkinRegRoot = "LookandFeel"
        Dim DefaultSkinName As DevExpress.LookAndFeel.UserLookAndFeel = DevExpress.LookAndFeel.UserLookAndFeel.Default

        If IsPM = True Then
            ' When no skin is stored in that settings section, the current default skin name is
            ' kept.
            DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting(PMSkinRegPath, SkinRegRoot, "Skin", DefaultSkinName.SkinName)
        Else
            DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting(MCSkinRegPath, SkinRegRoot, "Skin", DefaultSkinName.SkinName)
        End If


        Dim x As New frmImportMain
        x.MdiParent = Me
        x.Show()

        MainMenuStrip = MenuStrip1
        MenuStrip1.Visible = False

        Activate()
    End Sub

    Private Sub nbAccessSaveExcel_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbAccessSaveExcel.LinkClicked
        frmImportAccess.SaveFileAS(1)
    End Sub

    Private Sub nbExcelSaveExcel_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbExcelSaveExcel.LinkClicked
        frmImportExcel.SaveFileAS(1)
    End Sub

    Private Sub nbImportExcel_ItemChanged(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbImportExcel.LinkClicked
        ' Setting ActiveGroup raises ActiveGroupChanged, which performs the actual form swap.
        NavBarControl1.ActiveGroup = NavBarControl1.Groups("navExcel")
    End Sub

    Private Sub nbImportAccess_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbImportAccess.LinkClicked
        NavBarControl1.ActiveGroup = NavBarControl1.Groups("navAccess")
    End Sub

    Private Sub nbOpenDatabase_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbOpenDatabase.LinkClicked
        NavBarControl1.ActiveGroup = NavBarControl1.Groups("navDatabase")
    End Sub

    Private Sub nbPrintFields_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPrintFields.LinkClicked
        frmPrintTables.ShowDialog()
        ' The dialog is disposed once its modal session closes.
        frmPrintTables.Dispose()
    End Sub
End Class
