' Sets up the assets form when it loads. It applies the saved skin and, unless a registry flag
' says otherwise, the saved grid layout. It then fills the equipment tables of MCMainDataSet
' through their table adapters and loads the lookup combos. It applies user rights last.
' RefreshData also clears the filter row, sorts the binding source by Description and selects the
' Home ribbon page.
Imports C1.C1Report
Imports DevExpress.XtraBars
Imports DevExpress.UserSkins
Imports DevExpress.LookAndFeel
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Windows.Forms
Imports smcBarcodes

Partial Public Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub ucEquipment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BonusSkins.Register()
        Dim theme As DevExpress.LookAndFeel.UserLookAndFeel = DevExpress.LookAndFeel.UserLookAndFeel.Default

        ' The current default skin name is the fallback returned when no skin setting has been
        ' saved.
        Dim userSkin As String = theme.SkinName
        ' If no skin was saved, the skin name of the default look and feel object is used as the
        ' skin name.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", userSkin)

        ' The flag is written back as RELOAD straight after this check, so any other stored value
        ' skips the layout restore for one load only.
        If GetSetting("Maintenance Coordinator", "Assets", "MainGrid", "RELOAD") = "RELOAD" Then
            gridLookup.MainView.RestoreLayoutFromRegistry(regKey)
        End If
        SaveSetting("Maintenance Coordinator", "Assets", "MainGrid", "RELOAD")

        RefreshData()
        FillQuickCombo(cboManufacturer, 6602, False)
        FillQuickCombo(cboClassification, 20, False)
        FillQuickCombo(cboAccount, 4008, False)
        FillQuickCombo(cboLeaseCompany, 4034, False)

        FillQuickCombo(cboSpecialField, 4012, False)
        FillQuickCombo(cboLocation, 10, False)
        FillQuickCombo(cboBuilding, 4014, False)
        FillQuickCombo(cboRoom, 4016, False)

        ' The empty first entry lets ownership be left blank.
        With Me.cboOwnership.Properties.Items
            .Clear()
            .Add("")
            .Add("Company Owned")
            .Add("Client Owned")
            .Add("Leased")
        End With


        ApplyUserRights()

        Me.Activate()
    End Sub

    Private Sub RefreshData()
        ' Each table is filled in its own Try, so one failed fill shows its error and the
        ' remaining tables still load.
        Try
            Me.taAssets.Fill(Me.MCMainDataSet.Equipment)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Refresh Equipment", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Try
            Me.taAttachments.Fill(Me.MCMainDataSet.Attachments)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Refresh Attachments", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Try
            Me.taEquipLog.Fill(Me.MCMainDataSet.EquipLog)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Refresh EquipLog", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        Try
            Me.taRec_Links.Fill(Me.MCMainDataSet.Rec_Links)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Refresh Links", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        Try
            Me.taSpecial.Fill(Me.MCMainDataSet.Special)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Refresh Links", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        ' These steps run even if some fills above failed.
        ckFilterRow.Checked = False

        GetTaskTypes()
        bsAssets.Sort = "Description"
        RibbonControl1.SelectedPage = Me.pageHome
    End Sub

End Class
