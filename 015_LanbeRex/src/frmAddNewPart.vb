''' <summary>
''' Serves as a modal dialog for adding an inventory part. Select refuses to finish while the
''' description or part number is blank, then warns about certain punctuation in each field and lets
''' the user accept it anyway. Passing sets the OK result and hides the form, leaving the typed text
''' for the caller.
''' </summary>
Public Class frmAddNewPart
    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Dim strMessage As String = "Both the Description and Part Number fields must be filled in to continue. Action denied."
        ' Note that data was not available
        If (Trim(txtDescription.Text) = "" Or Trim(txtPartNo.Text) = "") Then
            MessageBox.Show(strMessage, "Add Inventory Item", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' NOTE THAT THE TEXTBOX DATA NEEDS TO BE FILTERED FOR UNWANTED CHARACTERS
        If Not TestString(txtDescription.Text, "Part Description") Or Not TestString(txtPartNo.Text, "Part No") Then
            Exit Sub
        End If

        ' Set dialog properties
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Set dialog properties
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Function TestString(ByVal strTest As String, Optional ByVal testVal As String = "Invalid Character") As Boolean
        Dim blnOK As Boolean = True
        Dim strMessage As String
        Dim answer As Short

        ' test for illegal characters here
        If InStr(strTest, ".") > 0 Then
            blnOK = False
        ElseIf InStr(strTest, ",") > 0 Then
            blnOK = False
        ElseIf InStr(strTest, ">") > 0 Then
            blnOK = False
        ElseIf InStr(strTest, """") > 0 Then
            blnOK = False
        ElseIf InStr(strTest, "<") > 0 Then
            blnOK = False
        ElseIf InStr(strTest, "&") > 0 Then
            blnOK = False
        End If

        If Not blnOK Then
            strMessage = "The following character are not recommended as they can possibly be used internally by the system: " & vbCrLf & vbCrLf
            strMessage &= "., ', >, <, "", & and others." & vbCrLf & vbCrLf & "Do you wish to continue anyways?"
            answer = CShort(MessageBox.Show(strMessage, testVal, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation))

            ' Only Yes accepts the text; No and Cancel both leave the result False, which keeps
            ' the dialog open.
            If answer = Windows.Forms.DialogResult.Yes Then
                blnOK = True
            End If
        End If

        If InStr(strTest, ",") > 0 Then
        End If

        TestString = blnOK
    End Function

End Class
