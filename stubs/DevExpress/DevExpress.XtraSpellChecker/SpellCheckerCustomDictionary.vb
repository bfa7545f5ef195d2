' Stand-in for DevExpress.XtraSpellChecker.SpellCheckerCustomDictionary: the user's own word list.
Namespace DevExpress.XtraSpellChecker
    Public Class SpellCheckerCustomDictionary
        Inherits SpellCheckerDictionaryBase
    End Class
End Namespace
