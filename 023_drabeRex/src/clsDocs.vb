''' <summary>
''' The library's entry point for the module programs: the documents library, one employee's
''' documents, the rich-text and plain-text editors, the link dialog and the special fields. The
''' Show functions return 1 when the user accepts and 2 otherwise.
''' </summary>
Public Class clsDocs

    ''' <summary>
    ''' Module numbers the documents and special fields are filed under.
    ''' </summary>
    Public Enum mods
        Parts = 3000
        Assets = 4000
        Purchasing = 5000
        HR = 8000
        Employees = 8000
    End Enum

    Public RichText As String = ""
    Public PlainText As String = ""
    Public LinkPath As String = ""
    Public LinkDescription As String = ""

    ''' <summary>
    ''' Opens the documents library of the module; an empty caption keeps the screen's own.
    ''' </summary>
    Public Sub ShowDocs(ByVal strConnect As String, ByVal ModuleID As mods, ByVal DocCaption As String, ByVal DocReadOnly As Boolean, ByVal Reserved1 As String, ByVal Reserved2 As String)
        DocsConnect = strConnect
        Dim frmDocs As New frmDocuments
        If Trim(DocCaption) = "" Then
            frmDocs.LoadandConnect(strConnect, ModuleID, , DocReadOnly)
        Else
            frmDocs.LoadandConnect(strConnect, ModuleID, DocCaption, DocReadOnly)
        End If
        frmDocs.ShowDialog()
        frmDocs.Dispose()
    End Sub

    Public Sub ShowEmployDocs(ByVal EmployID As Integer, ByVal EmployName As String, ByVal strConnect As String)
        DocsConnect = strConnect
        Dim frmEmploy As New frmSingleEmployee
        frmEmploy.LoadandConnect(EmployID, EmployName)
        frmEmploy.ShowDialog()
        frmEmploy.Dispose()
    End Sub

    ''' <summary>
    ''' Edits RTF (or plain) text; on Save and Close the result is in RichText.
    ''' </summary>
    Public Function ShowRTFEditor(ByVal DocText As String, ByVal UseBasic As Boolean, ByVal DocTitle As String, ByVal Reserved1 As String) As Short
        ShowRTFEditor = 2
        Dim frmEditor As New frmRichEditor
        frmEditor.Text = DocTitle
        frmEditor.RichEdit.RtfText = DocText
        If frmEditor.ShowDialog() = DialogResult.OK Then
            RichText = frmEditor.RichEdit.RtfText
            ShowRTFEditor = 1
        End If
        frmEditor.Dispose()
    End Function

    ''' <summary>
    ''' Edits plain text in the same editor; on Save and Close the result is in PlainText.
    ''' </summary>
    Public Function ShowTextEditor(ByVal DocText As String, ByVal DocTitle As String, ByVal Reserved1 As String) As Short
        ShowTextEditor = 2
        Dim frmEditor As New frmRichEditor
        frmEditor.Text = DocTitle
        frmEditor.RichEdit.Text = DocText
        If frmEditor.ShowDialog() = DialogResult.OK Then
            PlainText = frmEditor.RichEdit.Text
            ShowTextEditor = 1
        End If
        frmEditor.Dispose()
    End Function

    Public Sub ShowRTFViewer(ByVal DocText As String)
        Dim docViewer As New frmRTFViewer
        docViewer.RichEdit.RtfText = DocText
        docViewer.ShowDialog()
        docViewer.Dispose()
    End Sub

    ''' <summary>
    ''' Asks for a link's description and path; on OK they are in LinkDescription and LinkPath.
    ''' </summary>
    Public Function ShowLinks(ByVal Description As String, ByVal Path As String) As Short
        ShowLinks = 2
        Dim frmLink As New frmAttachments
        frmLink.txtAttachDescription.Text = Description
        frmLink.txtAttachPath.Text = Path
        If frmLink.ShowDialog() = DialogResult.OK Then
            LinkDescription = frmLink.txtAttachDescription.Text
            LinkPath = frmLink.txtAttachPath.Text
            ShowLinks = 1
        End If
        frmLink.Dispose()
    End Function

    ''' <summary>
    ''' Lets the user choose a special-field group of the module and adds its fields to the record.
    ''' </summary>
    Public Function ShowAddSpecial(ByVal strConnect As String, ByVal ModuleID As mods, ByVal RecordID As Integer) As Short
        DocsConnect = strConnect
        Return AddSpecialFields(RecordID, ModuleID)
    End Function

    ''' <summary>
    ''' Lists, adds and removes the special-field groups of the module.
    ''' </summary>
    Public Sub ShowSpecialList(ByVal strConnect As String, ByVal ModuleID As mods)
        DocsConnect = strConnect
        Dim frmGroups As New frmSpecialGroups
        frmGroups.LoadandConnect(ModuleID)
        frmGroups.ShowDialog()
        frmGroups.Dispose()
    End Sub

    ''' <summary>
    ''' Edits the special fields of one record (its Special row).
    ''' </summary>
    Public Function SpecialFieldsCurrent(ByVal strConnect As String, ByVal UniqueID As Integer) As Short
        SpecialFieldsCurrent = 2
        DocsConnect = strConnect
        Dim frmFields As New frmSpecialFields
        frmFields.LoadandConnect(UniqueID.ToString)
        If frmFields.ShowDialog() = DialogResult.OK Then SpecialFieldsCurrent = 1
        frmFields.Dispose()
    End Function

End Class
