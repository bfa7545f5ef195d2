' Stand-in for DevExpress.XtraEditors.Controls.EditorButton: one button of a ButtonEdit.
Namespace DevExpress.XtraEditors.Controls
    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        ''' <summary>
        ''' This stub ignores the imageLocation, shortcut, appearance and enableImageTransparency
        ''' arguments, so ImageLocation and Shortcut keep their defaults and Appearance stays a new
        ''' object, whereas the library's constructor keeps what it is given.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageLocation As DevExpress.XtraEditors.ImageLocation, image As System.Drawing.Image, shortcut As DevExpress.Utils.KeyShortcut, appearance As DevExpress.Utils.SerializableAppearanceObject, toolTip As String, tag As Object, superTip As DevExpress.Utils.SuperToolTip, enableImageTransparency As Boolean)
            Me.Kind = kind : Me.Caption = caption : Me.Width = width : Me.Enabled = enabled : Me.Visible = visible
            Me.IsLeft = isLeft : Me.Image = image : Me.ToolTip = toolTip : Me.Tag = tag : Me.SuperTip = superTip
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageLocation As DevExpress.XtraEditors.ImageLocation, image As System.Drawing.Image, shortcut As DevExpress.Utils.KeyShortcut, appearance As DevExpress.Utils.SerializableAppearanceObject, toolTip As String, tag As Object, superTip As DevExpress.Utils.SuperToolTip)
            Me.New(kind, caption, width, enabled, visible, isLeft, imageLocation, image, shortcut, appearance, toolTip, tag, superTip, True)
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageLocation As DevExpress.XtraEditors.ImageLocation, image As System.Drawing.Image, shortcut As DevExpress.Utils.KeyShortcut, appearance As DevExpress.Utils.SerializableAppearanceObject, toolTip As String)
            Me.New(kind, caption, width, enabled, visible, isLeft, imageLocation, image, shortcut, appearance, toolTip, Nothing, Nothing, True)
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageLocation As DevExpress.XtraEditors.ImageLocation, image As System.Drawing.Image)
            Me.New(kind, caption, width, enabled, visible, isLeft, imageLocation, image, Nothing, Nothing, "", Nothing, Nothing, True)
        End Sub
        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property Image As System.Drawing.Image
        Public Property ToolTip As String = ""
        Public Property Tag As Object
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property Shortcut As DevExpress.Utils.KeyShortcut
        Public Property ImageLocation As DevExpress.XtraEditors.ImageLocation
        Public Property IsDefaultButton As Boolean
        Public ReadOnly Property Appearance As New DevExpress.Utils.SerializableAppearanceObject()
        Public Property Index As Integer
        ''' <summary>The text shown on the button face.</summary>
        Public Function FaceText() As String
            If Caption <> "" Then Return Caption
            Select Case Kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down : Return "v"
                Case ButtonPredefines.Up, ButtonPredefines.SpinUp : Return "^"
                Case ButtonPredefines.SpinDown : Return "v"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.Delete, ButtonPredefines.Close, ButtonPredefines.Clear : Return "x"
                Case ButtonPredefines.Search : Return "?"
                Case ButtonPredefines.Glyph : Return If(Image Is Nothing, "...", "")
                Case ButtonPredefines.Ok : Return "OK"
                Case ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return "<"
                Case ButtonPredefines.Right, ButtonPredefines.SpinRight : Return ">"
                Case Else : Return "..."
            End Select
        End Function
    End Class
End Namespace
