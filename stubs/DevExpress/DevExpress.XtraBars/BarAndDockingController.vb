' Stand-in for DevExpress.XtraBars.BarAndDockingController: shared look of bars and docking (kept only).
Namespace DevExpress.XtraBars
    ''' <summary>
    ''' Kept only; DevExpress applies these settings to the bars using this controller.
    ''' </summary>
    Public Class BarAndDockingController
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property PropertiesBar As New BarAndDockingControllerBarProperties()
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
