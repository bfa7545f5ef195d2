' Stand-in for DevExpress.XtraBars.Ribbon.RibbonPage: a tab of a ribbon holding groups.
Namespace DevExpress.XtraBars.Ribbon
    ''' <summary>
    ''' Unlike DevExpress, which draws ribbon tabs itself, this stub pairs each page with a WinForms
    ''' TabPage (Tab), and a new Text is copied to it.
    ''' </summary>
    Public Class RibbonPage
        Inherits System.ComponentModel.Component
        Private _visible As Boolean = True
        Private _text As String = ""
        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
        End Sub
        Public Sub New(text As String)
            Me.New()
            _text = text
        End Sub
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If Tab IsNot Nothing Then Tab.Text = value
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.Rebuild()
            End Set
        End Property
        Public Property Name As String = ""
        ''' <summary>
        ''' Kept only here: setting ImageIndex does not update strip items that already show the
        ''' item, unlike DevExpress, which redraws links with the new image.
        ''' </summary>
        Public Property Image As System.Drawing.Image
        Public Property ImageIndex As Integer = -1
        Public Property KeyTip As String = ""
        Public Property Tag As Object
        Public Property MergeOrder As Integer
        Public ReadOnly Property ReduceOperations As New List(Of ReduceOperation)
        Public ReadOnly Property Groups As RibbonPageGroupCollection
        Public Property Ribbon As RibbonControl
        ''' <summary>The tab page that shows this page once the ribbon is built.</summary>
        Public Property Tab As System.Windows.Forms.TabPage
    End Class
    ''' <summary>The groups of a ribbon page.</summary>
    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)
        Private ReadOnly _page As RibbonPage
        Public Sub New(page As RibbonPage)
            _page = page
        End Sub
        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageGroup)
            item.Page = _page
            MyBase.InsertItem(index, item)
        End Sub
        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPageGroup
            Get
                Return Me.FirstOrDefault(Function(g) g.Text = text)
            End Get
        End Property
    End Class
End Namespace
