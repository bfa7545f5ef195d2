' Holds the construction and teardown for a DevExpress ribbon form: the constructor builds its
' designer controls, and Dispose releases the designer's component container before base cleanup.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid


Partial Public Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Private AddingPO As Boolean = False
    Private POuid As Integer = -1
    Private AddingRecord As Boolean = False
    Private regKey As String = "Maintenance Coordinator\Purchase\Layouts\MainLayout"

    ''' <summary>
    ''' InitializeComponent must run first, since controls exist only after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs either way.
        MyBase.Dispose(disposing)
    End Sub

End Class
