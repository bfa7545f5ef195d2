' Declares the controls, constants and one field of a DevExpress ribbon form about issues:
' navigation items, filter combo boxes, grid display checkboxes, ribbon buttons and menus, a file
' dialog and entry editors. Each control is a Friend WithEvents field, so any method declared with
' a Handles clause on it is attached whenever a control object is assigned to that field. Option
' Strict Off applies to the whole class and allows late binding and implicit narrowing
' conversions.
Option Strict Off

Imports System
Imports System.Windows.Forms
Imports System.DateTime
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports zalsaRex
Imports drabeRex
Imports zalnoVio
Imports selveZa
Imports fenraLio


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainIssues
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents nbMasterReport As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbSortOpen As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' Unlike the plain ComboBoxEdit filters below, this editor can show an image beside each
    ''' item's value.
    ''' </summary>
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ImageComboBoxEdit
    ''' <summary>
    ''' A repository item holds editor settings that grid columns can share for in-place editing,
    ''' apart from any standalone editor.
    ''' </summary>
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ckShowGrouping As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckFilterRow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rbFind As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgFind As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ApplicationMenu2 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents btnEditDetails As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnEditCompletion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboLine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboIssue As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboClass As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboCrew As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' A BarSubItem opens a submenu, so the print, save and reset buttons can be grouped under it.
    ''' </summary>
    Friend WithEvents rmGridOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbGridPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMailIssue As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMailAssignment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgSend As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ckNoticeSent As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' A ButtonEdit is a text box with embedded buttons that raise ButtonClick separately from
    ''' typing.
    ''' </summary>
    Friend WithEvents txtEMail As DevExpress.XtraEditors.ButtonEdit
    ''' <summary>
    ''' This is a ComboBoxEdit, not a time editor, so its value is whatever text or item is chosen.
    ''' </summary>
    Friend WithEvents timeIssue As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtAssetRef As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colAssetRef As DevExpress.XtraGrid.Columns.GridColumn

    'issue fields
    Const Issue_Crew As Short = &H57A
    ''' <summary>
    ''' These Short constants are two apart, so each has a distinct value.
    ''' </summary>
    Const Issue_Line As Short = &H57C
    Const Issue_Class As Short = &H57E
    Const Issue_Problem As Short = &H580



    ''' <summary>
    ''' An Integer field starts at 0 until code assigns it.
    ''' </summary>
    Dim IssueUid As Integer

End Class
