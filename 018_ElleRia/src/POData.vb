Imports System.Data.OleDb

''' <summary>
''' Data access of the Purchasing module: the two connection strings (main database and purchase
''' database, loaded by GetMCSet), readers on them, saving of filled DataSets and the deletes the
''' screens call.
''' </summary>
Public Module POData

    Public Function MainConnect() As String
        GetMCSet()
        Return connMain
    End Function

    Public Function POConnect() As String
        GetMCSet()
        Return connBuy
    End Function

    Private Function OpenReader(ByVal strConn As String, ByVal strSql As String, Optional ByVal values() As Object = Nothing) As OleDbDataReader
        If Trim(strSql) = "" Then
            MessageBox.Show("Bad SQL statement. Could not retreive information." & vbCrLf & vbCrLf & strSql, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Dim oleConnect As New OleDbConnection(strConn)
        Try
            oleConnect.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
        Dim sqlcomm As New OleDbCommand(strSql, oleConnect)
        If values IsNot Nothing Then
            For Each v As Object In values
                sqlcomm.Parameters.AddWithValue("@p", v)
            Next
        End If
        ' The connection closes with the reader.
        Return sqlcomm.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    Public Function PODataReader(ByVal strSql As String) As OleDbDataReader
        Return OpenReader(POConnect(), strSql)
    End Function

    Public Function MainDataReader(ByVal strSql As String, ByVal ParamArray values() As Object) As OleDbDataReader
        Return OpenReader(MainConnect(), strSql, values)
    End Function

    ''' <summary>
    ''' Reader for a report on the purchase database; Nothing (after a message unless HideFeedback)
    ''' when the statement fails or returns no rows.
    ''' </summary>
    Public Function rptPODataReader(ByVal rptSql As String, Optional ByVal HideFeedback As Boolean = False) As OleDbDataReader
        Dim repReader As OleDbDataReader
        Try
            repReader = PODataReader(rptSql)
            If repReader.HasRows = False Then
                If Not HideFeedback Then MessageBox.Show("Insufficient data available to create the report. Action aborted", "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
                repReader.Close()
                Return Nothing
            End If
        Catch ex As Exception
            If Not HideFeedback Then MsgBox(ex.Message & vbCrLf & vbCrLf & rptSql)
            Return Nothing
        End Try
        Return repReader
    End Function

    ''' <summary>Restarts the counter of a purchase-database table after its highest value.</summary>
    Public Sub ResetAuto(ByVal tblName As String, ByVal fldName As String)
        zalsaRex.modLookups.AutoReset(POConnect(), tblName, fldName)
    End Sub

    Private Function ExecutePO(ByVal strSql As String, ByVal ID As Integer) As Boolean
        Try
            Using cn As New OleDbConnection(POConnect())
                cn.Open()
                Using cmd As New OleDbCommand(strSql, cn)
                    cmd.Parameters.AddWithValue("ID", ID)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>Deletes a purchase document with its items, attachments and special fields.</summary>
    Public Sub DeleteRecord(ByVal POuid As Integer)
        ExecutePO("DELETE FROM POItems WHERE PO_ID = ?", POuid)
        ExecutePO("DELETE FROM Attachments WHERE ParentID = ?", POuid)
        ExecutePO("DELETE FROM Special WHERE ModuleNo = 5000 AND ParentID = ?", POuid)
        ExecutePO("DELETE FROM Purchase WHERE UniqueID = ?", POuid)
    End Sub

    ''' <summary>Deletes a blanket PO; its child POs are released (BlanketCnt -1, IsBlanket False).</summary>
    Public Sub DeleteBlanketPO(ByVal BlanketID As Integer)
        ExecutePO("UPDATE Purchase SET BlanketCnt = -1, IsBlanket = False WHERE BlanketCnt = ?", BlanketID)
        ExecutePO("DELETE FROM BlanketPO WHERE BlanketCnt = ?", BlanketID)
    End Sub

    Public Function DeleteAttachment(ByVal AttachID As Integer) As Boolean
        Return ExecutePO("DELETE FROM Attachments WHERE AttachID = ?", AttachID)
    End Function

    ''' <summary>
    ''' Saves the pending changes of ds.Tables(tblName) through da with commands from a command
    ''' builder. True when the update finished without error.
    ''' </summary>
    Public Function SQLSave(ByVal ds As DataSet, ByVal da As OleDbDataAdapter, ByVal tblName As String) As Boolean
        Try
            Dim ocSave As New OleDbCommandBuilder(da)
            da.UpdateCommand = ocSave.GetUpdateCommand()
            da.InsertCommand = ocSave.GetInsertCommand()
            da.DeleteCommand = ocSave.GetDeleteCommand()
            da.Update(ds, tblName)
            ds.AcceptChanges()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>As SQLSave, with a message when the save fails.</summary>
    Public Function ACCSave(ByVal ds As DataSet, ByVal da As OleDbDataAdapter, ByVal tblName As String) As Boolean
        If SQLSave(ds, da, tblName) Then Return True
        MessageBox.Show("The changes to " & tblName & " could not be saved.", "Save Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return False
    End Function

End Module
