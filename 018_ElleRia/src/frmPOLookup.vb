''' <summary>
''' Lets the user browse purchase records and pick one, whose UniqueID is returned in Tag. Loading
''' fills the table behind bsPurchase, each row change shows its PONum in a label, and Accept sets
''' DialogResult OK before hiding the form.
''' </summary>
Public Class frmPOLookup

    Private Sub frmPOLookup_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.taPurchase.Fill(Me.ZalroZaDataSet.Purchase)
    End Sub

    Private Sub bsPurchase_CurrentChanged(sender As Object, e As EventArgs) Handles bsPurchase.CurrentChanged
        If bsPurchase.Count > 0 Then
            Dim v As DataRowView = CType(bsPurchase.Current, DataRowView)
            ' A null PONum clears the label's text.
            If Not IsDBNull(v("PONum")) Then
                lblCurrentRecord.Text = CStr(v("PONum"))
            Else
                lblCurrentRecord.Text = String.Empty
            End If
        End If
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        ' With no rows, Current is Nothing, so nothing is returned and the dialog stays open.
        If bsPurchase.Count > 0 Then
            Dim v As DataRowView = CType(bsPurchase.Current, DataRowView)
            Me.DialogResult = DialogResult.OK
            Me.Tag = v("UniqueID")
            Me.Hide()
        End If
    End Sub
End Class
