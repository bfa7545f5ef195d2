' Loads picture files named by query rows into DevExpress PictureEdit controls on a group box or
' panel, stores and deletes pictures in tblImages, and saves editor text back to a documents table
' as a small XML string. The image loaders read rows through TreeReader and create one control per
' row. Each control is sized from PictureWidth and filled through funImagesGet from the folder
' path held in the container's Tag. The save routines ask for confirmation and take a document id
' from the caller or from objRmpReader's dialog. They then write the XML built by the matching
' CreateText1 function with a parameterized UPDATE, and each save opens and closes its own
' connection.
Imports System.Data.OleDb
Imports System.IO
Module modDocImages
#Region " Constants "
    ''' <summary>
    ''' File dialog filter string: the text before the bar is the label shown, and the part after it
    ''' lists the accepted extensions separated by semicolons.
    ''' </summary>
    Const cGifFilter = "Picture Files (PNG, JPG, GIF)|*.PNG;*.JPG;*.GIF;*.BMP"
    ''' <summary>
    ''' objRmpReader is used by both CreateText save routines to choose a document when the caller
    ''' passes no id, and its DocID then becomes the target row.
    ''' </summary>
    Dim objRmpReader As ReportServices.sellezoSSReportPreview
    Dim objDocSpellChk As ReportServices.sellezoDALTATO2
    Dim objCarSpellChk As ReportServices.sellezoDALTATO2
    ''' <summary>
    ''' objkspell supplies the text saved by cboCarCreateKwText, and objRmpWord supplies that
    ''' routine's module check and default document id.
    ''' </summary>
    Dim objkspell As clsKWSpell.KWSpell
    Dim objRmpWord As ReportServices.sellezoDALTATOWord
    Dim objRmpNotes As ReportServices.sellezoDALTATOWord
#End Region

#Region " Images "
    ''' <summary>
    ''' Reads one row per picture from strSql, expecting PictureWidth, ImgName and ParentID columns,
    ''' and lays the resulting controls out left to right inside the group box; the group box's Tag
    ''' must hold the path of the folder the image files live in.
    ''' </summary>
    Public Sub getImagesInGroupBox(ByVal strSql As String, ByVal gbx As DevExpress.XtraEditors.GroupControl, ByVal aryImg() As DevExpress.XtraEditors.PictureEdit, ByVal strConn As String)
        Dim folderInfo As New DirectoryInfo(gbx.Tag)
        Dim dr As OleDbDataReader

        dr = TreeReader(strSql, strConn)
        ' The reader is closed in Finally even when loading a picture throws, which releases it
        ' for later queries.
        Try
        Dim images As Integer = 0
        Dim curWdth As Integer = 0
        If dr.HasRows Then
            While dr.Read
                ' Slots beyond the array passed in are added one at a time by growing the array by
                ' a single element.
                If images > aryImg.Length - 1 Then
                    ReDim Preserve aryImg(aryImg.Length)
                End If
                aryImg(images) = New DevExpress.XtraEditors.PictureEdit
                aryImg(images).Parent = gbx
                ' Width rule: a null PictureWidth gives 250, a stored width under 50 gives 155,
                ' and otherwise the stored width is used; for example 40 becomes 155 and 300 stays
                ' 300.
                If IsDBNull(dr("PictureWidth")) Then
                    aryImg(images).Width = 250
                Else
                    Dim w As Integer = dr("PictureWidth")
                    If w < 50 Then w = 155
                    aryImg(images).Width = w
                End If
                aryImg(images).Tag = dr("ImgName")
                ' A new control starts at Left 0, so the else branch places each picture 5 pixels
                ' past the running width: a first picture 250 wide gets Left 5 and curWdth becomes
                ' 255, so the second gets Left 260.
                If aryImg(images).Left < 0 Then
                    aryImg(images).Left = 10
                Else
                    aryImg(images).Left = aryImg(images).Left + 5 + curWdth
                    curWdth = curWdth + 5 + aryImg(images).Width
                End If
                ' When ParentID is present the Tag holds it instead of the image name, so anything
                ' reading Tag gets the parent id for those rows.
                If Not IsDBNull(dr("ParentID")) Then aryImg(images).Tag = dr("ParentID")
                ' A missing file leaves the control empty and hides its context menu; a found file
                ' is shown with the menu left as it was.
                If funImagesGet(aryImg(images), folderInfo, dr("ImgName")) Then
                Else
                    aryImg(images).Properties.ShowMenu = False
                End If

                images = images + 1
            End While
        End If
        Finally
        dr.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same row handling and width rule as getImagesInGroupBox, but the controls are parented to
    ''' the panel and their Left is not adjusted here.
    ''' </summary>
    Public Sub getImagesInPanel(ByVal strSql As String, ByVal pnl As DevExpress.XtraEditors.PanelControl, ByVal aryImg() As DevExpress.XtraEditors.PictureEdit, ByVal strConn As String)
        Dim folderInfo As New DirectoryInfo(pnl.Tag)
        Dim dr As OleDbDataReader

        dr = TreeReader(strSql, strConn)
        Try
        Dim images As Integer = 0
        If dr.HasRows Then
            While dr.Read
                If images > aryImg.Length - 1 Then ReDim Preserve aryImg(aryImg.Length)
                aryImg(images) = New DevExpress.XtraEditors.PictureEdit
                aryImg(images).Parent = pnl
                If IsDBNull(dr("PictureWidth")) Then
                    aryImg(images).Width = 250
                Else
                    Dim w As Integer = dr("PictureWidth")
                    If w < 50 Then w = 155
                    aryImg(images).Width = w
                End If
                aryImg(images).Tag = dr("ImgName")
                If Not IsDBNull(dr("ParentID")) Then aryImg(images).Tag = dr("ParentID")
                If funImagesGet(aryImg(images), folderInfo, dr("ImgName")) Then
                Else
                    aryImg(images).Properties.ShowMenu = False
                End If

                images = images + 1
            End While
        End If
        Finally
        dr.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when folderInfo holds a file matching imageFileName and it loads as a Bitmap
    ''' into the given PictureEdit. An empty match list or a FileNotFoundException yields False, and
    ''' any other exception, such as an unreadable image format, reaches the caller.
    ''' </summary>
    Public Function funImagesGet(ByVal pc As DevExpress.XtraEditors.PictureEdit, ByVal folderInfo As DirectoryInfo, ByVal imageFileName As String) As Boolean

        Dim bRet As Boolean



        Try
            ' Load an image from a file.
            Dim fileInfo() As FileInfo = folderInfo.GetFiles(imageFileName)
            If fileInfo.Length = 0 Then
                bRet = False
            Else
                pc.Image = New Bitmap(folderInfo.FullName & "\" & imageFileName)
                bRet = True
            End If

        Catch noImage As System.IO.FileNotFoundException
            bRet = False
        End Try
        funImagesGet = bRet
    End Function

    ''' <summary>
    ''' Inserts the control's current image into tblImages as JPEG bytes together with its name and
    ''' width; OLE DB parameters are matched by position, so the three Add calls must stay in the
    ''' same order as the question marks.
    ''' </summary>
    Private Sub folImagesAdd(ByVal strConn As String, ByVal img As DevExpress.XtraEditors.PictureEdit, ByVal imgMap As String, ByVal intWidth As Integer)

        ' Open the data connection.
        Dim connection As New OleDbConnection(strConn)
        Dim command As OleDbCommand = connection.CreateCommand()
        connection.Open()
        'open stream to write
        Dim img_byte() As Byte
        Dim stream As MemoryStream = New MemoryStream()


        'Save the Bitmap to the stream
        img.Image.Save(stream, Imaging.ImageFormat.Jpeg)

        ' The stream length sizes the byte array exactly, and Position is reset to 0 because Save
        ' leaves it at the end, where Read would copy nothing.
        Dim safeImageSize As Integer = CInt(stream.Length)
        ReDim img_byte(safeImageSize - 1)
        stream.Position = 0
        stream.Read(img_byte, 0, safeImageSize)

        'Insert the picture in the database
        command.CommandText = "INSERT INTO tblImages (ImgName, PictureWidth, Picture) VALUES (?, ?,?)"
        With command
            .Parameters.Add("@ImgName", OleDbType.VarChar, 50).Value = imgMap
            .Parameters.Add("@PictureWidth", OleDbType.Integer).Value = intWidth
            .Parameters.Add("@Picture", OleDbType.Binary, safeImageSize).Value = img_byte
            .ExecuteNonQuery()
        End With
        connection.Close()

    End Sub
    ''' <summary>
    ''' Deletes every tblImages row whose ImgName equals imgName: duplicates are all removed, and no
    ''' match is not an error.
    ''' </summary>
    Private Sub folImageDel(ByVal strConn As String, ByVal imgName As String)

        ' Open the data connection.
        Dim connection As New OleDbConnection(strConn)
        Dim command As OleDbCommand = connection.CreateCommand()
        connection.Open()

        'Delete the picture from the database
        command.CommandText = "DELETE FROM tblImages WHERE ImgName = ?"
        With command
            .Parameters.Add("@imgName", OleDbType.VarChar).Value = imgName
            .ExecuteNonQuery()
        End With
        connection.Close()

    End Sub
#End Region

#Region " Create Text "
    ''' <summary>
    ''' Saves the cboDocCreateText1 XML into the strStyleText column of the strQRepDocs table, in
    ''' the row whose DocCnt equals the id. Any id below 1, including the default -1, makes the
    ''' objRmpReader dialog choose the document, and cancelling that dialog ends without saving.
    ''' </summary>
    Public Sub cboDocCreateText(ByVal strConn As String, Optional ByVal intQRepDocs As Integer = -1)
        Dim strMsg As String

        ' Only a Yes answer continues; No skips everything, including the document dialog.
        strMsg = MsgBox("Proceed with Save?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If strMsg = vbYes Then
            If intQRepDocs < 1 Then
                If objRmpReader.objOpenDocDialog(strConn) Then
                    intQRepDocs = objRmpReader.DocID
                Else
                    Exit Sub
                End If
            End If
            Dim command As OleDbCommand
            Dim cnnGripeForm As OleDbConnection
            cnnGripeForm = New OleDbConnection(strConn)
            cnnGripeForm.Open()
            Try
            ' Table and column names are joined into the SQL text, while the text and id go in as
            ' positional parameters in question-mark order.
            command = New OleDbCommand("UPDATE " & strQRepDocs & " SET " & strStyleText & " = ? WHERE DocCnt = ?", cnnGripeForm)
            command.Parameters.Add("@Text", OleDbType.LongVarWChar).Value = modDocImages.cboDocCreateText1
            command.Parameters.AddWithValue("@DocCnt", intQRepDocs)
            command.ExecuteNonQuery()
            Finally
            If command IsNot Nothing Then command.Dispose()
            cnnGripeForm.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Builds an XML document with Header, Footer and Body elements holding the text of
    ''' frmQRepDoc's crHeader, crFooter and crMain, and returns it as a trimmed string. WriteString
    ''' escapes characters such as &lt; and &amp;, so editor text cannot break the markup.
    ''' </summary>
    Public Function cboDocCreateText1() As String
        ' A StringWriter reports UTF-16, so the XML declaration written by WriteStartDocument
        ' names that encoding.
        Dim tw As System.IO.TextWriter = New System.IO.StringWriter
        Dim xw As System.Xml.XmlWriter = New System.Xml.XmlTextWriter(tw)
        Dim bolSave As Boolean = False

        ' Add the Xml header information to the document
        xw.WriteStartDocument()

        ' We want to write out the root node of that document
        xw.WriteStartElement("Doc")
        xw.WriteStartElement("Header")

        xw.WriteString(frmQRepDoc.crHeader.Text)
        xw.WriteEndElement()
        xw.WriteStartElement("Footer")

        xw.WriteString(frmQRepDoc.crFooter.Text)
        xw.WriteEndElement()
        xw.WriteStartElement("Body")

        xw.WriteString(frmQRepDoc.crMain.Text)
        xw.WriteEndElement()


        ' close the root node
        xw.Flush()
        ' Closing the writer also ends the still-open Doc element, which is why no WriteEndElement
        ' is written for it.
        xw.Close()


        ' get the Xml back as a string
        cboDocCreateText1 = Trim$(tw.ToString)
        tw.Close()
    End Function
    ''' <summary>
    ''' Same flow as cboDocCreateText, saving the XML from cboCarLFGCreateText1 into the same table
    ''' and column.
    ''' </summary>
    Public Sub cboCarLFGCreateText(ByVal strConn As String, Optional ByVal intQRepDocs As Integer = -1)
        Dim strMsg As String
        strMsg = MsgBox("Proceed with Save?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If strMsg = vbYes Then
            If intQRepDocs < 1 Then
                If objRmpReader.objOpenDocDialog(strConn) Then
                    intQRepDocs = objRmpReader.DocID
                Else
                    Exit Sub
                End If
            End If

            Dim command As OleDbCommand

            Dim cnnGripeForm As OleDbConnection
            cnnGripeForm = New OleDbConnection(strConn)
            cnnGripeForm.Open()
            Try
            command = New OleDbCommand("UPDATE " & strQRepDocs & " SET " & strStyleText & " = ? WHERE DocCnt = ?", cnnGripeForm)
            command.Parameters.Add("@Text", OleDbType.LongVarWChar).Value = modDocImages.cboCarLFGCreateText1
            command.Parameters.AddWithValue("@DocCnt", intQRepDocs)
            command.ExecuteNonQuery()
            Finally
            If command IsNot Nothing Then command.Dispose()
            cnnGripeForm.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same element layout as cboDocCreateText1, but the three texts come from objCarSpellChk's
    ''' crHeader, crFooter and crMain.
    ''' </summary>
    Public Function cboCarLFGCreateText1() As String
        Dim tw As System.IO.TextWriter = New System.IO.StringWriter
        Dim xw As System.Xml.XmlWriter = New System.Xml.XmlTextWriter(tw)
        Dim bolSave As Boolean = False

        ' Add the Xml header information to the document
        xw.WriteStartDocument()

        ' We want to write out the root node of that document
        xw.WriteStartElement("Doc")

        xw.WriteStartElement("Header")

        xw.WriteString(objCarSpellChk.crHeader.Text)
        xw.WriteEndElement()

        xw.WriteStartElement("Footer")

        xw.WriteString(objCarSpellChk.crFooter.Text)
        xw.WriteEndElement()
        xw.WriteStartElement("Body")

        xw.WriteString(objCarSpellChk.crMain.Text)
        xw.WriteEndElement()

        ' close the root node
        xw.Flush()
        xw.Close()


        ' get the Xml back as a string
        cboCarLFGCreateText1 = Trim$(tw.ToString)
        tw.Close()
    End Function


#End Region
    ''' <summary>
    ''' Saves objkspell's text into the strCrTxt column of the strQRepDocs row for the document.
    ''' With the default id of -1 the target comes from objRmpWord, which must report ModuleID 4;
    ''' any other module shows a message and saves nothing.
    ''' </summary>
    Public Sub cboCarCreateKwText(ByVal strConn As String, Optional ByVal intDocID As Integer = -1)
        If intDocID = -1 Then
            If objRmpWord.ModuleID <> 4 Then
                MsgBox("Wrong Module", MsgBoxStyle.Information)
                Exit Sub
            End If
            intDocID = objRmpWord.DocID
        End If
        Dim command As OleDbCommand

        Dim cnnGripeForm As OleDbConnection
        Dim strMsg As String
        ' Empty text changes only the wording of the prompt; answering Yes still writes the empty
        ' value.
        If Len(objkspell.ToString(False, True)) <= 0 Then
            strMsg = MsgBox("No text to save?", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
        Else
            strMsg = MsgBox("Proceed with Save?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        End If
        If strMsg = vbYes Then

            cnnGripeForm = New OleDbConnection(strConn)
            cnnGripeForm.Open()
            command = New OleDbCommand("UPDATE " & strQRepDocs & " SET " & strCrTxt & " = ? WHERE DocCnt = ?", cnnGripeForm)
            command.Parameters.Add("@Text", OleDbType.LongVarWChar).Value = objkspell.ToString(False, True)
            command.Parameters.AddWithValue("@DocCnt", intDocID)
            command.ExecuteNonQuery()
            command.Dispose()
            cnnGripeForm.Close()
        End If

    End Sub
End Module
