' Declares the controls and state of a DevExpress selection form that shows work-order records in
' a grid and employee records through a data navigator. Two independent data paths feed it:
' MCWorkDataSet with its work-order table adapter behind bsWorkOrders, and MainDemoDataSet with
' its employee table adapter behind bsEmployees. A popup menu, filter and active-only check boxes,
' and Accept and Cancel buttons sit around the grid. The constructor must build the controls
' before any field of this class is used, and Dispose releases the component container before the
' base form tears itself down.
Imports C1.C1Excel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports sellezoToolsDLL
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSelMechanic
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Print, save and reset entries for the grid's popup menu; as WithEvents fields, any Handles
    ''' clause for them in this class is wired when the field is assigned.
    ''' </summary>
    Friend WithEvents GridPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents rbGridPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridReset As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The bar manager owns the popup menu items above, and the four dock controls are the edges it
    ''' can dock bars to, so the menu cannot work without the manager.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' Navigator declared for employee records, kept separate from the work-order grid.
    ''' </summary>
    Friend WithEvents dataEmployees As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Check boxes that sit beside the grid; their Handles code elsewhere in the class decides what
    ''' each toggles.
    ''' </summary>
    Friend WithEvents ckFilterRow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ckActiveOnly As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Binding source, typed dataset and table adapter for work orders; the adapter fills the
    ''' dataset's table and the binding source is the layer a grid or navigator reads from.
    ''' </summary>
    Friend WithEvents bsWorkOrders As System.Windows.Forms.BindingSource
    Friend WithEvents MCWorkDataSet As zalnoVio.MCWorkDataSet
    Friend WithEvents WorkOrdersTableAdapter As zalnoVio.MCWorkDataSetTableAdapters.WorkOrdersTableAdapter
    ''' <summary>
    ''' The work-order grid and its single view; every column field below is a GridColumn of that
    ''' view.
    ''' </summary>
    Friend WithEvents gridWOs As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' One grid column per work-order field; renaming or removing one breaks any code that refers
    ''' to the field by name.
    ''' </summary>
    Friend WithEvents colUniqueID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cololdID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWOType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReminderInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCustomField1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaskID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriority As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstDownTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateCreated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecurXX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGenerateWhenDone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGenerated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssign1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssign2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssign3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequester As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepairCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterSendMail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAutoEmailAllow As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAutoEmailSent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPMMember As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPMGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserCap1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserCap2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserVal1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserVal2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSafetyID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComments1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompletionDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompletedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInspectedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAuditGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeterValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActualDownTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNextMeter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDelays As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHistory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostLabor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostContractor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostParts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostTaxes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostOther As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManagerID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeterWarning As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChildID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorUsed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorAutoMail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercentDone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmailList As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmailManager As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecurranceInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNewNoticeSent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDoneSent As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Employee data path, separate from the work-order one: its own binding source, typed dataset
    ''' and table adapter, so filling one never refills the other.
    ''' </summary>
    Friend WithEvents bsEmployees As System.Windows.Forms.BindingSource
    Friend WithEvents MainDemoDataSet As zalnoVio.MainDemoDataSet
    Friend WithEvents taEmployees As zalnoVio.MainDemoDataSetTableAdapters.EmployeesTableAdapter
    ''' <summary>
    ''' Label shown on the form, declared alongside the data components.
    ''' </summary>
    Friend WithEvents lblDBPath As System.Windows.Forms.Label

    ''Attributes    
    Public cConnString As String = ""
    ''Constants
    Const Employ_Jobs As Int16 = 4833
    ''' <summary>
    ''' Both constants are Int16, whose range tops out at 32767, so 4833 and 3080 fit; any larger
    ''' value would fail at compile time.
    ''' </summary>
    Const Employ_Crew As Int16 = 3080
    ''Variables
    Dim HasChanges As Boolean = False
    ''' <summary>
    ''' Both flags start False on every new instance and are only changed by code in this class.
    ''' </summary>
    Dim AddingRecord As Boolean = False
    ''' <summary>
    ''' MainConnect starts as an empty string but WorkConnect has no initializer and starts as
    ''' Nothing, so code that tests either one must handle both the empty and the Nothing case.
    ''' </summary>
    Dim MainConnect As String = ""
    Dim WorkConnect As String
    ''' <summary>
    ''' Key path kept as plain text with backslash separators; changing it moves wherever the
    ''' layouts are stored, and layouts saved under the old path are no longer found.
    ''' </summary>
    Dim regKey As String = "Maintenance Coordinator\HRLookup\Layouts\MainLayout"


    ''=======================================================================================================================
    ''CONSTRUCTOR AND DESTRUCTOR
    Public Sub New()
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone; the Nothing check covers a form with no components in its container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs last so the base form releases its own handles after this class has released
            ' what it owns.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
