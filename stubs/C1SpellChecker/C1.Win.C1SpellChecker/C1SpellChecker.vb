' Stand-in for ComponentOne C1.Win.C1SpellChecker.C1SpellChecker (not served): a component that
' checks nothing; the designers only create it and call ISupportInitialize.
Namespace C1.Win.C1SpellChecker
    Public Class C1SpellChecker
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
