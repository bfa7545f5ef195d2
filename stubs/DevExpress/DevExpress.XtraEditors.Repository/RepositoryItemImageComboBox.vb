' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox: an image combo box's settings; Items of ImageComboBoxItem.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public Property GlyphAlignment As DevExpress.Utils.HorzAlignment
        ''' <summary>The item whose Value equals value (Nothing when none does).</summary>
        Public Function GetItem(value As Object) As DevExpress.XtraEditors.Controls.ImageComboBoxItem
            For Each o In Items
                Dim it = TryCast(o, DevExpress.XtraEditors.Controls.ImageComboBoxItem)
                If it Is Nothing Then Continue For
                If Object.Equals(it.Value, value) Then Return it
                If it.Value IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso it.Value.ToString() = value.ToString() Then Return it
            Next
            Return Nothing
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            Dim it = GetItem(value)
            If it IsNot Nothing Then Return it.Description
            Return MyBase.GetDisplayText(value)
        End Function
    End Class
End Namespace
