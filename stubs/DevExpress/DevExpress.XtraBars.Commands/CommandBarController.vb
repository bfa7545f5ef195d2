' Stand-in for DevExpress.XtraBars.Commands.CommandBarController: joins ribbon items to the control they command; keeps both; a controller that runs commands joins its items at EndInit.
Namespace DevExpress.XtraBars.Commands
    Public Class CommandBarController
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public ReadOnly Property BarItems As New List(Of DevExpress.XtraBars.BarItem)
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            JoinItems()
        End Sub
        ''' <summary>Hands the commanded control to the items whose commands run on it.</summary>
        Protected Overridable Sub JoinItems()
        End Sub
    End Class
End Namespace
