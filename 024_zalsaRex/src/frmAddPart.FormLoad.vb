' Prepares the add-part form on load by passing the stored connection string to AutoReset, filling
' the inventory and parts-compare tables, populating the combo boxes, hiding discontinued
' inventory rows and restoring the saved grid layout when a registry flag asks for it.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient

Partial Public Class frmAddPart
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub frmAddPart_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim ConnectionString As String
        ' GetSetting reads the value stored for the MC application under section Temp.
        ConnectionString = GetSetting("MC", "Temp", "Connect", "")

        AutoReset(ConnectionString, "Inventory", "PartCnt")

        Me.taParts_Compare.Fill(Me.MCMainDataSet.Parts_Compare)

        'Prepopulate default combo boxes using quick assign function 
        'getting Account, Location and Unit type.
        Me.taInventory.Fill(Me.MCMainDataSet.Inventory)

        Me.taParts_Compare.Fill(Me.MCMainDataSet.Parts_Compare)
        FillQuickAssignCombo(Me.cboAccount, 3030, True)
        FillQuickAssignCombo(Me.cboPartsAccount, 3030, True)
        FillQuickAssignCombo(Me.cboLocation, 3020, True)
        FillQuickAssignCombo(Me.cboPartUnitType, 3035, False)
        FillQuickAssignCombo(Me.cboUnitType, 3035, False)

        ' Only rows whose Discontinue value is not 'True' stay visible in the bound grid.
        Me.bsInventory.Filter = "Discontinue <> 'True'"
        ' A missing setting defaults to RELOAD, so the layout is restored on a first run too.
        If GetSetting("Maintenance Coordinator", "POParts", "MainGrid", "RELOAD") = "RELOAD" Then
            Me.gridInventory.MainView.RestoreLayoutFromRegistry(regKey)
        End If

        SaveSetting("Maintenance Coordinator", "POParts", "MainGrid", "RELOAD")

    End Sub


End Class
