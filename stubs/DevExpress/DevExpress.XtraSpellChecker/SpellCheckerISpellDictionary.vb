' Stand-in for DevExpress.XtraSpellChecker.SpellCheckerISpellDictionary: an ISpell word list; the affix file (GrammarPath) is kept, not applied.
Namespace DevExpress.XtraSpellChecker
    Public Class SpellCheckerISpellDictionary
        Inherits SpellCheckerDictionaryBase
        Public Property GrammarPath As String = ""
    End Class
End Namespace
