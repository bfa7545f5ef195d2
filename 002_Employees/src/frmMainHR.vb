' Holds part of the frmMainHR ribbon form's declarations: designer-managed grid columns, a
' BindingSource and typed TableAdapter for training records, two ribbon bar buttons, and private
' constants. The constants fall into three sets: Short codes in the 8000 range, lookup filter
' values 0 to 3, and activity type strings. Nothing here runs on its own, because the fields and
' constants only take effect when methods of the class read or assign them.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These columns are declared Friend WithEvents, so a method can attach to their events with a
    ''' Handles clause, and any code in the same assembly can reach them.
    ''' </summary>
    Friend WithEvents colRehire As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTermDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReasonLeaving As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSecurity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOfficePhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOfficeExt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsMechanic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReportsTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMemo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCitizenProof As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExemptions As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayroll1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayroll2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayroll3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSecurityLevel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSecurityDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUniqueID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCertificate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInstitution As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRenewDate As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it, passing on the
    ''' current position and change notifications.
    ''' </summary>
    Friend WithEvents bsTraining As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The Global prefix resolves Employees from the root namespace, so a nested namespace or type
    ''' with the same name cannot hide the generated TableAdapter type.
    ''' </summary>
    Friend WithEvents taTraining As Global.Employees.MCMainDataSetTableAdapters.TrainingTableAdapter
    Friend WithEvents mnuAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRefresh As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' These are Short codes, and Short holds values up to 32767, so every value in the 8000 range
    ''' fits. Most neighbouring codes in a block differ by 2, for example 8020, 8022 and 8024.
    ''' </summary>
    Private Const Employ_Jobs As Short = 8010
    Private Const Employ_Crew As Short = 8020
    Private Const Employ_Dept As Short = 8022
    Private Const Employ_Relation As Short = 8024
    Private Const Employ_Clearance As Short = 8026
    Private Const Employ_Level As Short = 8028

    ''' <summary>
    ''' The eight user codes run 8030 to 8036 in steps of 1, then Employ_User8 is 8038.
    ''' </summary>
    Private Const Employ_User1 As Short = 8030
    Private Const Employ_User2 As Short = 8031
    Private Const Employ_User3 As Short = 8032
    Private Const Employ_User4 As Short = 8033
    Private Const Employ_User5 As Short = 8034
    Private Const Employ_User6 As Short = 8035
    Private Const Employ_User7 As Short = 8036
    Private Const Employ_User8 As Short = 8038

    ''' <summary>
    ''' This block continues the step of 2, from 8042 through 8056.
    ''' </summary>
    Private Const Employ_Pension As Short = 8042
    Private Const Employ_FourK As Short = 8044
    Private Const Employ_Credit As Short = 8046
    Private Const Employ_Other As Short = 8048
    Private Const Employ_Life As Short = 8050
    Private Const Employ_Medical As Short = 8052
    Private Const Employ_MedDep As Short = 8054
    Private Const Employ_InsOther As Short = 8056

    Private Const Employ_Schedule As Short = 8058

    ''' <summary>
    ''' The training codes start a separate block at 8200, again spaced by 2.
    ''' </summary>
    Private Const Train_Desc As Short = 8200
    Private Const Train_Cert As Short = 8202
    Private Const Train_Loc As Short = 8204

    '******************************************************************************************
    'Enumerators for filters used for the Employee Lookup table
    '******************************************************************************************

    Private Const Sort_Def As Short = 0
    ''' <summary>
    ''' The filter values are consecutive from 0 to 3, so each one maps to exactly one of four
    ''' cases.
    ''' </summary>
    Private Const Sort_Active As Short = 1
    Private Const Sort_InAct As Short = 2
    Private Const Sort_Maint As Short = 3

    '******************************************************************************************
    'Enumerators to be used  with activities added for Duration type 
    '******************************************************************************************
    Private Const Act_Gen As String = "General"
    ''' <summary>
    ''' A comparison with = must match these strings exactly under the default Option Compare
    ''' Binary. For example, "training" is not equal to Act_Train.
    ''' </summary>
    Private Const Act_Train As String = "Training"
    Private Const Act_Renew As String = "Renewal"
    Private Const Act_Vac As String = "Vacation"
    Private Const Act_Leaves As String = "Leave"

    'Holds the registry key 

End Class
