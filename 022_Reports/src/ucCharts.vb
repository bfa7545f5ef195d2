''' <summary>
''' Handles the ribbon commands for one chart, Chart1: the chart wizard, saving and reloading its
''' layout as .chd files, printing and print preview, and export to PDF, image or Excel. Two
''' dialogs, SaveDialog and OpenDialog, are shared by the handlers. Each handler sets some of their
''' properties before showing them, so any property it leaves alone keeps the value from the last
''' use. After an export, the written file is started as a process so it opens in its associated
''' program. Close switches the report form's navigation bar back to its first group, and the help
''' commands pass PDF paths to LaunchApp.
''' </summary>
Public Class ucCharts

    Private Sub rbChartWizard_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbChartWizard.ItemClick
        ' The wizard edits Chart1 in place. Hiding the legend/labels and series-titles tabs on its
        ' data page keeps those settings out of reach from here.
        Dim wiz As New DevExpress.XtraCharts.Wizard.ChartWizard(Chart1)
        With wiz.DataPage
            .HiddenPageTabs.Add(DevExpress.XtraCharts.Wizard.DataPageTab.LegendAndLabels)
            .HiddenPageTabs.Add(DevExpress.XtraCharts.Wizard.DataPageTab.SeriesTitles)
        End With
        wiz.ShowDialog()
    End Sub

    Private Sub rbSaveLayout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveLayout.ItemClick
        ' SaveDialog is shared with the export handlers, so Title from an earlier export carries
        ' over; only FileName, AddExtension, Filter and FilterIndex are reset.
        With SaveDialog
            .FileName = ""
            .AddExtension = True
            .Filter = "Chart Designer (chd)|*.chd"
            .FilterIndex = 1
        End With
        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' A name made only of blanks is skipped, so SaveToFile only gets a non-blank path.
            If Trim(SaveDialog.FileName) <> "" Then
                Chart1.SaveToFile(SaveDialog.FileName)
            End If
        End If
    End Sub

    Private Sub rbOpenLayout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOpenLayout.ItemClick
        Try
            With OpenDialog
                .Filter = "Chart Designer (chd)|*.chd"
                .FilterIndex = 1
            End With
            ' AndAlso means FileName is only checked after OK, so a cancelled dialog loads
            ' nothing.
            If OpenDialog.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso OpenDialog.FileName <> "" Then
                Chart1.LoadFromFile(OpenDialog.FileName)
            End If
        Catch ex As Exception
            ' Any failure while loading, such as a file that is not a chart layout, is shown in a
            ' message box and not raised out of the click handler.
            MessageBox.Show(Err.Description, "Error Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub rbPrintPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        PreviewChart()
    End Sub

    Sub PreviewChart()
        ' IsPrintingAvailable is false when the printing library cannot be loaded. In that case
        ' the user gets a message and no preview is attempted.
        If Chart1.IsPrintingAvailable = False Then
            MessageBox.Show("The 'DevExpress.XtraPrinting.v7.2.dll' is not found", "Error")
            Return
        End If
        Chart1.ShowPrintPreview()
    End Sub

    Private Sub rbPrintChart_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintChart.ItemClick
        ' This is the same availability check as PreviewChart, made again before sending the chart
        ' straight to the printer.
        If Chart1.IsPrintingAvailable = False Then
            MessageBox.Show("The 'DevExpress.XtraPrinting.v7.2.dll' is not found", "Error")
            Return
        End If
        Chart1.Print()

    End Sub

    Private Sub rbExportPDF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportPDF.ItemClick
        ' The dialog suggests "Chart", and AddExtension adds ".pdf" when the user types a name
        ' without an extension.
        Dim fileName As String = "Chart"
        With SaveDialog
            .AddExtension = True
            .FileName = fileName
            .Filter = "Adobe PDF|*.pdf"
            .Title = "Export to PDF"
        End With
        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Chart1.ExportToPdf(SaveDialog.FileName)
                ' This sits in the same Try as the export, so a failure to open the new file is
                ' reported in the same way as a failed export.
                Dim pro As New System.Diagnostics.Process
                pro.StartInfo.FileName = SaveDialog.FileName
                pro.Start()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Export File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Sub ExportImage()
        Dim filters As String = ""
        filters &= "Jpeg image|*.jpg|Png image|*.png|Windows Metafile|*.wmf|"
        filters &= "Gif image|*.gif|Bmp image|*.bmp|Enhanced Metafile|*.emf|Tiff image|*.tiff"
        Dim fileName As String = "Chart"
        With SaveDialog
            .AddExtension = True
            .FileName = fileName
            .Filter = filters
            .Title = "Export to Image"
        End With
        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The wait cursor covers the export and launch, and the Finally below puts it back
            ' even when the export throws.
            Me.Cursor = Cursors.WaitCursor
            Try
                Dim name As String = SaveDialog.FileName
                ' UCase makes the match case-insensitive, so "Chart.Png" gives ".PNG". An
                ' extension that is not listed, such as ".jpeg", matches no branch, so no image is
                ' written, but the launch below still runs.
                Dim ext As String = UCase(System.IO.Path.GetExtension(name))
                ' The format comes from the file's own extension, not from the filter the user
                ' picked; for example "x.png.jpg" exports as JPEG.
                If ext = ".BMP" Then
                    Chart1.ExportToImage(name, System.Drawing.Imaging.ImageFormat.Bmp)
                ElseIf ext = ".EMF" Then
                    Chart1.ExportToImage(name, System.Drawing.Imaging.ImageFormat.Emf)
                ElseIf ext = ".TIFF" Then
                    Chart1.ExportToImage(name, System.Drawing.Imaging.ImageFormat.Tiff)
                ElseIf ext = ".PNG" Then
                    Chart1.ExportToImage(name, System.Drawing.Imaging.ImageFormat.Png)
                ElseIf ext = ".JPG" Then
                    Chart1.ExportToImage(name, System.Drawing.Imaging.ImageFormat.Jpeg)
                ElseIf ext = ".GIF" Then
                    Chart1.ExportToImage(name, System.Drawing.Imaging.ImageFormat.Gif)
                ElseIf ext = ".BMP" Then
                    Chart1.ExportToImage(name, System.Drawing.Imaging.ImageFormat.Bmp)
                ElseIf ext = ".WMF" Then
                    Chart1.ExportToImage(name, System.Drawing.Imaging.ImageFormat.Wmf)
                End If
                ' Only the launch has its own Catch. An exception from ExportToImage passes
                ' through the Finally and out of ExportImage to its caller.
                Try
                    Dim pro As New System.Diagnostics.Process
                    pro.StartInfo.FileName = SaveDialog.FileName
                    pro.Start()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Export File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub rbExportImage_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportImage.ItemClick
        ExportImage()
    End Sub

    Private Sub rbExportXLS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportXLS.ItemClick
        Dim fileName As String = "Chart"
        With SaveDialog
            .AddExtension = True
            .FileName = fileName
            .Filter = "Excel xls|*.xls"
            .Title = "Export to Excel"
        End With
        If SaveDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                ' This follows the PDF pattern: export, then open the .xls in its associated
                ' program, with one message box for either failure.
                Chart1.ExportToXls(SaveDialog.FileName)
                Dim pro As New System.Diagnostics.Process
                pro.StartInfo.FileName = SaveDialog.FileName
                pro.Start()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Export File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub rbClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        ' Item(0) is the first group of the navigation bar on frmMCReports, so "close" here means
        ' moving the report form back to that group.
        frmMCReports.NavBarControl1.ActiveGroup = frmMCReports.NavBarControl1.Groups.Item(0)
    End Sub

    Private Sub rbHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        ' The help file is looked for in HelpFiles beside the program; a missing file is left to LaunchApp.
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Reports and Graphics.pdf"))
    End Sub

    Private Sub rbBrowseHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            ' FileName "*.pdf" acts as a starting pattern in the dialog. FilterIndex 2 selects the
            ' PDF entry, because filter indexes start at 1.
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            .FilterIndex = 2
        End With
        Dim DialogResult As DialogResult = OpenDialog.ShowDialog()
        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' Any file the user picks is handed to LaunchApp, and with the All Files filter it
            ' need not be a PDF.
            LaunchApp(OpenDialog.FileName)
        End If

    End Sub
End Class
