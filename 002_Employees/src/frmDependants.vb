' Dialog for a dependant's relationship whose combo is filled on load and refilled after a
' quick-lookup edit; Accept sets OK and hides the form without closing it.
Imports zalsaRex.clsLookups

Public Class frmDependants

    ''' <summary>
    ''' Lookup type passed to FillQuickCombo; ShowQuick uses the Quick_Type member of the same name
    ''' instead.
    ''' </summary>
    Private Const Employ_Relation As Short = 8024

    Private Sub btnRelationsShip_Click(sender As Object, e As EventArgs) _
    Handles btnRelationsShip.Click
        Dim newLook As New zalsaRex.clsLookups
        Dim iResponse As Short

        iResponse = newLook.ShowQuick(HRData.MainConnect, Quick_Type.Employ_Relation, "Relationship", False, False)
        ' Only a response of 1 reloads the list and selects the lookup's text.
        If iResponse = 1 Then
            FillQuickCombo(cboRelationship, Employ_Relation, False)

            cboRelationship.Text = newLook.qwkText
        End If
        newLook = Nothing

    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub frmDependants_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FillQuickCombo(cboRelationship, Employ_Relation, False)
    End Sub
End Class
