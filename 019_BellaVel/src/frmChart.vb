' Handles bar item clicks on a form built around the single Chart1 control: a chart wizard, saving
' and loading chart layouts as .chd files, print preview and printing, and export to PDF, images
' and Excel. SaveDialog is shared by the layout save and the three exports, so each handler sets
' its own filter, title and file name before showing it. Each export writes the file, then starts
' it as a process, and reports any failure in a message box instead of letting it propagate.
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Wizard
Imports System.IO

Public Class frmChart
    ''' <summary>
    ''' The wizard is built over Chart1 and shown modally; hiding the Arguments and Values tabs of
    ''' its data page keeps those two tabs out of reach while the other pages stay available.
    ''' </summary>
    Private Sub rbChartWizard_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbChartWizard.ItemClick
        Dim cw As ChartWizard = New ChartWizard(Chart1)

        Dim dataPage As WizardDataPage = cw.DataPage

        dataPage.HiddenPageTabs.Add(DataPageTab.Arguments)
        dataPage.HiddenPageTabs.Add(DataPageTab.Values)

        cw.ShowDialog()

    End Sub

    ''' <summary>
    ''' Writes the current chart layout to a .chd file, the format rbOpenLayout_ItemClick reads
    ''' back; AddExtension appends .chd when a bare name is typed.
    ''' </summary>
    Private Sub rbSaveLayout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveLayout.ItemClick
        With SaveDialog
            .AddExtension = True
            .Filter = "Chart Designer (chd)|*.chd"
            .FilterIndex = 1
            .FileName = ""
            .Title = "Save Layout"
        End With

        ' SaveDialog is shared with the exports, so Filter, FileName and Title are reset here.
        If SaveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Chart1.SaveToFile(SaveDialog.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Replaces Chart1's layout with one read from a .chd file. Any failure inside the Try, such as
    ''' a file that cannot be loaded, ends in an error box whose text comes from Err.Description,
    ''' which VB fills from the caught exception.
    ''' </summary>
    Private Sub rbOpenLayout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOpenLayout.ItemClick

        Try
            With OpenDialog
                .Filter = "Chart Designer (chd)|*.chd"
                .FilterIndex = 1
            End With
            ' The load is gated on the dialog result and on FileName.
            If OpenDialog.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso OpenDialog.FileName <> "" Then
                Chart1.LoadFromFile(OpenDialog.FileName)
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description, "Error Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub rbPrintPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        PreviewChart()
    End Sub
    ''' <summary>
    ''' Public so other code can open the preview; when printing is unavailable it shows the message
    ''' and returns before ShowPrintPreview is reached.
    ''' </summary>
    Public Sub PreviewChart()
        If (Not Chart1.IsPrintingAvailable) Then
            MessageBox.Show("The 'DevExpress.XtraPrinting.v7.2.dll' " _
                & "is not found", "Error")
            Return
        End If

        Chart1.ShowPrintPreview()
    End Sub
    ''' <summary>
    ''' Same availability check as PreviewChart, then prints directly without a preview.
    ''' </summary>
    Private Sub rbPrintChart_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintChart.ItemClick
        If (Not Chart1.IsPrintingAvailable) Then
            MessageBox.Show("The 'DevExpress.XtraPrinting.v7.2.dll' " _
                & "is not found", "Error")
            Return
        End If

        Chart1.Print()

    End Sub
    ''' <summary>
    ''' Default name is Chart; with AddExtension set, typing Report saves Report.pdf. After
    ''' ExportToPdf the file is started as a process so the associated program opens it; an
    ''' exception from either step shows the same message box, and a failed export skips the open.
    ''' </summary>
    Private Sub rbExportPDF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportPDF.ItemClick
        Dim strFN As String

        'Get user input path/filename
        '-------------------------------------------------
        strFN = "Chart"
        With SaveDialog
            .AddExtension = True
            .FileName = strFN
            .Filter = "Adobe PDF|*.pdf"
            .Title = "Export to PDF"
        End With
        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Chart1.ExportToPdf(SaveDialog.FileName)

                'Open File
                '---------------------------------------------------
                Dim myProcess As New Process
                myProcess.StartInfo.FileName = SaveDialog.FileName
                myProcess.Start()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Export File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' The wait cursor is set only after the dialog closes with OK, and the final line restores it
    ''' on success, caught exception or cancel.
    ''' </summary>
    Sub ExportImage()

        Dim strFN As String
        Dim strFilter As String
        strFilter = ""
        strFilter = strFilter & "Jpeg image|*.jpg|Png image|*.png|Windows Metafile|*.wmf|"
        strFilter = strFilter & "Gif image|*.gif|Bmp image|*.bmp|Enhanced Metafile|*.emf|Tiff image|*.tiff"

        'Get user input path/filename
        '-------------------------------------------------
        strFN = "Chart"
        With SaveDialog
            .AddExtension = True
            .FileName = strFN
            .Filter = strFilter
            .Title = "Export to Image"
        End With

        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor

            'Use file extension to determine image type
            Dim strType As String = SaveDialog.FileName
            ' UCase makes the match case-insensitive: Chart.Png gives .PNG and exports as Png.
            ' Only the exact listed extensions match, so Chart.jpeg or Chart.tif fall through to
            ' the unsupported branch.
            Dim strExt As String = UCase(Path.GetExtension(strType))

            ' The format comes from the extension at the end of the file name; a name whose
            ' extension is not listed is not exported.
            Try
                If strExt = ".BMP" Then
                    Chart1.ExportToImage(strType, Imaging.ImageFormat.Bmp)
                ElseIf strExt = ".EMF" Then
                    Chart1.ExportToImage(strType, Imaging.ImageFormat.Emf)
                ElseIf strExt = ".TIFF" Then
                    Chart1.ExportToImage(strType, Imaging.ImageFormat.Tiff)
                ElseIf strExt = ".PNG" Then
                    Chart1.ExportToImage(strType, Imaging.ImageFormat.Png)
                ElseIf strExt = ".JPG" Then
                    Chart1.ExportToImage(strType, Imaging.ImageFormat.Jpeg)
                ElseIf strExt = ".GIF" Then
                    Chart1.ExportToImage(strType, Imaging.ImageFormat.Gif)
                ElseIf strExt = ".BMP" Then
                    Chart1.ExportToImage(strType, Imaging.ImageFormat.Bmp)
                ElseIf strExt = ".WMF" Then
                    Chart1.ExportToImage(strType, Imaging.ImageFormat.Wmf)
                Else
                    ' Exit Sub skips the reset at the end of the method, so the cursor is restored
                    ' here before the message.
                    Cursor = Cursors.Default
                    MessageBox.Show("Unsupported image file type: " & Path.GetExtension(strType), "Export File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                'Open File
                '---------------------------------------------------
                Dim myProcess As New Process
                myProcess.StartInfo.FileName = SaveDialog.FileName
                myProcess.Start()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Export File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        Cursor = Cursors.Default

    End Sub

    Private Sub rbExportImage_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportImage.ItemClick
        ExportImage()
    End Sub
    ''' <summary>
    ''' Same flow as the PDF export, writing an .xls file through ExportToXls and then opening it.
    ''' </summary>
    Private Sub rbExportXLS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportXLS.ItemClick

        Dim strFN As String

        'Get user input path/filename
        '-------------------------------------------------
        strFN = "Chart"
        With SaveDialog
            .AddExtension = True
            .FileName = strFN
            .Filter = "Excel xls|*.xls"
            .Title = "Export to Excel"
        End With
        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Chart1.ExportToXls(SaveDialog.FileName)

                'Open File
                '---------------------------------------------------
                Dim myProcess As New Process
                myProcess.StartInfo.FileName = SaveDialog.FileName
                myProcess.Start()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Export File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Hides rather than closes, so the form instance and Chart1's current state survive and the
    ''' form can be shown again.
    ''' </summary>
    Private Sub rbClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        Me.Hide()
    End Sub
End Class
