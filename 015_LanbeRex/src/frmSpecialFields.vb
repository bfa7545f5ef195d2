''' <summary>
''' Maintains named groups of eight field titles in the Special table for the current module. On
''' load, the table adapter fills the dataset and the binding source is filtered to ModuleID. The
''' add, delete and save buttons edit the bound rows and all go through SaveChanges, which sets
''' SaveFailed for Accept to check. Accept saves, returns OK and stores the current row's UniqueID
''' in Tag before hiding the form, so the caller can read the chosen group afterwards.
''' LoadandConnect reads one group by id straight from the database into the text boxes.
''' </summary>
Public Class frmSpecialFields

    Private Sub frmSpecialFields_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.taSpecial.Fill(Me.MCMainDataSet.Special)
        ' ModuleNo is compared as a quoted string, so only this module's groups appear in the
        ' bound list.
        bsSpecial.Filter = "ModuleNo = '" & ModuleID.ToString & "'"
    End Sub

    Private CompanyGuid As Integer = -1
    ''' <summary>
    ''' Set by SaveChanges when the update throws, and read by Accept to keep the form open.
    ''' </summary>
    Private SaveFailed As Boolean = False

    Public Sub LoadandConnect(GrpUid As Integer)


        ' Only the first matching row is read. If no row matches, the text boxes keep whatever
        ' they showed before.
        Dim rdr As OleDb.OleDbDataReader = PartsData.MainDataReader("Select * FROM Special WHERE UniqueID = " & GrpUid.ToString & " ORDER BY GroupName")
        If rdr.HasRows Then
            rdr.Read()
            ShowField(txtField1, "Title1", rdr)
            ShowField(txtField2, "Title2", rdr)
            ShowField(txtField3, "Title3", rdr)
            ShowField(txtField4, "Title4", rdr)
            ShowField(txtField5, "Title5", rdr)
            ShowField(txtField6, "Title6", rdr)
            ShowField(txtField7, "Title7", rdr)
            ShowField(txtField8, "Title8", rdr)
            ShowField(txtGroupTitle, "GroupName", rdr)

        End If
        rdr.Close()

    End Sub

    ''' <summary>
    ''' A DBNull column becomes empty text, so no title is left over from a previously shown group.
    ''' </summary>
    Private Sub ShowField(ctrl As Control, Field As String, rdr As OleDb.OleDbDataReader)
        If Not IsDBNull(rdr.Item(Field)) Then
            ctrl.Text = rdr.Item(Field)
        Else
            ctrl.Text = ""
        End If

    End Sub

    Private Sub SaveChanges()
        Cursor = Cursors.WaitCursor
        ' Reset on every call so that an earlier failure does not block a later Accept.
        SaveFailed = False
        Try
            ' EndEdit commits edits still pending in the bound controls to the row before Update
            ' writes the table to the database.
            bsSpecial.EndEdit()
            taSpecial.Update(MCMainDataSet.Special)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            SaveFailed = True
            Cursor = Cursors.Default
        End Try
        Cursor = Cursors.Default

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' With no rows in the filtered view, Accept does nothing and the form stays open.
        If bsSpecial.Count > 0 Then
            SaveChanges()
            If SaveFailed Then Exit Sub
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Dim drv As DataRowView
            drv = bsSpecial.Current
            Me.Tag = drv("UniqueID")
            Me.Hide()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub btnDeleteRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteRecord.Click

        ' Any error, such as having no current row, ends the handler without a message.
        On Error GoTo ErrorExit
        Dim drv As DataRowView
        drv = bsSpecial.Current
        Dim msg As String
        Dim GroupTitle As String = drv("GroupName")
        msg = "Do you want to delete the group " & GroupTitle & "?"
        ' Only Yes deletes. No and Cancel both leave the row untouched.
        If MessageBox.Show(msg, "Remove Group", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            bsSpecial.RemoveCurrent()
            SaveChanges()
        End If
ErrorExit:

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Dim NewGroup As String
        Dim msg As String

        NewGroup = InputBox("Enter your new group title in the space provided and click OK.", "New Group", "New")

        If Trim(NewGroup) = "" Then
            MessageBox.Show("The group must have a Title assigned to it. Action aborted!", "Add Group", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        Else
            If bsSpecial.Count > 0 Then
                bsSpecial.Position = bsSpecial.Find("GroupName", NewGroup)
                Dim drv As DataRowView
                drv = bsSpecial.Current
                ' Both names are trimmed here, so a row whose name differs from the entry only in
                ' surrounding spaces still counts as a duplicate.
                If Trim(drv("GroupName")) = Trim(NewGroup) Then
                    msg = "There is already a group named " & NewGroup & " in the database. Do you want to overwrite it?"
                    ' Overwriting resets the existing row's titles to the defaults below and keeps
                    ' its UniqueID.
                    If MessageBox.Show(msg, "Add Group", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) <> Windows.Forms.DialogResult.Yes Then Exit Sub
                Else
                    bsSpecial.Position = bsSpecial.IndexOf(bsSpecial.AddNew())
                End If
            Else
                bsSpecial.Position = bsSpecial.IndexOf(bsSpecial.AddNew())
            End If
        End If

        Dim drv2 As DataRowView
        drv2 = bsSpecial.Current
        ' A new row gets a fresh Guid, while an overwritten row keeps its id because it is not
        ' DBNull.
        If IsDBNull(drv2("UniqueID")) Then drv2("UniqueID") = System.Guid.NewGuid
        ' Setting ModuleNo keeps the row inside the binding source's module filter.
        drv2("ModuleNo") = ModuleID
        drv2("Title1") = "User Field 1"
        drv2("Title2") = "User Field 2"
        drv2("Title3") = "User Field 3"
        drv2("Title4") = "User Field 4"
        drv2("Title5") = "User Field 5"
        drv2("Title6") = "User Field 6"
        drv2("Title7") = "User Field 7"
        drv2("Title8") = "User Field 8"
        drv2("GroupName") = NewGroup
        SaveChanges()

    End Sub

    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        SaveChanges()


    End Sub


End Class
