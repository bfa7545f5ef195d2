' Builds the parts ribbon form, holds its edit-state flags and two layout key paths, and frees
' designer components when disposed.
Imports DevExpress.XtraBars

Partial Public Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private HasChanges As Boolean = False
    Private AddingPart As Boolean = False
    Private AddingRecord As Boolean = False

    Private regKey As String = "Maintenance Coordinator ACC\Parts\Layouts\MainLayout"
    Private regKeyBuy As String = "Maintenance Coordinator ACC\Parts\Layouts\BuyLayout"

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, and only if the designer
        ' created any.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is always disposed, whichever branch ran.
        MyBase.Dispose(disposing)
    End Sub
End Class
