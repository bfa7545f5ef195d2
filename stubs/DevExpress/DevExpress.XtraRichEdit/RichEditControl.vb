' Stand-in for DevExpress.XtraRichEdit.RichEditControl: a WinForms RichTextBox whose HtmlText reads
' the text as simple HTML (lines as <br>) and, when set, shows the text of the HTML it is given.
Namespace DevExpress.XtraRichEdit
    Public Class RichEditControl
        Inherits System.Windows.Forms.RichTextBox
        Implements System.ComponentModel.ISupportInitialize

        Public Property ActiveViewType As RichEditViewType = RichEditViewType.PrintLayout
        Public Property EnableToolTips As Boolean
        Public Property MenuManager As Object
        Public Property SpellChecker As Object
        Public ReadOnly Property Options As New RichEditControlOptions()

        <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
        Public Property HtmlText As String
            Get
                Dim body As String = System.Net.WebUtility.HtmlEncode(Text).Replace(vbCrLf, vbLf).Replace(vbLf, "<br>")
                Return "<html><body>" & body & "</body></html>"
            End Get
            Set(value As String)
                ' Setting HtmlText here keeps only the text: line breaks become spaces, br, /p and
                ' /div tags become new lines, and other tags are dropped, so "<p>a</p>b" shows
                ' "a", then "b" on a new line; DevExpress imports the formatting as well.
                Dim s As String = If(value, "")
                s = System.Text.RegularExpressions.Regex.Replace(s, "\r?\n", " ")
                s = System.Text.RegularExpressions.Regex.Replace(s, "<\s*(br|/p|/div)\s*/?>", vbLf, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                s = System.Text.RegularExpressions.Regex.Replace(s, "<[^>]*>", "")
                Text = System.Net.WebUtility.HtmlDecode(s)
            End Set
        End Property

        ''' <summary>The document as RTF; text that is not RTF is shown as plain text.</summary>
        <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
        Public Property RtfText As String
            Get
                Return Rtf
            End Get
            Set(value As String)
                Dim s As String = If(value, "")
                If s.TrimStart().StartsWith("{\rtf", StringComparison.Ordinal) Then
                    Rtf = s
                Else
                    Text = s
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
