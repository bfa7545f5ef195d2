' Stand-in for DevExpress.XtraEditors.PopupBaseEdit: a ButtonEdit whose button opens a drop-down.
Namespace DevExpress.XtraEditors
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Public Event QueryPopUp As System.ComponentModel.CancelEventHandler
        Public Event Popup As EventHandler
        Public Event Closed As EventHandler
        Protected Overrides Function DefaultButtons() As DevExpress.XtraEditors.Controls.EditorButton()
            Return {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)}
        End Function
        Protected Overrides Sub OnClickButton(e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo OrElse e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown Then ShowPopup()
        End Sub
        Public Sub ShowPopup()
            If Properties.ReadOnly Then Return
            Dim c As New System.ComponentModel.CancelEventArgs()
            RaiseEvent QueryPopUp(Me, c)
            If c.Cancel Then Return
            Dim dd = CreatePopup()
            If dd Is Nothing Then Return
            AddHandler dd.Closed, Sub() RaiseEvent Closed(Me, EventArgs.Empty)
            RaiseEvent Popup(Me, EventArgs.Empty)
            dd.Show(Me, New System.Drawing.Point(0, Height))
        End Sub
        ''' <summary>
        ''' ClosePopup and CancelPopup do nothing in this stub, and IsPopupOpen is never set so it
        ''' always reads False; in DevExpress they close an open drop-down and report it open.
        ''' </summary>
        Public Sub ClosePopup()
        End Sub
        Public Sub CancelPopup()
        End Sub
        ''' <summary>The drop-down shown by the button.</summary>
        Protected Overridable Function CreatePopup() As System.Windows.Forms.ToolStripDropDown
            Return Nothing
        End Function
        Public ReadOnly Property IsPopupOpen As Boolean
    End Class
End Namespace
