' Stand-in for DevExpress.XtraBars.Commands.ControlCommandBarControllerBase: a command bar controller bound to one control; keeps the control.
Namespace DevExpress.XtraBars.Commands
    Public Class ControlCommandBarControllerBase(Of TControl, TCommandId)
        Inherits CommandBarController
        Public Property Control As TControl
    End Class
End Namespace
