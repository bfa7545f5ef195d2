' Stand-in for the DevExpress.XtraSpellChecker enums.
Namespace DevExpress.XtraSpellChecker
    Public Enum SpellCheckMode
        OnDemand = 0
        AsYouType = 1
    End Enum
End Namespace
