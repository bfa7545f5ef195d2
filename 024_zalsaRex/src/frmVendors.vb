Imports System.Data.OleDb

''' <summary>
''' Picks a vendor from the Contacts table. The chosen row stays current in bsContacts; its
''' ContactCnt is handed back in Tag and its Company in btnAccept.Tag.
''' </summary>
Public Class frmVendors

    Dim MainConnect As String = ""

    Public Sub LoadandConnect(ByVal strConnect As String, ByVal dialogReadOnly As Boolean, Optional ByVal LookupOnly As Boolean = False)
        MainConnect = strConnect
        RefreshData()
    End Sub

    Private Sub frmVendors_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If bsContacts.DataSource Is Nothing Then RefreshData()
    End Sub

    Private Sub RefreshData()
        ' Opened without LoadandConnect, the form reads the connection its library call set.
        If Trim(MainConnect) = "" Then MainConnect = If(Trim(cConnString) <> "", cConnString, connMain)
        Dim dt As New DataTable("Contacts")
        Dim da As New OleDbDataAdapter("SELECT * FROM Contacts ORDER BY Company", MainConnect)
        da.Fill(dt)
        bsContacts.DataSource = dt
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        If bsContacts.Current Is Nothing Then Exit Sub
        Dim drv As DataRowView = CType(bsContacts.Current, DataRowView)
        Me.Tag = drv("ContactCnt")
        btnAccept.Tag = If(IsDBNull(drv("Company")), "", drv("Company"))
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub gridContacts_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridContacts.CellDoubleClick
        If e.RowIndex >= 0 Then btnAccept.PerformClick()
    End Sub

End Class
