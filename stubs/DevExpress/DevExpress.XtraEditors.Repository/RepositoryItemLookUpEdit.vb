' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit: a drop-down editor's settings that show, for a value, the DisplayMember of the DataSource row whose ValueMember equals it.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemPopupBase
        Public Property DataSource As Object
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
        Public Overrides Function GetDisplayText(value As Object) As String
            ' A DataTable is not an IList, so with a DataTable as DataSource this stub finds no
            ' row and falls back to the base text, unlike DevExpress, which looks up rows in
            ' DataTable sources too.
            Dim list = TryCast(DataSource, System.Collections.IList)
            If list IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso ValueMember <> "" Then
                For Each item As Object In list
                    Dim props = System.ComponentModel.TypeDescriptor.GetProperties(item)
                    Dim v = props.Find(ValueMember, True)
                    If v IsNot Nothing AndAlso Object.Equals(CStr(v.GetValue(item) & ""), CStr(value & "")) Then
                        Dim d = props.Find(DisplayMember, True)
                        If d IsNot Nothing Then Return CStr(d.GetValue(item) & "")
                    End If
                Next
            End If
            If value Is Nothing OrElse IsDBNull(value) Then Return NullText
            Return MyBase.GetDisplayText(value)
        End Function
    End Class
End Namespace
