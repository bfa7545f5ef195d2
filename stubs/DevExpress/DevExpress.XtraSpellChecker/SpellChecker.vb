' Stand-in for DevExpress.XtraSpellChecker.SpellChecker: checks the words of a text or control against
' the loaded word lists and lists the words it does not find.
Namespace DevExpress.XtraSpellChecker
    Public Class SpellChecker
        Inherits System.ComponentModel.Component

        Public ReadOnly Property Dictionaries As New List(Of SpellCheckerDictionaryBase)
        Public Property Culture As System.Globalization.CultureInfo = System.Globalization.CultureInfo.InvariantCulture
        Public Property ParentContainer As System.Windows.Forms.Control
        Public ReadOnly Property CheckAsYouTypeOptions As New CheckAsYouTypeOptions()
        Public Property SpellCheckMode As SpellCheckMode

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' Empty here; the library turns the control's spelling context menu on or off.
        ''' </summary>
        Public Sub SetShowSpellCheckMenu(control As System.Windows.Forms.Control, value As Boolean)
        End Sub

        Public Sub SetSpellCheckerOptions(control As System.Windows.Forms.Control, options As OptionsSpelling)
        End Sub

        Public Sub Check(control As System.Windows.Forms.Control)
            Check(control.Text)
        End Sub

        ''' <summary>
        ''' Only reports unknown words in a message box; the library opens its spelling form for
        ''' corrections.
        ''' </summary>
        Public Sub Check(text As String)
            Dim known As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For Each d In Dictionaries
                known.UnionWith(d.Words())
            Next
            If known.Count = 0 Then
                System.Windows.Forms.MessageBox.Show("No spelling dictionary is loaded.", "Spelling")
                Return
            End If
            Dim unknown = System.Text.RegularExpressions.Regex.Matches(If(text, ""), "[A-Za-z']+").Cast(Of System.Text.RegularExpressions.Match)().
                Select(Function(m) m.Value.Trim("'"c)).Where(Function(w) w <> "" AndAlso Not known.Contains(w)).Distinct().ToList()
            If unknown.Count = 0 Then
                System.Windows.Forms.MessageBox.Show("The spelling check is complete.", "Spelling")
            Else
                System.Windows.Forms.MessageBox.Show("Not in the dictionary: " & String.Join(", ", unknown), "Spelling")
            End If
        End Sub
    End Class
End Namespace
