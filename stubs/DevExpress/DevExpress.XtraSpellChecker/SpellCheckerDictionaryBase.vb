' Stand-in for DevExpress.XtraSpellChecker.SpellCheckerDictionaryBase: a word list read from DictionaryPath
' (one word a line; anything after "/" is a flag and dropped).
Namespace DevExpress.XtraSpellChecker
    Public MustInherit Class SpellCheckerDictionaryBase
        Public Property Culture As System.Globalization.CultureInfo = System.Globalization.CultureInfo.InvariantCulture
        Public Property AlphabetPath As String = ""
        Public Property DictionaryPath As String = ""

        Friend Function Words() As IEnumerable(Of String)
            If DictionaryPath = "" OrElse Not System.IO.File.Exists(DictionaryPath) Then Return New String() {}
            Return System.IO.File.ReadAllLines(DictionaryPath).Select(Function(l) l.Split("/"c)(0).Trim()).Where(Function(w) w <> "")
        End Function
    End Class
End Namespace
