' Stand-in for DevExpress.XtraBars.Alerter.AlertControl: shows a small non-modal window with a caption and text that closes itself.
Namespace DevExpress.XtraBars.Alerter
    Public Class AlertControl
        Inherits System.ComponentModel.Component
        Public Event AlertClick As EventHandler
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property AutoFormDelay As Integer = 7000
        Public Property FormShowingEffect As Integer
        Public Property ShowPinButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property AllowHtmlText As Boolean
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceText As New DevExpress.Utils.AppearanceObject()
        ''' <summary>The windows shown so far that are still open.</summary>
        Public ReadOnly Property AlertFormList As New List(Of System.Windows.Forms.Form)
        Public Sub Show(owner As System.Windows.Forms.Form, info As AlertInfo)
            Show(owner, info.Caption, info.Text, info.Image)
        End Sub
        Public Sub Show(owner As System.Windows.Forms.Form, caption As String, text As String)
            Show(owner, caption, text, CType(Nothing, System.Drawing.Image))
        End Sub
        Public Sub Show(owner As System.Windows.Forms.Form, caption As String, text As String, hotTrackedText As String)
            Show(owner, caption, If(String.IsNullOrEmpty(hotTrackedText), text, text & vbCrLf & hotTrackedText), CType(Nothing, System.Drawing.Image))
        End Sub
        ''' <summary>
        ''' The image is not shown, and the pin, close-button, effect and appearance settings are
        ''' not applied, whereas DevExpress's alert window uses them.
        ''' </summary>
        Public Sub Show(owner As System.Windows.Forms.Form, caption As String, text As String, image As System.Drawing.Image)
            Dim f As New System.Windows.Forms.Form() With {.Text = caption, .FormBorderStyle = FormBorderStyle.FixedToolWindow, .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual, .Size = New System.Drawing.Size(300, 120), .TopMost = True}
            Dim l As New System.Windows.Forms.Label() With {.Text = text, .Dock = DockStyle.Fill}
            AddHandler l.Click, Sub() RaiseEvent AlertClick(Me, EventArgs.Empty)
            f.Controls.Add(l)
            Dim area = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea
            ' Every window opens at the same spot, so a later one covers an earlier one, whereas
            ' DevExpress stacks its alert windows.
            f.Location = New System.Drawing.Point(area.Right - f.Width - 10, area.Bottom - f.Height - 10)
            Dim t As New System.Windows.Forms.Timer() With {.Interval = Math.Max(1000, AutoFormDelay)}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   f.Close()
                               End Sub
            AddHandler f.FormClosed, Sub()
                                         AlertFormList.Remove(f)
                                         t.Dispose()
                                     End Sub
            AlertFormList.Add(f)
            f.Show()
            t.Start()
        End Sub
    End Class
End Namespace
