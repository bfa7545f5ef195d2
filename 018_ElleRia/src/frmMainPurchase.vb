' Designer-generated part of the main purchase ribbon form, holding the designer's components
' container and a set of fixed Short code constants.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Sits apart from the PO_ block, which starts at 5000.
    ''' </summary>
    Private Const Parts_Account As Short = 3030

    ''' <summary>
    ''' PO_ codes rise by two from 5000 to 5024, giving each of the thirteen a distinct value;
    ''' another code following the pattern would be 5026.
    ''' </summary>
    Private Const PO_Class As Short = 5000
    Private Const PO_CostCenter As Short = 5002
    Private Const PO_Carrier As Short = 5004
    Private Const PO_Terms As Short = 5006
    Private Const PO_FOB As Short = 5008
    Private Const PO_User1 As Short = 5010
    Private Const PO_User2 As Short = 5012
    Private Const PO_User3 As Short = 5014
    Private Const PO_User4 As Short = 5016
    Private Const PO_Project As Short = 5018
    Private Const PO_Payment As Short = 5020
    Private Const PO_Depart As Short = 5022
    Private Const PO_UsedOn As Short = 5024


End Class 'END CLASS DEFINITION
