Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.Math
Imports DevExpress.Utils.Menu

Imports zalsaRex.GridFunctions
Imports zalsaRex.LookupEntry
Imports selveZa.SharedFunctions

Imports drabeRex.DocEditor
Imports drabeRex.SharedSubs

Imports smcBarcodes.Barcodes
Imports renteZo.PrintGroups
Imports talviRio.SpreadsheetReports


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field here can be reached from any code in the same assembly. Because
    ''' it is declared WithEvents, handlers in this partial class can attach to it with a Handles
    ''' clause, and assigning a different control to the field moves those handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents btnLeaseCompany As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The warranty text is held in a MemoEdit, so it can span several lines, unlike the
    ''' single-line TextEdit fields such as txtAssetNo and txtReference.
    ''' </summary>
    Friend WithEvents txtWarrantyInfo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnRoom As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLocation As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The SimpleButton fields raise Click, and a handler reaches each one by its field name
    ''' through WithEvents. Renaming a button field therefore also means renaming it in every
    ''' Handles clause that uses it.
    ''' </summary>
    Friend WithEvents btnMechanic As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccount As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClassification As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBuilding As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSafetyInstructions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSpecial As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVendor As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' ckUseMeters and ckInService are CheckEdit controls, so their Checked property gives a
    ''' Boolean state that code can read without converting EditValue.
    ''' </summary>
    Friend WithEvents ckUseMeters As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtAssetNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ckInService As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnManufacturer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckReference As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAutoReference As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtModelNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtReference As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' The ComboBoxEdit fields accept typed text as well as a choice from their Properties.Items
    ''' list. Code that reads their Text should therefore expect input that matches no listed item.
    ''' </summary>
    Friend WithEvents cboManufacturer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboClassification As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboAccount As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' txtAssignedTo is a ButtonEdit, as are txtUser1 to txtUser8, txtVendor and txtSafetyIns.
    ''' Besides holding text, each one raises ButtonClick for its embedded buttons.
    ''' </summary>
    Friend WithEvents txtAssignedTo As DevExpress.XtraEditors.ButtonEdit
    ''' <summary>
    ''' cboLeaseCompany, cboSpecialField, cboLocation, cboBuilding and cboRoom are the same kind of
    ''' editor as cboManufacturer, and the rule about free typed text applies to them too.
    ''' </summary>
    Friend WithEvents cboLeaseCompany As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboSpecialField As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboLocation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboBuilding As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboRoom As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' dateWarrantyStart and dateWarrantlyEnd are DateEdit controls. When no date is chosen, their
    ''' EditValue is Nothing, so code must test it before converting it to a Date.
    ''' </summary>
    Friend WithEvents dateWarrantyStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dateWarrantlyEnd As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' The LayoutControlGroup fields hold LayoutControlItem entries. Moving an editor from one
    ''' group to another changes where it appears on screen, but not how its value is read.
    ''' </summary>
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents groupIdentification As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' Each LayoutControlItem wraps one control and shows its caption, so the lbl prefix names that
    ''' caption holder rather than a Label control. To change a caption, change the item's Text.
    ''' </summary>
    Friend WithEvents lblReference As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblDescription As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblManufacturer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblModelNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' EmptySpaceItem entries only pad the layout. They host no control and carry no value.
    ''' </summary>
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblAssetNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' Numbered items such as LayoutControlItem62 also wrap controls, but their names don't say
    ''' which one. Check the Control each item holds before moving or deleting it.
    ''' </summary>
    Friend WithEvents LayoutControlItem62 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupLocation As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblLocation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblBuilding As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblRoom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem15 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' groupAssignments, like groupIdentification and groupLocation, is a named LayoutControlGroup.
    ''' Code can show, hide or collapse a whole group through this one field.
    ''' </summary>
    Friend WithEvents groupAssignments As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblClassification As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblAccount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblAssignedTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents groupGeneral As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblSafetyIns As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblVendor As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' The GridColumn fields from colSerialNo to colWarrantyStart each show one field of the grid's
    ''' rows. A column's FieldName, not its variable name, decides which data column it reads.
    ''' </summary>
    Friend WithEvents colSerialNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppraisedValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPicture As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeterType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSafetyInsID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpecial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicYear As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicenseNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPropertyName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrpTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPurchaseType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPurchaseCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuyVendor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuyVendorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPONumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalvageValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLifeTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurrentStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateSold As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalesPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsVehicle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlateNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPurchaseDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttach1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttach2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttach3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcodeText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseEnd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicRenewal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwnership As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPropertyID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUseMeter As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' colUser1 through colUser8 are eight separate columns. Each is a distinct field, so no loop
    ''' over them exists unless code builds one itself.
    ''' </summary>
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehicleNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarrantyEnd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarrantyStart As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' menuReportWizard is a BarSubItem that opens a submenu. rbExcelReportWizard is a
    ''' BarButtonItem, which raises ItemClick rather than Click, so its handler must be bound to
    ''' that event.
    ''' </summary>
    Friend WithEvents menuReportWizard As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbExcelReportWizard As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' dateHistory is a DateEdit like the warranty dates, so its EditValue can also be Nothing when
    ''' it is cleared.
    ''' </summary>
    Friend WithEvents dateHistory As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblLogDate As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' An Integer field starts at 0 when the form is created and stays 0 until code assigns it.
    ''' </summary>
    Private AssetUID As Integer ' Unique ID

    ' Flags to check status of the form

    ' Registry Key

    ' ---- Classifications used in this module ---

    Private Const Gen_Location As Short = 10
    ''' <summary>
    ''' These codes are Short constants fixed at compile time, so a value outside -32768 to 32767
    ''' fails to compile. Being Private, they are visible to every part of this partial class and to
    ''' no other class.
    ''' </summary>
    Private Const Gen_Class As Short = 20

    ' Assets
    Private Const Asset_Account As Short = 4008
    ''' <summary>
    ''' As listed, every constant in this block has a different value, from 10 up to 6602, so no
    ''' name here is an alias for another.
    ''' </summary>
    Private Const Asset_Maker As Short = 6602

    ''' <summary>
    ''' Asset_Special is 4012 and Asset_Building is 4014, in the same 40xx range as Asset_Account at
    ''' 4008. Because they are typed Short, any code that receives them must accept a Short or widen
    ''' it.
    ''' </summary>
    Private Const Asset_Special As Short = 4012

    Private Const Asset_Building As Short = 4014
    ''' <summary>
    ''' Asset_Room is 4016, two above Asset_Building. This step of 2 is the one most codes in this
    ''' block follow.
    ''' </summary>
    Private Const Asset_Room As Short = 4016

    ''' <summary>
    ''' Asset_Ownership is 4017, just one past Asset_Room. It is the only odd code from 4008 through
    ''' 4032.
    ''' </summary>
    Private Const Asset_Ownership As Short = 4017

    ''' <summary>
    ''' Asset_Use1 to Asset_Use8 run from 4018 to 4032 in steps of 2, so Asset_UseN equals 4016 + 2
    ''' × N for N from 1 to 8. For example, Asset_Use5 is 4016 + 10 = 4026.
    ''' </summary>
    Private Const Asset_Use1 As Short = 4018
    Private Const Asset_Use2 As Short = 4020
    Private Const Asset_Use3 As Short = 4022
    Private Const Asset_Use4 As Short = 4024
    Private Const Asset_Use5 As Short = 4026
    Private Const Asset_Use6 As Short = 4028
    Private Const Asset_Use7 As Short = 4030
    Private Const Asset_Use8 As Short = 4032
    ''' <summary>
    ''' The formula would give 4034 for N = 9, which is Asset_LeaseCo's value. Asset_Use9 is 4033
    ''' instead, so code that derives a code from an index has to treat 9 as a special case.
    ''' </summary>
    Private Const Asset_Use9 As Short = 4033

    ''' <summary>
    ''' Asset_LeaseCo, at 4034, lies between the last asset use code (4033) and Sub_Group (4036).
    ''' </summary>
    Private Const Asset_LeaseCo As Short = 4034

    ''' <summary>
    ''' Sub_Group, at 4036, comes before the Sub_Use codes and sets the base from which Sub_Use1 to
    ''' Sub_Use8 are counted.
    ''' </summary>
    Private Const Sub_Group As Short = 4036

    ''' <summary>
    ''' Sub_Use1 to Sub_Use8 equal 4036 + 2 × N. For example, Sub_Use3 is 4036 + 6 = 4042, and
    ''' Sub_Use8 is 4036 + 16 = 4052.
    ''' </summary>
    Private Const Sub_Use1 As Short = 4038
    Private Const Sub_Use2 As Short = 4040
    Private Const Sub_Use3 As Short = 4042
    Private Const Sub_Use4 As Short = 4044
    Private Const Sub_Use5 As Short = 4046
    Private Const Sub_Use6 As Short = 4048
    Private Const Sub_Use7 As Short = 4050
    Private Const Sub_Use8 As Short = 4052
    ''' <summary>
    ''' Sub_Use9 and Sub_Use10 keep the step of 2 but start from 5054, so for N of 9 or 10 the value
    ''' is 5036 + 2 × N. For example, N = 10 gives 5036 + 20 = 5056, not the 4056 that the lower
    ''' formula would give.
    ''' </summary>
    Private Const Sub_Use9 As Short = 5054
    Private Const Sub_Use10 As Short = 5056

    ''' <summary>
    ''' Sub_Name is 5058, two above Sub_Use10, and is the highest code in the Sub_ block.
    ''' </summary>
    Private Const Sub_Name As Short = 5058

    ' Trips
    Private Const Trip_Purpose As Short = 4060
    ''' <summary>
    ''' Trip_Design (4062) and Trip_Project (4064) follow Trip_Purpose (4060) in steps of 2. None of
    ''' the three matches any Asset_ or Sub_ code listed above, so a code alone is enough to tell
    ''' them apart.
    ''' </summary>
    Private Const Trip_Design As Short = 4062
    Private Const Trip_Project As Short = 4064

End Class 'frmMainAssets
