' Part of the FarPoint Spread stand-in (stands in for the print preview FpSpread.PrintSheet shows): the pages as images.
Namespace FarPoint.Win.Spread
    Friend Class PrintPreviewWindow
        Inherits Form

        Private ReadOnly mPages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}

        Public Sub New()
            Size = New Size(900, 700)
            StartPosition = FormStartPosition.CenterParent
            Controls.Add(mPages)
        End Sub

        Public ReadOnly Property PageCount As Integer
            Get
                Return mPages.Controls.Count
            End Get
        End Property

        Public Sub AddPage(page As Image)
            mPages.Controls.Add(New PictureBox With {.Image = page, .Size = page.Size})
        End Sub
    End Class
End Namespace
