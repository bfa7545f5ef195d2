' Sets up a form that spell-checks the txtTasks box against two en-US dictionaries, loaded when
' the form loads. Accept and Cancel set the dialog result and hide the form instead of closing it.
Imports System.Globalization
Imports DevExpress.XtraSpellChecker

Public Class frmEditProcedure

   Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
      DialogResult = Windows.Forms.DialogResult.OK
      Hide()
   End Sub

   Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
      DialogResult = Windows.Forms.DialogResult.Cancel
      Hide()
   End Sub

   Private Sub frmEditProcedure_Load(sender As Object, e As EventArgs) Handles MyBase.Load
      ' The dictionary files ship beside the program.
      Dim path As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location) & IO.Path.DirectorySeparatorChar

      'CustomDictionary
      Dim customDict As New SpellCheckerCustomDictionary()
      customDict.Culture = New CultureInfo("en-US")

      ' Both dictionaries use the same alphabet file.
      customDict.AlphabetPath = path + "EnglishAlphabet.txt"
      customDict.DictionaryPath = path + "CustomEnglish.dic"

      SpellChecker1.Dictionaries.Add(customDict)

      'ISpell Dictionary 
      Dim ispelDict As New SpellCheckerISpellDictionary()
      ispelDict.AlphabetPath = path + "EnglishAlphabet.txt"
      ispelDict.Culture = New CultureInfo("en-US")
      ' The ISpell dictionary needs a word list plus the affix file given as GrammarPath.
      ispelDict.DictionaryPath = path + "american.xlg"
      ispelDict.GrammarPath = path + "english.aff"

      SpellChecker1.Dictionaries.Add(ispelDict)

   End Sub

   Private Sub btnCheckSpelling_Click(sender As Object, e As EventArgs) Handles btnCheckSpelling.Click
        ' Checks only txtTasks, using whatever dictionaries Load added to SpellChecker1.
        SpellChecker1.Check(txtTasks)
   End Sub

End Class
