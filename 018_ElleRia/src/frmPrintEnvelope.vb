Imports System.Drawing.Printing

''' <summary>
''' Prints a No. 10 envelope (9.5 x 4.125 in, landscape): the return address at the top left and
''' the address in the middle, from the two memo boxes.
''' </summary>
Public Class frmPrintEnvelope

    Public Function EnvelopeDocument() As PrintDocument
        Dim doc As New PrintDocument()
        doc.DocumentName = "Envelope"
        ' PaperSize takes hundredths of an inch, so 950 by 413 is 9.5 by about 4.13 inches.
        doc.DefaultPageSettings.PaperSize = New PaperSize("Envelope #10", 950, 413)
        doc.DefaultPageSettings.Landscape = False
        ' Each call builds a new document with the page handler attached once, so preview and
        ' print each get their own document.
        AddHandler doc.PrintPage, AddressOf PrintEnvelopePage
        Return doc
    End Function

    ''' <summary>
    ''' Positions are in hundredths of an inch. The return address starts 0.3 in from the top and
    ''' left edges. The address starts 4 in across and 1.8 in down, in the larger font.
    ''' </summary>
    Private Sub PrintEnvelopePage(sender As Object, e As PrintPageEventArgs)
        Using fReturn As New Font("Arial", 9), fAddress As New Font("Arial", 12)
            e.Graphics.DrawString(memoReturn.Text, fReturn, Brushes.Black, 30, 30)
            e.Graphics.DrawString(memoVendor.Text, fAddress, Brushes.Black, 400, 180)
        End Using
        ' The job is always one page. Text longer than the envelope is not carried onto another
        ' page.
        e.HasMorePages = False
    End Sub

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        Using dlg As New PrintPreviewDialog()
            dlg.Document = EnvelopeDocument()
            dlg.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Using dlg As New PrintDialog()
            dlg.Document = EnvelopeDocument()
            If dlg.ShowDialog(Me) = DialogResult.OK Then
                Try
                    ' An exception from Print is shown in a message box and does not leave the
                    ' click handler.
                    dlg.Document.Print()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Print Envelope", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End Using
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
