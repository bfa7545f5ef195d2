''' <summary>
''' Dialog form whose OK button sets DialogResult to OK, then hides it.
''' </summary>
Public Class frmSSProperties

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Me.Hide()

    End Sub

End Class
