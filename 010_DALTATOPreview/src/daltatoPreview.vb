''' <summary>
''' Sends a C1PrintDocument to an on-screen preview, to a printer (with or without the print dialog)
''' or to a file. ShowDocument loads the document into a new frmPrintPreview, reflows it, then
''' branches on pntAction. File output either goes straight to a given path or through
''' ExportDocument, which sets up and shows the form's save dialog. Both methods pass exceptions on
''' to the caller.
''' </summary>
Public Class daltatoPreview
    Public Enum pntAction
        pPreview = 0
        pPrintDialog = 1
        pNoDialog = 2
        pExport = 3
        pSaveTo = 4
    End Enum

    ''' <summary>
    ''' Returns True only when the chosen action finishes without an exception; pPreview, the
    ''' default, opens the modal preview.
    ''' </summary>
    Public Function ShowDocument(ByVal Doc As C1.C1Preview.C1PrintDocument, Optional ByVal pAction As pntAction = pntAction.pPreview, Optional ByVal SaveFileTo As String = "") As Boolean
        ShowDocument = False

        Dim frm As frmPrintPreview
        Dim myEx As Exception
        Try
            frm = New frmPrintPreview
            frm.C1PrintDocument1 = Doc        ' document in print preview form
            frm.C1PrintPreviewControl1.Document = Doc      ' document in preview control
            ' Reflowed after both assignments, so the document is laid out before any branch
            ' shows, prints or exports it.
            frm.C1PrintDocument1.Reflow()   ' reflow the document

            Select Case pAction
                Case pntAction.pPrintDialog
                    frm.C1PrintDocument1.PrintDialog()
                Case pntAction.pNoDialog
                    frm.C1PrintDocument1.Print()
                Case pntAction.pExport
                    ExportDocument(frm)
                Case pntAction.pSaveTo
                    ' A path of only spaces counts as blank, so the user is asked for a file
                    ' instead.
                    If Trim(SaveFileTo) <> "" Then
                        frm.C1PrintDocument1.Export(SaveFileTo)
                    Else
                        ExportDocument(frm)
                    End If
                Case Else
                    frm.ShowDialog()
            End Select
            frm.Dispose()
            ShowDocument = True

        Catch ex As Exception
            myEx = ex
            Throw myEx
        End Try

    End Function

    Private Function ExportDocument(ByVal frm As frmPrintPreview) As Boolean
        ExportDocument = False

        '------------------------------
        ' dialog filter
        Dim Filter As String
        ' Descriptions and patterns alternate, separated by |, so every break between strings must
        ' keep the pairs in order, as with the rtf entry split across two lines.
        Filter = "Adobe PDF (*.pdf)|*.pdf|Open XML Excel (*.xlsx)|*.xlsx|Microsoft Excel (*.xls)|*.xls|Rich Text Format (*.rtf)|"
        Filter += "*.rtf|Open XML Word (*.docx)|*.docx|HTML (*.htm)|*.htm|Enchanced Metafile (*.emf)|*.emf|"
        Filter += "Tiff Image (*.tiff)|*.tiff|Png Image (*.png)|*.png|Jpeg (*.jpg)|*.jpg|Gif Image (*.gif)|*.gif|"
        Filter += "Bmp Images (*.bmp)|*.bmp|XML Page Specification (*.xps)|*.xps"

        Dim myEx As Exception
        With frm.SaveDialog
            .AddExtension = True ' add extensions automatically
            .Filter = Filter ' file types to export to
            ' FilterIndex counts from 1, so the PDF entry is preselected.
            .FilterIndex = 1 ' first filter selected

        End With
        ' show save dialog
        If frm.SaveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' If the dialog is cancelled, nothing is exported.
            Try
                ' export the document
                frm.C1PrintDocument1.Export(frm.SaveDialog.FileName)
            Catch ex As Exception
                myEx = ex
                Throw myEx
            End Try
        End If
    End Function
End Class
