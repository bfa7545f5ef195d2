' Moves stock quantities of one part between the local inventory and a second Access inventory
' database reached over OleDb. LoadandConnect narrows the local binding source to a single part
' and restores the saved default connection string. FindMatch then looks up the remote row and
' keeps its PartCnt in txtRemDecription.Tag and its location in Storage. btnPerformTransfer
' changes the remote row first through UpdateRemote, then the local row through UpdateLocal, and
' each side adds a Parts_Move row through RecordMovement. Connection strings can be read from or
' saved to .ctx files, or stored as the default.
Imports LanbeRex.PartsData
Imports C1.C1Report
Imports System.IO
Imports System.Text

Public Class frmTransfer

    ''' <summary>
    ''' Holds the first 30 characters of the matched remote row's Location, or "Location Unknown"
    ''' when that column is null. FindMatch sets it and UpdateLocal reads it, so a search must run
    ''' before a local update for the value to be current.
    ''' </summary>
    Dim Storage As String = ""
    ''' <summary>
    ''' Must be called before the form is used. It fills the whole local Inventory table and then
    ''' filters bsInventory to the one PartCnt, so UpdateLocal and the report handlers work on
    ''' bsInventory.Current as that part. The connection text comes from the per-user VB settings
    ''' store and is empty if no default was ever saved.
    ''' </summary>
    Public Sub LoadandConnect(ByVal PartUID As Integer)

        taInventory.Fill(MCMainDataSet.Inventory)
        bsInventory.Filter = "PartCnt = " & PartUID.ToString
        txtConnection.Text = GetSetting("MCACC", "Connection", "Default", "")

    End Sub

    Private Sub btnConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnection.Click

        With OpenFileDialog1
            .CheckFileExists = True
            .CheckPathExists = True
            .Filter = "Microsoft Access Databases (*.mdb)|*.mdb"
            .FilterIndex = 1
            .FileName = "*.mdb"
            .Multiselect = False
            .ShowReadOnly = False
            ' The second Filter and FilterIndex assignment replaces the .mdb filter set above, so
            ' the dialog opens listing all files.
            .Filter = "All Files|*.*"
            .FilterIndex = 1
        End With
        'The user canceled the dialog box
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        ' Only the chosen path is added to a fixed Jet 4.0 provider prefix. Any connection text
        ' already in the box is replaced.
        txtConnection.Text = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & OpenFileDialog1.FileName
    End Sub

    Private Sub ClearFields()
        txtRemDecription.Text = ""
        txtRemInStock.Text = ""
        txtRemManufactuer.Text = ""
        txtRemPartNo.Text = ""
        txtRemReference.Text = ""
        txtRemUnitType.Text = ""
    End Sub

    ''' <summary>
    ''' The combo picks the column to match: index 1 uses the local description, index 2 the local
    ''' reference, and any other index falls back to the local part number. Only the first returned
    ''' row is shown.
    ''' </summary>
    Private Sub FindMatch()

        Dim sfield As String = "PartNo"
        Dim sValue As String = txtLocalPartNo.Text

        If cboSearchField.SelectedIndex = 1 Then
            sfield = "Description"
            sValue = txtLocalDescription.Text
        ElseIf cboSearchField.SelectedIndex = 2 Then
            sfield = "Reference"
            sValue = txtLocalReference.Text

        End If

        ' Only a column name chosen above is placed into the SQL. The user's text is bound to the
        ' positional ? placeholder, which OleDb fills by parameter order, not by the "@Value"
        ' name.
        Dim strSql As String = "SELECT * FROM Inventory WHERE " & sfield & " = ?"
        Dim strConn As String = txtConnection.Text

        Dim r As OleDb.OleDbDataReader = Nothing
        Dim MyConnection As OleDb.OleDbConnection
        Dim myCommand As OleDb.OleDbCommand
        ' The open is done in its own Try so a bad connection string clears the remote fields and
        ' shows the string itself without reaching the Finally below.
        Try
            MyConnection = New OleDb.OleDbConnection(strConn)
            MyConnection.Open()
        Catch Ex As Exception
            ClearFields()
            MessageBox.Show(Ex.Message & vbNewLine & vbNewLine & strSql & vbNewLine & strConn, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Try
        myCommand = New OleDb.OleDbCommand(strSql, MyConnection)
        myCommand.Parameters.AddWithValue("@Value", sValue)
        r = myCommand.ExecuteReader

        ' Fields are cleared only after the query runs, so an earlier match stays on screen until
        ' a new reader comes back.
        ClearFields()

        If r.HasRows Then
            r.Read()
            If Not IsDBNull(r("Reference")) Then
                txtRemReference.Text = r("Reference")
            End If
            If Not IsDBNull(r("Description")) Then
                txtRemDecription.Text = r("Description")
            End If
            If Not IsDBNull(r("Manufacturer")) Then
                txtRemManufactuer.Text = r("Manufacturer")
            End If
            If Not IsDBNull(r("PartNo")) Then
                txtRemPartNo.Text = r("PartNo")
            End If
            If Not IsDBNull(r("InStockQty")) Then
                txtRemInStock.Text = r("InStockQty").ToString
            End If
            If Not IsDBNull(r("UnitType")) Then
                txtRemUnitType.Text = r("UnitType")
            End If
            ' The remote PartCnt kept here is what btnPerformTransfer passes to UpdateRemote as
            ' the record key.
            txtRemDecription.Tag = r("PartCnt")

            If Not IsDBNull(r("Location")) Then
                ' Mid with start 1 and length 30 keeps at most 30 characters; for example, a
                ' 45-character location keeps its first 30.
                Storage = Mid(r("Location"), 1, 30)
            Else
                Storage = "Location Unknown"
            End If
        Else
            ' Clearing the Tag here is what makes btnPerformTransfer refuse to run when the last
            ' search found nothing.
            txtRemDecription.Text = "No matching record found"
            txtRemDecription.Tag = Nothing
        End If
        Catch Ex As Exception
            ClearFields()
            MessageBox.Show(Ex.Message & vbNewLine & vbNewLine & strSql, "Find Match", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If r IsNot Nothing Then r.Close()
            MyConnection.Close()
        End Try
    End Sub
    Private Sub frmTransfer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub rbOpen_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
    Handles rbOpen.ItemClick
        OpenFile(True)
    End Sub
    ''' <summary>
    ''' When EraseOld is True and a connection is already entered, the user must agree to replace
    ''' it. Otherwise the file text is inserted at the caret of txtConnection.
    ''' </summary>
    Private Sub OpenFile(ByVal EraseOld As Boolean)

        Dim sReturn As String = ""
        Dim FileHandle As Integer
        Dim FileData As String = ""

        With OpenFileDialog1
            .InitialDirectory = "C:\Maintenance Coordinator ACC"
            .CheckFileExists = True
            .FileName = ""
            .Multiselect = False
            .ShowReadOnly = False
            .Filter = "Connection Files (*.ctx)|*.ctx"
        End With

        'The user canceled the dialog box
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            'If there is an existing connection, do we want to replace it?
            If (EraseOld) And (CStr(Trim(txtConnection.Text)) <> "") Then
                If MessageBox.Show("Do you want to overwrite the existing connection?", "Open Connection", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    txtConnection.Text = ""
                Else
                    Exit Sub
                End If
            End If
        Else
            Exit Sub
        End If

        'Now get a file handle...
        FileHandle = FreeFile()

        Try

            Using sourceStream As FileStream = File.Open(OpenFileDialog1.FileName, FileMode.Open)
                ' The VB array bound 1024 gives 1025 bytes, so the file is read in chunks of that
                ' size. Each chunk is decoded as UTF-8 and added through SelectedText.
                Dim buffer(1024) As Byte
                Dim encoding As New UTF8Encoding(True)
                Dim bytesRead As Integer = sourceStream.Read(buffer, 0, buffer.Length)
                While bytesRead > 0
                    txtConnection.SelectedText = encoding.GetString(buffer, 0, bytesRead)
                    bytesRead = sourceStream.Read(buffer, 0, buffer.Length)
                End While
            End Using

        Catch Ex As Exception
            MessageBox.Show("The selected file could not be opened." & vbNewLine & Ex.Message, "Open File", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            FileClose(FileHandle)
        End Try
    End Sub

    ''' <summary>
    ''' The file is first opened and closed with FileOpen in Output mode, which creates or truncates
    ''' it. The File.Open call below uses FileMode.Open, which needs the file to exist, and then
    ''' writes the trimmed connection text as UTF-8.
    ''' </summary>
    Private Sub SaveFile()

        Dim strSql As String = Trim(txtConnection.Text)
        Dim FileHandle As Integer
        With SaveFileDialog1
            .InitialDirectory = "C:\Maintenance Coordinator ACC"
            .Filter = "Connection Files (*.ctx)|*.ctx"
            .FilterIndex = 1
            .OverwritePrompt = True
        End With

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FileHandle = FreeFile()
            Try
                FileOpen(FileHandle, SaveFileDialog1.FileName, OpenMode.Output)
            Catch Ex As Exception
                MessageBox.Show("The selected file could not be saved." & vbNewLine & Ex.Message, "Save File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            Finally
                FileClose(FileHandle)
            End Try

            Using sourceStream As FileStream = File.Open(SaveFileDialog1.FileName, FileMode.Open, FileAccess.Write, FileShare.None)
                Dim encoding As New UTF8Encoding(True)
                Dim bytes As Byte() = encoding.GetBytes(Trim(txtConnection.Text))
                sourceStream.Write(bytes, 0, bytes.Length)
            End Using
        End If
    End Sub

    Private Sub rbFileSave_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFileSave.ItemClick
        ' Saving is skipped without any message when the connection box is blank.
        If Trim(txtConnection.Text) = "" Then Exit Sub
        SaveFile()
    End Sub

    Private Sub rbSetDefault_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSetDefault.ItemClick
        ' Stores the trimmed text under the same app, section and key that LoadandConnect reads.
        ' An empty box saves an empty default.
        SaveSetting("MCACC", "Connection", "Default", Trim(txtConnection.Text))
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If Trim(txtConnection.Text) = "" Then
            MessageBox.Show("There is no connection setup. Action aborted", "Find Match", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        FindMatch()
    End Sub
    Private Sub rbRemoteConnect_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRemoteConnect.ItemClick
        btnConnection.PerformClick()
    End Sub

    Private Sub rbClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        ' The form is hidden rather than closed, so a caller that showed it as a dialog gets
        ' Cancel and can reuse the instance.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Returns True only when the remote row was found and written. If no row has that PartCnt, the
    ''' index into DecCoRows fails and is caught, so the function returns False and
    ''' btnPerformTransfer stops before touching local stock. With AddQty True and InStockQty 10, a
    ''' Qty of 3 gives 13 and "Transfer In". With AddQty False it gives 7 and "Transfer Out".
    ''' </summary>
    Private Function UpdateRemote(ByVal strConn As String, ByVal UID As Integer, ByVal Qty As Integer, ByVal AddQty As Boolean) As Boolean

        UpdateRemote = False
        Dim SQLString As String
        SQLString = "SELECT * FROM Inventory WHERE PartCnt = " & UID.ToString
        Dim DecCoAdapter As New OleDb.OleDbDataAdapter(SQLString, strConn)
        Dim DecCoDSet As New DataSet("Inventory")

        Dim sLocation As String = "Location Unknown"

        Try
            DecCoAdapter.Fill(DecCoDSet, "Inventory")
            'Just find the one to edit
            Dim DecCoRows() As DataRow
            Dim strSel As String
            strSel = "PartCnt = " & UID.ToString
            DecCoRows = DecCoDSet.Tables("Inventory").Select(strSel)
            DecCoRows(0).BeginEdit()
            Dim ActivityType As String = "Transfer Out"

            Dim InStock As Integer
            InStock = DecCoRows(0)("InStockQty")
            If AddQty = True Then
                InStock = InStock + Qty
                ActivityType = "Transfer In"
            Else
                InStock = InStock - Qty
            End If
            If Not IsDBNull(DecCoRows(0)("Location")) Then
                sLocation = Mid(DecCoRows(0)("LOcation"), 1, 30)
            End If
            DecCoRows(0)("InStockQty") = InStock
            DecCoRows(0).EndEdit()

            ' The command builder generates the UPDATE from the SELECT above so that
            ' DataAdapter.Update can write the edited row back.
            Dim DecCoBuilder As New OleDb.OleDbCommandBuilder(DecCoAdapter)
            DecCoAdapter.UpdateCommand = DecCoBuilder.GetUpdateCommand
            DecCoAdapter.Update(DecCoDSet, "Inventory")
            DecCoDSet.AcceptChanges()
            ' The result is set before RecordMovement, so an exception while logging still shows
            ' the warning but leaves the function returning True.
            UpdateRemote = True
            RecordMovement(strConn, UID, ActivityType, Qty, sLocation, "", "")

        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "Update Remote (Save)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Function

    Private Sub btnPerformTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerformTransfer.Click
        ' Val turns the editor value into a number; blank or non-numeric input gives 0 and is
        ' rejected, as is any amount below 1.
        If Val(calTranferAmt.EditValue) < 1 Then
            MessageBox.Show("The transfer amount can not be less than one.", "Perform Transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If Trim(txtRemDecription.Text) = "" OrElse txtRemDecription.Tag Is Nothing Then
            MessageBox.Show("It appears that you are not connected to a remote database, or no matching record was found.", "Perform Transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Index 0 is "Transfer Local to Remote": the remote row gains the quantity and the local
        ' row loses it. The remote side is written first, and UpdateLocal runs only when
        ' UpdateRemote succeeds.
        If cboTransferType.SelectedIndex = 0 Then       'Transfer to remote and remove from local
            If Not UpdateRemote(txtConnection.Text, txtRemDecription.Tag, calTranferAmt.EditValue, True) Then Exit Sub
            UpdateLocal(calTranferAmt.EditValue, False)

        Else
            ' For any other transfer type, the remote row loses the amount and the local row gains
            ' it, still remote first.
            If Not UpdateRemote(txtConnection.Text, txtRemDecription.Tag, calTranferAmt.EditValue, False) Then Exit Sub
            UpdateLocal(calTranferAmt.EditValue, True)
        End If
        'Refresh remote data
        btnSearch.PerformClick()
        Dim sMessage As String
        sMessage = "Transfer is complete. You may need to 'Refresh' the main inventory database to see the changes"
        MessageBox.Show(sMessage, "Transfer Inventory", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Works only on bsInventory.Current, which LoadandConnect filtered to the transferred part. If
    ''' the filter matches no row, nothing is changed and no movement is logged. The new quantity is
    ''' written to the local database through taInventory.Update before the movement row is added.
    ''' </summary>
    Private Sub UpdateLocal(ByVal Qty As Integer, ByVal AddQty As Boolean)

        Dim drv As DataRowView
        If bsInventory.Count > 0 Then

            drv = bsInventory.Current
            Dim InStock As Integer
            InStock = drv("InStockQty")
            Dim ActivityType As String = "Transfer Out"
            If AddQty = True Then
                InStock = InStock + Qty
                ActivityType = "Transfer In"
            Else
                InStock = InStock - Qty
            End If
            drv("InStockQty") = InStock
            bsInventory.EndEdit()
            taInventory.Update(MCMainDataSet.Inventory)
            ' Storage fills RecordMovement's UserName parameter, so the remote location text lands
            ' in the Parts_Move UserName column of the local log.
            RecordMovement(MainConnect(), drv("PartCnt"), ActivityType, Qty, Storage, "", "")
        End If

    End Sub

    Private Sub rbReport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReport.ItemClick

        If bsInventory.Count > 0 Then
            Dim drv As DataRowView
            drv = bsInventory.Current
            ' The report receives the local PartCnt, the remote connection, the transfer type
            ' index and the amount. True is passed with no file name.
            TransferReport(drv("PartCnt"), txtConnection.Text, cboTransferType.SelectedIndex, calTranferAmt.Value, True, "")
        End If
    End Sub

    Private Sub rbMailReport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMailReport.ItemClick
        If bsInventory.Count = 0 Then Exit Sub
        Dim Filename As String = "C:\Maintenance Coordinator ACC\TranReport.pdf"
        Dim drv As DataRowView
        drv = bsInventory.Current
        ' False and a fixed path are passed here, and that same path is then attached to the mail
        ' composer, so the report call must write the PDF before the composer opens.
        TransferReport(drv("PartCnt"), txtConnection.Text, cboTransferType.SelectedIndex, calTranferAmt.Value, False, Filename)
        Dim NewMail As New fenraLio.clsMail
        NewMail.ShowComposer(MainConnect(), "", "Inventory Transfer", "Inventory Transfer Report is attached", Filename)
        NewMail = Nothing
    End Sub

    ''' <summary>
    ''' The SELECT on PartCnt loads the table schema so a new row can be built. Adding the row makes
    ''' Update issue an INSERT that the command builder generates. ActDate gets today's date as a
    ''' short-date string. A non-blank DocID must parse as a Guid, or the exception goes to the
    ''' caller, because this function has no Try. It returns True only when the insert completes.
    ''' </summary>
    Private Function RecordMovement(ByVal strConn As String, ByVal Part_ID As Integer, ByVal ActType As String, ByVal ActQty As Integer, Optional ByVal UserName As String = "", Optional ByVal Account As String = "", Optional ByVal DocID As String = "") As Boolean
        Dim rowALC As DataRow
        Dim SQLString As String
        SQLString = "SELECT * FROM Parts_Move WHERE PartCnt = " & Part_ID.ToString
        Dim AUAAdapter As New OleDb.OleDbDataAdapter(SQLString, strConn)
        Dim AUADSet As New DataSet("Parts_Move")
        'Fill the data set
        AUAAdapter.Fill(AUADSet, "Parts_Move")
        Dim AUAWorked As Boolean = False

        'Make changes to the row
        rowALC = AUADSet.Tables("Parts_Move").NewRow
        rowALC.BeginEdit()

        With rowALC
            .Item("PartCnt") = Part_ID
            .Item("ActivityType") = ActType
            .Item("UserName") = UserName
            .Item("ActDate") = FormatDateTime(Now, DateFormat.ShortDate)
            If Trim(DocID) <> "" Then .Item("DocumentID") = New Guid(DocID)
            .Item("Account") = Account
            .Item("UserName") = UserName
            .Item("Qty") = ActQty

        End With
        rowALC.EndEdit()
        AUADSet.Tables("Parts_Move").Rows.Add(rowALC)
        Dim AUABuilder As New OleDb.OleDbCommandBuilder(AUAAdapter)
        AUAAdapter.UpdateCommand = AUABuilder.GetUpdateCommand
        AUAAdapter.Update(AUADSet, "Parts_Move")
        AUADSet.AcceptChanges()
        AUAWorked = True

        Return AUAWorked
    End Function
End Class
