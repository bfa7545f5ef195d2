' Stand-in for ADOX.Index: an index description (kept until appended to a table's Indexes).
Namespace ADOX

    Public Class Index
        Public Property Name As String
        Public Property PrimaryKey As Boolean
        Public Property Unique As Boolean
        Public ReadOnly Property Columns As New Columns()
    End Class

End Namespace
