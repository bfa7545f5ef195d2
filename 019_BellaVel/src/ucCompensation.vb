' Declares part of a DevExpress user control: it disposes the designer's component container,
' holds the grid popup menu, reset button and date column fields, and keeps class-level state,
' while the constructor builds the designer layout.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucCompensation
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not during finalization, and only
        ' if the designer created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is always disposed, whether or not a container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rbGridReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gridPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents colDateOpened As DevExpress.XtraGrid.Columns.GridColumn

    ' ============================================================================================
    ' CLASS LEVEL FIELDS
    ' ============================================================================================
    Private AddingRecord As Boolean = False
    Private ClaimUid As Integer = -1
    Dim orgInsurance As Int16 = 0
    Dim orgDoctors As Int16 = 1
    Private regKey As String = "Maintenance Coordinator\CompClaims\Layouts\MainLayout"

    ''' <summary>
    ''' InitializeComponent runs first so the designer-built controls exist before they are used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
