' Stand-in for DevExpress.XtraGrid.Views.Base.BaseView: a view of a GridControl.
Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
        End Sub
        Public Property Name As String = ""
        Public Property GridControl As DevExpress.XtraGrid.GridControl
        Public Property Tag As Object
        Public Property Images As Object
        Public Overridable Sub LayoutChanged()
        End Sub
        Public Overridable Sub SaveLayoutToRegistry(path As String)
        End Sub
        Public Overridable Sub RestoreLayoutFromRegistry(path As String)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Overridable Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        ''' <summary>
        ''' Nothing is suspended in this stub, while DevExpress holds back redrawing of the view
        ''' until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            LayoutChanged()
        End Sub
        Public Sub BeginDataUpdate()
        End Sub
        Public Sub EndDataUpdate()
            LayoutChanged()
        End Sub
    End Class
End Namespace
