' Declares an empty internal class in the C1.C1Preview namespace.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Namespace C1.C1Preview
Friend Class ImageAlign

End Class
End Namespace
