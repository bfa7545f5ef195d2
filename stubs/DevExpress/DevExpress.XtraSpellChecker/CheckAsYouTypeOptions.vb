' Stand-in for DevExpress.XtraSpellChecker.CheckAsYouTypeOptions: as-you-type checking options (kept only).
Namespace DevExpress.XtraSpellChecker
    Public Class CheckAsYouTypeOptions
        Public Property CheckControlsInParentContainer As Boolean
        Public Property ShowSpellCheckForm As Boolean
        Public Property UnderlineColor As System.Drawing.Color
    End Class
End Namespace
