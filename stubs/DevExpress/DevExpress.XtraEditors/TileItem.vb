' Stand-in for DevExpress.XtraEditors.TileItem: one tile, shown by its TileControl as a button; a click raises ItemClick.
Namespace DevExpress.XtraEditors
    Public Class TileItem
        Private _text As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Public Event ItemClick As TileItemClickEventHandler
        Public Event ItemDoubleClick As TileItemClickEventHandler
        Public Sub New()
        End Sub
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Changed()
            End Set
        End Property
        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Tag As Object
        Public Property ImageIndex As Integer = -1
        Public Property Image As System.Drawing.Image
        ''' <summary>
        ''' ImageAlignment, TextAlignment and Checked are ignored by this stub, where text always
        ''' sits bottom-left, the image is centred and no check mark is drawn, unlike DevExpress
        ''' TileItem.
        ''' </summary>
        Public Property ImageAlignment As TileItemContentAlignment
        Public Property TextAlignment As TileItemContentAlignment
        Public Property ItemSize As TileItemSize = TileItemSize.Medium
        Public Property Checked As Boolean
        Public Property IsLarge As Boolean
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public ReadOnly Property AppearanceItem As New TileItemAppearances()
        Public ReadOnly Property Elements As New System.Collections.ObjectModel.Collection(Of TileItemElement)
        Public Property Group As TileGroup
        ''' <summary>The button showing this tile.</summary>
        Public Property Button As System.Windows.Forms.Button
        ''' <summary>
        ''' Only Text, Visible and Enabled reach the built button here; changing Image, ItemSize or
        ''' AppearanceItem afterwards shows nothing until the control rebuilds.
        ''' </summary>
        Private Sub Changed()
            If Button Is Nothing Then Return
            Button.Text = DisplayText()
            Button.Visible = _visible
            Button.Enabled = _enabled
        End Sub
        ''' <summary>Text and element lines, without markup tags.</summary>
        Public Function DisplayText() As String
            Dim lines As New List(Of String)
            If _text <> "" Then lines.Add(_text)
            For Each el In Elements
                If el.Text <> "" Then lines.Add(el.Text)
            Next
            Dim t = System.Text.RegularExpressions.Regex.Replace(String.Join(vbCrLf, lines), "<br>", vbCrLf, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return System.Text.RegularExpressions.Regex.Replace(t, "<[^>]*>", "").Trim()
        End Function
        ''' <summary>Clicks the tile as the user would.</summary>
        Public Sub PerformClick()
            Dim e As New TileItemEventArgs(Me)
            RaiseEvent ItemClick(Me, e)
            If Group IsNot Nothing AndAlso Group.Control IsNot Nothing Then Group.Control.RaiseItemClick(e)
        End Sub
        Public Sub PerformDoubleClick()
            Dim e As New TileItemEventArgs(Me)
            RaiseEvent ItemDoubleClick(Me, e)
            If Group IsNot Nothing AndAlso Group.Control IsNot Nothing Then Group.Control.RaiseItemDoubleClick(e)
        End Sub
    End Class
End Namespace
