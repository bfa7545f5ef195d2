' Stand-in for DevExpress.Utils.FormatInfo: display/edit format of an editor or grid column.
Namespace DevExpress.Utils
    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                Try
                    Dim f As String = FormatString
                    If f.Contains("{0") Then Return String.Format(f, value)
                    Return CType(value, IFormattable).ToString(f, Nothing)
                Catch
                End Try
            End If
            Return value.ToString()
        End Function
    End Class
End Namespace
