' Holds the HR main form's state fields and its construction and disposal, building the designer
' controls on creation and releasing them afterwards.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraScheduler
Imports drabeRex
Imports ZalsaRex
Imports C1.C1Report

Partial Public Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Private FilterBy As Short = 0

    Private AddingRecord As Boolean = False
    Private EmployUid As Integer = -1
    Private regKey As String = "Maintenance Coordinator\HR\Layouts\MainLayout"

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False on the finalizer path, where other managed objects must not be
        ' touched, and components may be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call releases the form itself and runs whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
