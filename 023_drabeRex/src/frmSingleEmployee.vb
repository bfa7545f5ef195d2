' Shows and edits the documents kept for one employee, filtering the shared Documents table down
' to rows with GrpCnt 850 and a FolderID equal to the employee key. LoadandConnect must be called
' first: it stores the key, sets the caption, fills the table and applies the filter. The
' navigator's buttons route to delete, add, save and cancel. Adding runs a chain of dialogs chosen
' by document type, then writes the new row and saves it at once. Select opens the current
' document according to its type, and Cancel hides the form instead of closing it.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Public Class frmSingleEmployee
    ''' <summary>
    ''' Used in the binding source filter and as the FolderID of new rows, so rows added here stay
    ''' visible under the filter.
    ''' </summary>
    Dim EmployUID As Integer
    ''' <summary>
    ''' Set after a successful append and cleared by the navigator's cancel button.
    ''' </summary>
    Dim HasChanges As Boolean = False
    ''' <summary>
    ''' These values match the RadioGroup1 index in frmNewDoc and are stored in DocType;
    ''' ViewDocument branches on the same values, so the third option (index 2) means a stored link
    ''' path.
    ''' </summary>
    Private Const DocRTF As Short = 0
    Private Const DocPic As Short = 1
    Private Const DocLink As Short = 2
    Private Sub frmSingleEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Public Sub LoadandConnect(EmployID As Integer, EmployName As String)
        Me.EmployUID = EmployID
        Me.Text = EmployName
        RefreshData()
    End Sub

    Private Sub RefreshData()
        Try
            ' Fill loads the whole Documents table and the filter only narrows the view: EmployID
            ' 12 gives "GrpCnt = 850 AND FolderID = 12".
            Me.taDocuments.Fill(Me.MCMainDataSet.Documents)
            bsDocuments.Filter = "GrpCnt = 850 AND FolderID = " & EmployUID.ToString()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RefreshData", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub dataDocs_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataDocs.ButtonClick

        ' Remove and Append are marked Handled so the navigator's default action is replaced by
        ' the custom routines; EndEdit and CancelEdit are left unhandled, so the navigator's own
        ' action still runs.
        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            e.Handled = True
            DeleteRecord()
        ElseIf e.Button.ButtonType = NavigatorButtonType.Append Then
            e.Handled = True
            If AddDocument() Then HasChanges = True
        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            SaveChanges()
        ElseIf e.Button.ButtonType = NavigatorButtonType.CancelEdit Then
            HasChanges = False
        Else
            Return
        End If

    End Sub

    Private Sub DeleteRecord()
        ' Requires a current row; a null Description is shown as "Unknown" in the prompt.
        Dim dr As DataRowView = CType(bsDocuments.Current, DataRowView)
        Dim DescriptionToDelete As String = "Unknown"
        If Not IsDBNull(dr("Description")) Then DescriptionToDelete = dr("Description")
        Dim msg As String = "Do you really want to delete the selected document?" & vbCrLf & vbCrLf & DescriptionToDelete

        Try
            If MessageBox.Show(msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' This only marks the row deleted in the dataset; the database changes when
                ' SaveChanges next runs Update.
                bsDocuments.RemoveCurrent()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    Private Sub SaveChanges()
        Try

            ' With this set, failed rows get a row error and the rest still update, so the catch
            ' below does not see per-row failures; they are shown after the update.
            Me.taDocuments.Adapter.ContinueUpdateOnError = True
            bsDocuments.EndEdit()
            Me.taDocuments.Update(Me.MCMainDataSet.Documents)
            ' Only the first failing row's error is shown, even if several rows failed.
            If Me.MCMainDataSet.Documents.HasErrors Then MessageBox.Show(Me.MCMainDataSet.Documents.GetErrors()(0).RowError, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Function AddDocument() As Boolean
        AddDocument = False
        Using fNewDoc As New frmNewDoc
        If fNewDoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The name is cut to 30 characters; a blank name returns False before any row is
            ' added.
            Dim DescString As String = Mid(fNewDoc.txtDocName.Text, 1, 30)

            If Trim(DescString) = "" Then Exit Function
            ' AddNew creates a pending row, and moving Position to it makes it Current, so dr
            ' below refers to the new row.
            Me.bsDocuments.Position = Me.bsDocuments.IndexOf(Me.bsDocuments.AddNew())
            Dim dr As DataRowView = CType(bsDocuments.Current, DataRowView)
            Dim DocType As Short = fNewDoc.RadioGroup1.SelectedIndex
            If DocType = DocRTF Then
                Dim frmEditor As New frmRichEditor
                If frmEditor.ShowDialog = Windows.Forms.DialogResult.OK Then
                    dr("DocLink") = frmEditor.RichEdit.RtfText
                End If
                frmEditor.Dispose()

            ElseIf DocType = DocPic Then

                PictureEdit1.LoadImage()
            ElseIf DocType = DocLink Then
                Using fAttachment As New frmAttachments
                fAttachment.txtAttachDescription.Text = DescString

                If fAttachment.ShowDialog = Windows.Forms.DialogResult.OK Then

                    ' The attachment dialog may replace the description; a blank path or a
                    ' cancelled dialog discards the pending row with CancelEdit and returns False.
                    If Trim(fAttachment.txtAttachDescription.Text) <> "" Then DescString = fAttachment.txtAttachDescription.Text

                    Dim pathString As String = fAttachment.txtAttachPath.Text
                    If Trim(pathString) <> "" Then
                        dr("DocLink") = pathString
                    Else
                        bsDocuments.CancelEdit()
                        Exit Function
                    End If

                Else
                    bsDocuments.CancelEdit()
                    Exit Function
                End If
                End Using
            End If

            ' Names from frmNewDoc are already at most 30 characters, so the 50 limit matters only
            ' for a description taken from the attachment dialog.
            dr("Description") = Mid(Trim(DescString), 1, 50)
            dr("GrpCnt") = 850
            dr("FolderID") = EmployUID
            dr("DocType") = DocType
            ' Saved immediately, so a new document reaches the database without pressing the
            ' navigator's EndEdit.
            SaveChanges()
            AddDocument = True
        End If
        End Using

    End Function

    Private Sub bsDocuments_PositionChanged(sender As Object, e As System.EventArgs) Handles bsDocuments.PositionChanged
        ' Position, not Count: Mono raises PositionChanged at position -1 while the fill adds rows.
        If bsDocuments.Position >= 0 Then
            Dim dr As DataRowView = CType(bsDocuments.Current, DataRowView)
            ' Keeps the label in step with the selected document, blank when its Description is
            ' null.
            If Not IsDBNull(dr("Description")) Then lblEmployee.Text = dr("Description") Else lblEmployee.Text = ""

        Else
            lblEmployee.Text = ""
        End If
    End Sub


    Private Sub ViewDocument()
        Try
            If bsDocuments.Count > 0 Then
                Me.Cursor = Cursors.WaitCursor
                Dim dr As DataRowView = CType(bsDocuments.Current, DataRowView)
                ' A null or non-numeric DocCnt throws here and is reported by the catch below.
                Dim DocCount As Integer = CInt(dr("DocCnt"))
                If dr("DocCnt").ToString = DocCount Then

                    If dr("DocType") = DocRTF Then

                        Dim frmEditor As New frmRichEditor
                        frmEditor.RichEdit.RtfText = CType(dr("DocLink"), String)
                        If frmEditor.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' Edited RTF goes back into the row but is only written to the
                            ' database by a later SaveChanges.
                            dr("DocLink") = frmEditor.RichEdit.RtfText
                        End If
                        frmEditor.Dispose()

                    ElseIf dr("DocType") = DocPic Then
                        If Not IsDBNull(dr("Picture")) Then

                            ' The same Default.jpg file in the temp path is overwritten on each
                            ' view before being passed to LaunchApp.
                            Dim PathString As String = TempPath() & "\Default.jpg"
                            PictureEdit1.Image.Save(PathString)
                            LaunchApp(PathString)

                        Else
                            MessageBox.Show("The image was not avaialable in the database (null)", "Open Picture", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If

                    ElseIf dr("DocType") = DocLink Then

                        Dim pathString As String = Trim(dr("DocLink"))
                        LaunchApp(pathString)
                    End If
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Document Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Placed after the Try block so the cursor is restored on the error path too.
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        ViewDocument()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' Hiding keeps the instance and its loaded data, and the caller can read Cancel from
        ' DialogResult.
        Me.Hide()
    End Sub

End Class
