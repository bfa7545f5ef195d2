Imports System.Data.OleDb

''' <summary>
''' Picks a contact by company: on OK the form's Tag holds the chosen contact's ContactCnt.
''' </summary>
Public Class frmContactsLook

    Private Sub frmContactsLook_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        listContacts.Items.Clear()
        Dim rdr As OleDbDataReader = MainDataReader("SELECT ContactCnt, Company, ContactName FROM Contacts ORDER BY Company")
        While rdr.Read()
            Dim it As New ListViewItem(If(IsDBNull(rdr("Company")), "", CStr(rdr("Company"))))
            it.SubItems.Add(If(IsDBNull(rdr("ContactName")), "", CStr(rdr("ContactName"))))
            it.Tag = rdr("ContactCnt")
            listContacts.Items.Add(it)
        End While
        rdr.Close()
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click, listContacts.DoubleClick
        If listContacts.SelectedItems.Count < 1 Then Exit Sub
        Me.Tag = listContacts.SelectedItems(0).Tag
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
