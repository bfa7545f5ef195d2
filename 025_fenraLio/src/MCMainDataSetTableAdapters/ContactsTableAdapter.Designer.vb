Imports System.Data.OleDb

Namespace MCMainDataSetTableAdapters

    ''' <summary>
    ''' Fills the Contacts table of MCMainDataSet from the main database that clsMail's caller names
    ''' (connMain, read by GetMCSet).
    ''' </summary>
    Partial Public Class ContactsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter("SELECT * FROM Contacts", New OleDbConnection(connMain))
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overridable Function Fill(ByVal dataTable As MCMainDataSet.ContactsDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
