''' <summary>
''' The suite's barcode library: a designer dialog that draws a text as a Code 39 barcode and
''' hands the image back to the module that asked for it.
''' </summary>
Public Class clsBarcodes

    ''' <summary>The image the designer accepted last.</summary>
    Public BarImage As Image = Nothing
    ''' <summary>The barcode text the designer accepted last.</summary>
    Public BarText As String = ""

    ''' <summary>
    ''' Shows the designer for BarcodeText under the item's Description. Returns 1 when the user
    ''' accepts the barcode (BarImage and BarText then hold it), 2 when cancelled.
    ''' </summary>
    Public Function ShowDesigner(ByVal BarcodeText As String, Optional ByVal Description As String = "") As Integer
        Using frm As New frmBarcodeDesigner
            frm.LoadBarcode(BarcodeText, Description)
            If frm.ShowDialog() = DialogResult.OK AndAlso frm.picBarcode.Image IsNot Nothing Then
                BarImage = frm.picBarcode.Image
                BarText = frm.txtBarText.Text
                Return 1
            End If
        End Using
        Return 2
    End Function

    ''' <summary>Label options the label window accepted last.</summary>
    Public LabelType As String = "10per"
    Public labelFirst As Short = 1
    Public labelAllSame As Boolean = False
    Public labelAll As Boolean = False
    Public labelClearSelected As Boolean = False

    ''' <summary>
    ''' Shows the label printing options with the current barcode image. Returns 1 when the user
    ''' accepts (LabelType "10per"/"30per", labelFirst, labelAllSame, labelAll, labelClearSelected
    ''' then hold the choice), 2 when cancelled.
    ''' </summary>
    Public Function ShowLabels(Optional ByVal LabelImage As Image = Nothing) As Integer
        Using frm As New frmLabelOptions
            frm.picLabel.Image = LabelImage
            If frm.ShowDialog() = DialogResult.OK Then
                LabelType = If(frm.rb30per.Checked, "30per", "10per")
                labelFirst = CShort(frm.numFirst.Value)
                labelAllSame = frm.ckAllSame.Checked
                labelAll = frm.ckAll.Checked
                labelClearSelected = frm.ckClearSelected.Checked
                Return 1
            End If
        End Using
        Return 2
    End Function

    ''' <summary>Draws BarcodeText as a Code 39 image; Nothing when a character cannot be coded.</summary>
    Public Shared Function DrawCode39(ByVal BarcodeText As String) As Image
        Try
            Using bc As New DevExpress.BarCodes.BarCode
                bc.Symbology = DevExpress.BarCodes.Symbology.Code39
                bc.CodeText = BarcodeText
                Return bc.BarCodeImage
            End Using
        Catch ex As ArgumentException
            Return Nothing
        End Try
    End Function
End Class
