' Hosts a main window that shows one screen at a time inside GroupControl1, switched by
' navigation-bar group changes and link clicks. ShowControl clears the panel through
' RemoveControls, which disposes every hosted control except the shared incidents and inspections
' screens; those two are undocked and parked off-screen so their state survives later visits. The
' associate and witness reports take the current row of the incidents screen's binding source, so
' they appear only when that source has rows. On load the company data set is fetched, user rights
' hide or disable navigation items, the saved skin is applied and the incidents screen is shown if
' permitted.
Imports DevExpress.LookAndFeel
Imports DevExpress.UserSkins
Imports DevExpress.XtraSplashScreen

Public Class frmBellaVel
    Public Sub ShowControl(ByVal ctrl As Control, ByVal ctrlTitle As String)
        Me.Cursor = Cursors.WaitCursor
        RemoveControls()
        ' The kept screens stay in the collection after RemoveControls, so this adds each of them
        ' only on its first display, while new report screens are added every time.
        If GroupControl1.Controls.Contains(ctrl) = False Then
            GroupControl1.Controls.Add(ctrl)
        End If
        ' Fill undoes the Dock None and off-screen location that RemoveControls gave a kept
        ' screen, so it fills the panel again.
        ctrl.Dock = DockStyle.Fill
        ' In front of the kept screens: on Mono their move off-screen does not reach their window
        ' (Dock None puts back the old bounds without moving it, so the move is no change).
        ctrl.BringToFront()
        Me.GroupControl1.Text = ctrlTitle
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub RemoveControls()
        Try
            Dim c As Object
            ' Every control other than the two kept screens is disposed, so report screens created
            ' with New in the other methods last only until the next switch.
            For Each c In Me.GroupControl1.Controls
                If (TypeOf (c) Is ucIncidents) Or (TypeOf (c) Is ucInspections) Then
                    Dim ctrl As Control
                    ctrl = CType(c, Control)
                    ctrl.Dock = DockStyle.None
                    ' Undocking first lets the location take effect; parking far outside the panel
                    ' hides the screen without removing it, keeping its data and filters.
                    ctrl.Location = New Point(5000, 5000)
                Else
                    c.Dispose()
                End If
            Next
        Catch ex As Exception
            ' Any error stops the loop at that control and is reported in a message box rather
            ' than thrown.
            MessageBox.Show(ex.Message, "Hide Control")
        End Try
    End Sub
    Private Sub frmSafetyMgr_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GetMCSet() 'Populate the Global Company data set
        ApplyUserRights() 'adjust permissions based on User Role
        BonusSkins.Register()
        Dim _defaultLookAndFeel As UserLookAndFeel = DevExpress.LookAndFeel.UserLookAndFeel.Default
        ' The skin name comes from saved settings under the "Maintenance Coordinator" key and
        ' falls back to the current default skin when nothing is saved.
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", _defaultLookAndFeel.SkinName)

        If Rt_Inc Then
            ShowControl(ucIncidents, "Incident Reports")
        Else
            ' Without the incidents right the panel is only cleared and no screen is shown.
            RemoveControls()
        End If
        Me.Activate()

    End Sub

    'setup the process to view safety incidents

    Dim ucIncidents As New ucIncidents
    Public IncGuid As Integer = -1

    Public Sub ShowIncidents()
        If Rt_Inc Then
            ShowControl(ucIncidents, "Incident Reports")
        Else
            RemoveControls()
        End If
    End Sub
    Public Sub ShowAssociate()
        ' Count serves as the condition, so with zero rows nothing opens, and Current below is
        ' read only when a row exists.
        If ucIncidents.bsIncidents.Count Then
            Dim dr As DataRowView
            Dim oRep As New ucAssociate
            dr = CType(ucIncidents.bsIncidents.Current, DataRowView)
            ShowControl(oRep, "Associate Report")
            ' The parent ID and filter are set after ShowControl, once the report is in the panel;
            ' date is shown in short form, time copied as stored.
            oRep.ParentGuid = dr.Item("IncidentID")
            oRep.FilterByParent(dr.Item("IncidentID"))
            If Not IsDBNull(dr.Item("EmployName")) Then oRep.txtEmployeeName.Text = dr.Item("EmployName")
            If Not IsDBNull(dr.Item("IncDate")) Then oRep.txtIncidentDate.Text = FormatDateTime(dr.Item("IncDate"), DateFormat.ShortDate)
            If Not IsDBNull(dr.Item("IncTime")) Then oRep.txtIncidentTime.Text = dr.Item("IncTime")
        End If
    End Sub
    Public Sub ShowWitness()
        If ucIncidents.bsIncidents.Count Then
            Dim dr As DataRowView
            Dim oRep As New ucWitness
            ShowControl(oRep, "Witness Report")
            dr = CType(ucIncidents.bsIncidents.Current, DataRowView)
            oRep.FilterByParent(dr.Item("IncidentID"))
            If Not IsDBNull(dr.Item("EmployName")) Then oRep.txtEmployeeName.Text = dr.Item("EmployName")
            If Not IsDBNull(dr.Item("IncDate")) Then oRep.txtIncidentDate.Text = FormatDateTime(dr.Item("IncDate"), DateFormat.ShortDate)
            If Not IsDBNull(dr.Item("IncTime")) Then oRep.txtIncidentTime.Text = dr.Item("IncTime")
            ' Unlike the associate report, the witness parent ID is set last, after the text
            ' fields.
            oRep.ParentUid = dr.Item("IncidentID")
        End If
    End Sub
    Private Sub NavBarControl1_ActiveGroupChanged(sender As System.Object, e As DevExpress.XtraNavBar.NavBarGroupEventArgs) Handles NavBarControl1.ActiveGroupChanged
        Me.Cursor = Cursors.WaitCursor
        ' Names must match the designer names exactly; any other group leaves the current screen
        ' in place.
        Select Case NavBarControl1.ActiveGroup.Name
            Case Is = "barIncidents"
                ShowIncidents()
            Case Is = "barCompensation"
                Dim odata As New ucCompensation
                ShowControl(odata, "Workers Compensation Claims")
            Case Is = "barInspections"
                ' inextDate is fixed at 30 days from now, and the same date is passed on all four
                ' calls before the inspections screen is shown.
                Dim inextDate As Date = DateAdd(DateInterval.Day, 30, Now())
                For idx As Integer = 1 To 4
                    GenerateNewInspections(inextDate)
                Next
                ShowControl(ucInspections, "Safety Inspections")
            Case Is = "barTaskList"
                Dim uotl As New ucTasksList
                ShowControl(uotl, "Safety Tasks List")
        End Select
        Me.Cursor = Cursors.Default

    End Sub
    Dim ucInspections As New ucInspections

    Private Sub nbInspectPreview_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbInspectPreview.LinkClicked
        Me.Cursor = Cursors.WaitCursor
        ucInspections.PreviewInspection()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub nbInspectFilter_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbInspectFilter.LinkClicked
        ucInspections.FilterWizard()
    End Sub

    Private Sub nbInspectDefault_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbInspectDefault.LinkClicked
        ucInspections.DefaultFilter()
    End Sub

    Private Sub nbWitness_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbWitness.LinkClicked
        ShowWitness()
    End Sub

    Private Sub nbIncidents_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbIncidents.LinkClicked
        ShowIncidents()
    End Sub

    Private Sub rbAssociate_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles rbAssociate.LinkClicked
        ShowAssociate()
    End Sub

    Private Sub ApplyUserRights()
        'NOTE: user rights are integrated into the database security system to handle form and record level security
        'User levels vary by company preferences, based on the Administrative Shell
        If Not Rt_Admin Then 'shell administrators do not need route level security, they do not have any
            AllowUpdate = Rt_Edit ' Set the baseline for Edit Level Security
            Me.barIncidents.Visible = Rt_Inc
            Me.barCompensation.Visible = Rt_Work
            Me.barInspections.Visible = Rt_Ins
            Me.barTaskList.Visible = Rt_Tasks
            rbAssociate.Enabled = Rt_Ass
            nbWitness.Enabled = Rt_Wit
            nbInspectPreview.Visible = Rt_Print
        End If

    End Sub

End Class
