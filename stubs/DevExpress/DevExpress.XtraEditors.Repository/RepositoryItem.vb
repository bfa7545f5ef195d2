' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItem: the settings object (Properties) of an editor or grid column editor.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Private _readOnly As Boolean
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As DevExpress.XtraEditors.Controls.ChangingEventHandler
        Public Event CustomDisplayText As DevExpress.XtraEditors.Controls.CustomDisplayTextEventHandler
        Public Event Validating As System.ComponentModel.CancelEventHandler
        Public Sub New()
        End Sub
        ''' <summary>The editor these settings belong to (Nothing for a grid column's editor).</summary>
        Public Property OwnerEdit As DevExpress.XtraEditors.BaseEdit
        Protected Sub Changed()
            If OwnerEdit IsNot Nothing Then OwnerEdit.OnPropertiesChanged()
        End Sub
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                Changed()
            End Set
        End Property
        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property NullText As String = ""
        Public Property AllowNullInput As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Public Property ExportMode As Integer
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceFocused As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceReadOnly As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo()
        Public ReadOnly Property EditFormat As New DevExpress.Utils.FormatInfo()
        Public Overridable Function GetDisplayText(value As Object) As String
            Return DisplayFormat.GetDisplayText(value)
        End Function
        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Friend Sub RaiseEditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        ''' <summary>
        ''' BeginUpdate, EndUpdate, BeginInit and EndInit are all empty here, so a setter that calls
        ''' Changed, such as ReadOnly, notifies the owner editor at once, whereas the library holds
        ''' such notifications until the matching EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
    End Class
End Namespace
