' Copies document folders, documents, procedure folders and procedures from a source OLE DB
' database into a destination one, rebuilding the folder hierarchy as it goes. ImportDocuments
' turns each source DocGroups row into a top-level DocFolders row and, once that row is saved and
' its identity read back, calls ImportDocs to copy the group's Documents rows under the new
' folder. ImportSolutions does the same for Systems rows, passing each new folder ID to
' ImportLevel2, which adds child folders from SubAssembly and hands each child's new ID to
' ImportProblems to fill Procedures. Every level opens its own source and destination connections
' from connSrcMain and connDesMain, and links parent to child only through the old and new integer
' IDs passed down. Progress appears through PBar1 and lblImporting on modUpgradeUtility2.
Imports System.Data
Imports System.Data.OleDb
Imports System.Math
Imports VB = Microsoft.VisualBasic

Module modDocuments
    ''' <summary>
    ''' Each o constant is a DocType code read from source DocGroups, and the n constant on the same
    ''' line is the ModuleID it becomes in DocFolders; for example, a group with DocType 77 gets
    ''' ModuleID 1000.
    ''' </summary>
    Const oAssets = 0 : Const nAssets As Integer = 4000
    Const oWork = 77 : Const nWork As Integer = 1000
    Const oBuy = 2 : Const nBuy As Integer = 5000
    Const oVend = 33 : Const nVend As Integer = 6000
    Const oEmpl = 1 : Const nEmpl As Integer = 8000

    ''' <summary>
    ''' Walks the source DocGroups rows in DocType order, adding one top-level DocFolders row per
    ''' group to an in-memory copy of the destination table and saving it through ACCSave before
    ''' reading the next group. Only when ACCSave returns True is the new identity fetched and the
    ''' group's documents copied, so a group whose folder fails to save gets no documents.
    ''' </summary>
    Public Sub ImportDocuments()

10:     modUpgradeUtility2.lblImporting.Text = "Importing Documents..."
11:     modUpgradeUtility2.lblImporting.Refresh()

        ' Receives the button chosen in the error prompt, which the handler compares against
        ' DialogResult values.
        Dim i As Integer = 0 'if non-zero, an unresolvable MS Access db error occurred

20:     Dim OldSQL As String = "SELECT * FROM DocGroups ORDER BY DocType"
21:     Dim NewSQL As String = "SELECT * FROM DocFolders ORDER BY DocType"

30:     Dim OldTable As String = "DocGroups"
31:     Dim NewTable As String = "DocFolders"

40:     Dim strDestCon As String = connDesMain
41:     Dim strSourceCon As String = connSrcMain

        ' The source row count only sets the progress bar maximum; here it matches the rows the
        ' reader walks, because the query has no filter.
        Dim cnt As Integer
50:     cnt = GetRowCount(OldTable, strSourceCon)

        ' This connection stays busy with the open reader for the whole loop, and ImportDocs opens
        ' connections of its own rather than reusing it.
        Dim dcSource As OleDbConnection = New OleDbConnection(strSourceCon)
        dcSource.Open()

        Dim dcSourceCmd As OleDbCommand = New OleDbCommand(OldSQL, dcSource)
        ' An empty DocGroups table skips the whole branch, so no destination connection is opened
        ' and nothing is written.
        Dim drSource As OleDbDataReader = dcSourceCmd.ExecuteReader()

60:     If drSource.IsClosed Then

70:     ElseIf drSource.HasRows Then

            ' The destination table is filled into dataDest so that NewRow yields rows with the
            ' DocFolders columns; the same dataset and adapter are handed to ACCSave after each
            ' added row.
            Dim dcDest As OleDbConnection
            Dim daDest As OleDbDataAdapter
            Dim dataDest As DataSet
            Dim drdest As DataRow

            ' OldID is the source GroupCnt that ImportDocs matches against Documents.GrpCnt; NewID
            ' is reset to -1 for each group and replaced by the saved folder's identity.
            Dim OldID, NewID As Integer

            Dim dcdestcmd As OleDbCommand

80:         dcDest = New OleDbConnection(strDestCon)
81:         dcdestcmd = New OleDbCommand(NewSQL, dcDest)
82:         dcdestcmd.CommandTimeout = 30
83:         daDest = New OleDbDataAdapter()
84:         daDest.SelectCommand = dcdestcmd
90:         dcDest.Open()
100:        dataDest = New DataSet()
110:        daDest.Fill(dataDest, NewTable)


120:        modUpgradeUtility2.PBar1.Value = 0
121:        modUpgradeUtility2.PBar1.Maximum = cnt

140:        While (drSource.Read())

141:            modUpgradeUtility2.PBar1.Value += 1
142:            modUpgradeUtility2.lblImporting.Text = "Importing Documents..."

150:            NewID = -1
151:            OldID = CInt(drSource("GroupCnt"))
160:            drdest = dataDest.Tables(NewTable).NewRow()

170:            drdest.BeginEdit()

174:            drdest("FolderID") = NewID

175:            If Not IsDBNull(drSource("DocType")) Then

176:                Select Case drSource("DocType")

                        ' The field value is compared with each o code in turn; a group whose
                        ' DocType is null or matches none of the five codes is still saved as a
                        ' folder, only with ModuleID left unset.
                        Case oAssets
177:                        drdest("ModuleID") = nAssets
178:                    Case oBuy
179:                        drdest("ModuleID") = nBuy
180:                    Case oWork
181:                        drdest("ModuleID") = nWork
182:                    Case oVend
183:                        drdest("ModuleID") = nVend
184:                    Case oEmpl
185:                        drdest("ModuleID") = nEmpl

186:                End Select

                End If

189:            If Not IsDBNull(drSource("Description")) Then
190:                drdest("Description") = drSource("Description")
                End If

200:            drdest("IsParent") = True

210:            drdest.EndEdit()

220:            dataDest.Tables(NewTable).Rows.Add(drdest)


230:            If ACCSave(dataDest, daDest, NewTable) Then
240:                Dim sql As String = "SELECT @@IDENTITY"
250:                Dim readcmd As OleDbCommand = New OleDbCommand(sql, dcDest)
260:                NewID = readcmd.ExecuteScalar

270:                ImportDocs(OldID, NewID)

                End If

280:            drdest = Nothing
            End While

            'close reader
300:        drSource.Close()
            'close connection
310:        dcDest.Close()
320:    End If
        drSource.Close()
        dcSource.Close()

        ' Leaving here keeps normal completion from running on into the handler.
        Exit Sub

330:
' With the command line DevUser, the error text is shown with Abort, Retry and Ignore: Ignore
' resumes after the failing statement, Abort leaves the sub, and Retry reaches Resume, which runs
' the failing statement again. With any other command line the handler does nothing more and the
' sub ends.
ErrorHandler:

        'response to msgbox
        If Microsoft.VisualBasic.Command = "DevUser" Then
            i = MessageBox.Show(Err.Description, "Import Documents", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
335:
            If i = DialogResult.Ignore Then
340:
                Resume Next
            End If

            If i = DialogResult.Abort Then
                Exit Sub
            End If

345:        Resume
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Copies every Documents row whose GrpCnt equals oldID into the destination Documents table
    ''' under FolderID NewID, in Description order. If the source connection cannot be opened, the
    ''' message, the query and the connection string are shown and nothing is copied.
    ''' </summary>
    Private Sub ImportDocs(ByVal oldID As Integer, ByVal NewID As Integer)

10:     Dim OldSQL As String = "SELECT * FROM Documents WHERE GrpCnt = " & oldID & " ORDER BY Description"
20:     Dim NewSQL As String = "SELECT * FROM Documents ORDER BY Description"

30:     Dim OldTable As String = "Documents"
40:     Dim NewTable As String = "Documents"

50:     Dim strDestCon As String = connDesMain
60:     Dim strSourceCon As String = connSrcMain


70:     Dim dcSource As OleDbConnection = New OleDbConnection(strSourceCon)
        Try
80:         dcSource.Open()
81:     Catch e As Exception
82:         MessageBox.Show(e.Message & vbCrLf & vbCrLf & OldSQL & vbCrLf & vbCrLf & strSourceCon, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)

83:         Exit Sub
90:     End Try

100:    Dim dcSourceCmd As OleDbCommand = New OleDbCommand(OldSQL, dcSource)
110:    Dim drSource As OleDbDataReader = dcSourceCmd.ExecuteReader()

120:    If drSource.IsClosed Then

140:    ElseIf IsNothing(drSource) Then

150:        Exit Sub

        Else

160:        If drSource.HasRows Then


                Dim dcDest As OleDbConnection
                Dim daDest As OleDbDataAdapter
                Dim dataDest As DataSet
                ' Each drDest keeps the first 30 characters of Description and takes RTF as
                ' DocLink. DocType is shifted down by one, so a source 3 becomes 2. A row with a
                ' Picture and DocType 2 instead becomes DocType 1 with a placeholder DocLink;
                ' AndAlso stops the comparison with 2 from running on a null DocType. A null
                ' DocType leaves the destination DocType unset.
                Dim drDest As DataRow

                ' ACCSave's result is ignored at this level because no identity is read back for
                ' documents.
                Dim dcdestcmd As OleDbCommand

170:            dcDest = New OleDbConnection(strDestCon)
171:            dcdestcmd = New OleDbCommand(NewSQL, dcDest)
172:            dcdestcmd.CommandTimeout = 30
180:            daDest = New OleDbDataAdapter()
190:            daDest.SelectCommand = dcdestcmd
200:            dcDest.Open()
210:            dataDest = New DataSet()
220:            daDest.Fill(dataDest, NewTable)

225:            While (drSource.Read())

235:                drDest = dataDest.Tables(NewTable).NewRow()

241:                drDest.BeginEdit()


245:                drDest("FolderID") = NewID

246:                If Not IsDBNull(drSource("Description")) Then
247:                    drDest("Description") = Mid(drSource("Description"), 1, 30)
                    End If

249:                If Not IsDBNull(drSource("RTF")) Then
250:                    drDest("DocLink") = drSource("RTF")
                    End If


251:                If Not IsDBNull(drSource("Picture")) AndAlso Not IsDBNull(drSource("DocType")) AndAlso drSource("DocType") = 2 Then
252:                    drDest("DocType") = 1
253:                    drDest("DocLink") = "Sorry, but image document could not be imported."
                    Else
254:                    If Not IsDBNull(drSource("DocType")) Then drDest("DocType") = drSource("DocType") - 1
                    End If

255:                drDest.EndEdit()

260:                dataDest.Tables(NewTable).Rows.Add(drDest)

270:                ACCSave(dataDest, daDest, NewTable)

280:            End While
                dcDest.Close()

            End If

            'close reader
290:        drSource.Close()
310:    End If
        dcSource.Close()

320:    Exit Sub

330:
' Reaching the handler here leaves the sub without any message.
ErrorHandler:

340:    Exit Sub

    End Sub

    Public Sub ImportSolutions()

10:     modUpgradeUtility2.lblImporting.Text = "Importing Procedures and Solutions..."
11:     modUpgradeUtility2.lblImporting.Refresh()


        Dim i As Short = 0 'if non-zero, an unresolvable MS Access db error occurred

20:     Dim OldSQL As String = "SELECT * FROM Systems ORDER BY Description"
21:     Dim NewSQL As String = "SELECT * FROM DocFolders ORDER BY DocType"

30:     Dim OldTable As String = "Systems"
31:     Dim NewTable As String = "DocFolders"

40:     Dim strDestCon As String = connDesMain
41:     Dim strSourceCon As String = connSrcMain

        ' The bar is sized for Systems rows, but this loop never advances it, and each
        ' ImportLevel2 call resets Value and Maximum for its own rows.
        Dim cnt As Integer
50:     cnt = GetRowCount(OldTable, strSourceCon)

        Dim dcSource As OleDbConnection = New OleDbConnection(strSourceCon)
51:     dcSource.Open()

60:     Dim dcSourceCmd As OleDbCommand = New OleDbCommand(OldSQL, dcSource)
70:     Dim drSource As OleDbDataReader = dcSourceCmd.ExecuteReader()

95:     If drSource.IsClosed Then


        ElseIf drSource.HasRows Then

            Dim dcDest As OleDbConnection
            Dim daDest As OleDbDataAdapter
            Dim dataDest As DataSet
            Dim drdest As DataRow
            ' OldID is SysCnt, which ImportLevel2 matches against SubAssembly.EquipCnt to find the
            ' children of this system.
            Dim OldID, NewID As Integer

            Dim dcdestcmd As OleDbCommand

130:        dcDest = New OleDbConnection(strDestCon)
131:        dcdestcmd = New OleDbCommand(NewSQL, dcDest)
132:        dcdestcmd.CommandTimeout = 30

140:        daDest = New OleDbDataAdapter()
150:        daDest.SelectCommand = dcdestcmd

151:        dcDest.Open()

160:        dataDest = New DataSet()
170:        daDest.Fill(dataDest, NewTable)

180:        modUpgradeUtility2.PBar1.Value = 0
181:        modUpgradeUtility2.PBar1.Maximum = cnt

200:        While (drSource.Read())

210:            modUpgradeUtility2.lblImporting.Text = "Importing Procedures and Solutions..."

212:            NewID = -1
213:            OldID = CInt(drSource("SysCnt"))


230:            drdest = dataDest.Tables(NewTable).NewRow()

231:            drdest.BeginEdit()

235:            drdest("ModuleID") = 10000

255:            drdest("IsParent") = True


270:            If Not IsDBNull(drSource("Description")) Then
271:                drdest("Description") = drSource("Description")
                End If

275:            drdest.EndEdit()

280:            dataDest.Tables(NewTable).Rows.Add(drdest)

281:            If ACCSave(dataDest, daDest, NewTable) Then
290:                Dim sql As String = "SELECT @@IDENTITY"
300:                Dim readcmd As OleDbCommand = New OleDbCommand(sql, dcDest)
310:                NewID = readcmd.ExecuteScalar

315:                ImportLevel2(OldID, NewID)
                End If

316:            drdest = Nothing
            End While

            'close reader
345:        drSource.Close()
            'close connection
346:        dcDest.Close()


347:    End If
        drSource.Close()
        dcSource.Close()

348:    Exit Sub

350:
' Unlike ImportDocuments, a run without DevUser falls through to the final Resume Next and carries
' on after the failing statement instead of ending the sub.
ErrorHandler:

        'response to msgbox
357:    If Microsoft.VisualBasic.Command = "DevUser" Then
            i = MessageBox.Show(Err.Description, "Import Solutions", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)

360:        If i = DialogResult.Ignore Then
370:            Resume Next

            End If

375:        If i = DialogResult.Abort Then
                Exit Sub
            End If

380:        Resume
        End If
        Resume Next

    End Sub


    ''' <summary>
    ''' Adds one child DocFolders row per SubAssembly row whose EquipCnt equals oldID, each with
    ''' ModuleID 10000, IsParent False and ParentID NewID, then copies that sub-assembly's problems
    ''' through ImportProblems. It follows the same save-then-read-identity order as
    ''' ImportSolutions, so a child folder that fails to save gets no procedures.
    ''' </summary>
    Public Sub ImportLevel2(ByVal oldID As Integer, ByVal NewID As Integer)

10:     Dim i As Short = 0 'if non-zero, an unresolvable MS Access db error occurred

15:     Dim OldSQL As String = "SELECT * FROM SubAssembly WHERE EquipCnt = " & oldID.ToString & " ORDER BY EquipCnt"
20:     Dim NewSQL As String = "SELECT * FROM DocFolders ORDER BY DocType"

30:     Dim OldTable As String = "SubAssembly"
40:     Dim NewTable As String = "DocFolders"

50:     Dim strDestCon As String = connDesMain
60:     Dim strSourceCon As String = connSrcMain

        ' GetRowCount is given only the table name, not the EquipCnt filter, so the bar maximum
        ' can exceed the rows read here; with 500 sub-assemblies in all and 3 under this system,
        ' the bar stops at 3 of 500.
        Dim cnt As Integer
70:     cnt = GetRowCount(OldTable, strSourceCon)

        Dim dcSource As OleDbConnection = New OleDbConnection(strSourceCon)
73:     dcSource.Open()

75:     Dim dcSourceCmd As OleDbCommand = New OleDbCommand(OldSQL, dcSource)
80:     Dim drSource As OleDbDataReader = dcSourceCmd.ExecuteReader()

100:    If drSource.IsClosed Then
110:    ElseIf drSource.HasRows Then


            Dim dcDest As OleDbConnection
            Dim daDest As OleDbDataAdapter
            Dim dataDest As DataSet
            Dim drdest As DataRow
            ' SubOldID is the AssCnt key that ImportProblems matches against Problem.AssCnt;
            ' SubNewID becomes the saved child folder's identity.
            Dim SubOldID, SubNewID As Integer

            Dim dcdestcmd As OleDbCommand

120:        dcDest = New OleDbConnection(strDestCon)
121:        dcdestcmd = New OleDbCommand(NewSQL, dcDest)
122:        dcdestcmd.CommandTimeout = 30
140:        daDest = New OleDbDataAdapter()
150:        daDest.SelectCommand = dcdestcmd
151:        dcDest.Open()
160:        dataDest = New DataSet()
170:        daDest.Fill(dataDest, NewTable)

180:        modUpgradeUtility2.PBar1.Value = 0
181:        modUpgradeUtility2.PBar1.Maximum = cnt

200:        While (drSource.Read())

201:            modUpgradeUtility2.PBar1.Value += 1

210:            modUpgradeUtility2.lblImporting.Text = "Importing Procedures and Solutions..."

212:            SubNewID = -1
213:            SubOldID = CInt(drSource("AssCnt"))


230:            drdest = dataDest.Tables(NewTable).NewRow()

231:            drdest.BeginEdit()

235:            drdest("ModuleID") = 10000

240:            drdest("IsParent") = False
241:            drdest("ParentID") = NewID

                ' A null Description leaves the child folder's Description unset rather than
                ' empty.
                If Not IsDBNull(drSource("Description")) Then drdest("Description") = drSource("Description")

275:            drdest.EndEdit()

280:            dataDest.Tables(NewTable).Rows.Add(drdest)

281:            If ACCSave(dataDest, daDest, NewTable) Then
290:                Dim sql As String = "SELECT @@IDENTITY"
300:                Dim readcmd As OleDbCommand = New OleDbCommand(sql, dcDest)
310:                SubNewID = readcmd.ExecuteScalar

315:                ImportProblems(SubOldID, SubNewID)
                End If

316:            drdest = Nothing
            End While

            'close reader
345:        drSource.Close()
            'close connection
346:        dcDest.Close()


347:    End If
        drSource.Close()
        dcSource.Close()

348:    Exit Sub

350:
' Same prompt and outcomes as ImportSolutions, including continuing after the failing statement
' when DevUser is absent.
ErrorHandler:

        'response to msgbox
357:    If Microsoft.VisualBasic.Command = "DevUser" Then
            i = MessageBox.Show(Err.Description, "Import Level2", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)

360:        If i = DialogResult.Ignore Then
370:            Resume Next

            End If

375:        If i = DialogResult.Abort Then
                Exit Sub
            End If

380:        Resume
        End If
        Resume Next

    End Sub

    ''' <summary>
    ''' Copies each Problem row with AssCnt equal to oldID into the Procedures table, in Description
    ''' order, under the folder NewID. Each row is added and saved on its own through ACCSave, whose
    ''' result is not checked.
    ''' </summary>
    Private Sub ImportProblems(ByVal oldID As Integer, ByVal NewID As Integer)

10:     Dim OldSQL As String = "SELECT * FROM Problem WHERE AssCnt = " & oldID & " ORDER BY Description"
20:     Dim NewSQL As String = "SELECT * FROM Procedures ORDER BY Description"

30:     Dim OldTable As String = "Problem"
40:     Dim NewTable As String = "Procedures"

50:     Dim strDestCon As String = connDesMain
60:     Dim strSourceCon As String = connSrcMain


70:     Dim dcSource As OleDbConnection = New OleDbConnection(strSourceCon)
        Try
80:         dcSource.Open()
81:     Catch e As Exception
82:         MessageBox.Show(e.Message & vbCrLf & vbCrLf & OldSQL & vbCrLf & vbCrLf & strSourceCon, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)

83:         Exit Sub
90:     End Try

100:    Dim dcSourceCmd As OleDbCommand = New OleDbCommand(OldSQL, dcSource)
110:    Dim drSource As OleDbDataReader = dcSourceCmd.ExecuteReader()

120:    If drSource.IsClosed Then

140:    ElseIf IsNothing(drSource) Then

150:        Exit Sub

        Else

160:        If drSource.HasRows Then


                Dim dcDest As OleDbConnection
                Dim daDest As OleDbDataAdapter
                Dim dataDest As DataSet
                Dim drDest As DataRow

                Dim dcdestcmd As OleDbCommand

170:            dcDest = New OleDbConnection(strDestCon)
171:            dcdestcmd = New OleDbCommand(NewSQL, dcDest)
172:            dcdestcmd.CommandTimeout = 30
180:            daDest = New OleDbDataAdapter()
190:            daDest.SelectCommand = dcdestcmd
200:            dcDest.Open()
210:            dataDest = New DataSet()
220:            daDest.Fill(dataDest, NewTable)

225:            While (drSource.Read())

235:                drDest = dataDest.Tables(NewTable).NewRow()

241:                drDest.BeginEdit()


                    ' The folder link is stored as text here, so NewID 42 is written as "42".
                    drDest("FolderUID") = NewID.ToString

                    ' Mid from position 1 keeps at most 50 characters, so a 70-character
                    ' description loses its last 20.
                    If Not IsDBNull(drSource("Description")) Then drDest("Description") = Mid(drSource("Description"), 1, 50)
                    If Not IsDBNull(drSource("RTF")) Then


                        ' InStr returns the 1-based position of rtf1 or 0, so any match counts as
                        ' True and marks the text as inline rich text; any other non-null RTF
                        ' value gets DocType 2.
                        If InStr(drSource("RTF"), "rtf1") Then
                            drDest("DocType") = 0 'rtf
                        Else
                            drDest("DocType") = 2 'remote
                        End If

                    End If

                    ' DocLink is copied even when RTF is null, in which case the null is carried
                    ' over and DocType stays unset.
                    drDest("DocLink") = drSource("RTF")

                    ' A picture overrides the RTF checks above: DocType becomes 1, DocLink becomes
                    ' the placeholder message and the picture data itself is copied, whereas
                    ' ImportDocs drops it.
                    If Not IsDBNull(drSource("Picture")) Then
                        drDest("DocType") = 1
                        drDest("DocLink") = "Sorry, but image document could not be imported."
                        drDest("Picture") = drSource("Picture")
                    End If

                    drDest.EndEdit()

                    dataDest.Tables(NewTable).Rows.Add(drDest)

                    ' Saving after every row pushes each procedure as soon as it is added instead
                    ' of batching the group.
                    ACCSave(dataDest, daDest, NewTable)

                End While
                dcDest.Close()

            End If

            'close reader
            drSource.Close()
        End If
        ' The source connection is closed on every path that gets past the open, whether or not
        ' any rows were found.
        dcSource.Close()

    End Sub

End Module
