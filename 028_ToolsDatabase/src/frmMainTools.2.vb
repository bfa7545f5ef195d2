Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports smcBarcodes.Classes


Partial Public Class frmMainTools
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private AddingNew As Boolean = False
    ''' <summary>
    ''' Starts at -1, before any tool has been selected.
    ''' </summary>
    Public ToolUid As Integer = -1
    Private regKey As String = "Maintenance Coordinator\Tools\Layouts\MainLayout"

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer created none, so it is checked before being
        ' disposed.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
