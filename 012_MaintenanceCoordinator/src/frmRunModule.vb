''' <summary>
''' Labels the form with the module's caption and image, then starts a timer that hides the form
''' after a fixed count of ticks.
''' </summary>
Public Class frmRunModule
    Dim PCount As Integer = 0
    Public Sub LoadandConnect(ByVal modNum As Short)
        lblModule.Text = "      " & GetButtonCaption(modNum, False)
        lblModule.ImageIndex = modNum
        Timer1.Enabled = True
    End Sub
    

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PCount += 50
        ' The form hides on the 61st tick, since 61 × 50 = 3050 is the first count above 3000.
        If PCount > 3000 Then
            Me.Hide()
        End If
    End Sub
End Class
