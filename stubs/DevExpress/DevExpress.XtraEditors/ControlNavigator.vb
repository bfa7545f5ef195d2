' Stand-in for DevExpress.XtraEditors.ControlNavigator: the navigator buttons of a grid (kept only).
Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' This class is not a control here and acts on none of its buttons, while DevExpress
    ''' ControlNavigator is a visible control that drives the control it is attached to.
    ''' </summary>
    Public Class ControlNavigator
        Public ReadOnly Property Buttons As New NavigatorButtons()
    End Class
    ''' <summary>The standard buttons of a navigator.</summary>
    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.First)
        Public ReadOnly Property PrevPage As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.PrevPage)
        Public ReadOnly Property Prev As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.Prev)
        Public ReadOnly Property [Next] As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.Next)
        Public ReadOnly Property NextPage As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.NextPage)
        Public ReadOnly Property Last As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.Last)
        Public ReadOnly Property Append As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.Append)
        Public ReadOnly Property Remove As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.Remove)
        Public ReadOnly Property Edit As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.Edit)
        Public ReadOnly Property EndEdit As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.EndEdit)
        Public ReadOnly Property CancelEdit As New NavigatorButtonBase(DevExpress.XtraEditors.NavigatorButtonType.CancelEdit)
        Public ReadOnly Property CustomButtons As New List(Of NavigatorButtonBase)
        Public Property ImageList As Object
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class
End Namespace
