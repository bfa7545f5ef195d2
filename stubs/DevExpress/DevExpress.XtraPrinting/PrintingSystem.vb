' Stand-in for DevExpress.XtraPrinting.PrintingSystem: the owner of printable links; keeps nothing of its own.
Namespace DevExpress.XtraPrinting
    Public Class PrintingSystem
        Inherits System.ComponentModel.Component
    End Class
End Namespace
