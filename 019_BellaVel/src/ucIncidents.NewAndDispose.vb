' Builds the incidents control through its designer setup and, on disposal, frees the
' designer-created components before the base control cleans up.
Imports DevExpress.XtraBars.Ribbon
Imports zalsaRex.Lookups
Imports zalnoVio.WorkOrders
Imports selveZa.Modules
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports drabeRex

Partial Public Class ucIncidents
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public IncidentGuid As Integer = -1
    Private AddingRecord As Boolean = False
    Private regKey As String = "Maintenance Coordinator\Incidents\Layouts\MainLayout"

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on an explicit Dispose (disposing is True), not during
        ' finalization, and only if the designer created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
