' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemPopupBase: settings of editors with a drop-down.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Property ShowPopupShadow As Boolean = True
        Public Property PopupSizeable As Boolean
        Public Property CloseOnOuterMouseClick As Boolean = True
        Public Property ShowDropDown As Integer
        ''' <summary>
        ''' Neither event is ever raised in this stub, unlike DevExpress, which raises both around
        ''' its popup.
        ''' </summary>
        Public Event QueryPopUp As System.ComponentModel.CancelEventHandler
        Public Event Closed As EventHandler
    End Class
End Namespace
