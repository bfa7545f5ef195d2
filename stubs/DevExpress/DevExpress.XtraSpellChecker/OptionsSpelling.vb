' Stand-in for DevExpress.XtraSpellChecker.OptionsSpelling: per-control spelling options; plain settings.
Namespace DevExpress.XtraSpellChecker
    Public Class OptionsSpelling
    End Class
End Namespace
