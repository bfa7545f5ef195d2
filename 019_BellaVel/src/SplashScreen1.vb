''' <summary>
''' The splash form the main form names for its splash-screen manager: the module's name while it loads.
''' </summary>
Public Class SplashScreen1
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    Public Sub New()
        Me.Text = "Safety"
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Size = New System.Drawing.Size(300, 80)
        Me.Controls.Add(New Label With {.Text = "Safety Management - loading...", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
    End Sub
End Class
