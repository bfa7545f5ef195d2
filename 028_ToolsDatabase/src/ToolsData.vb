Imports System.Data.OleDb
Imports zalsaRex

''' <summary>
''' The Tools program's data module: the main database connection (read by GetMCSet), readers for
''' the reports, and the deletes the form hands on.
''' </summary>
Module ToolsData

    Function MainConnect() As String
        Return connMain
    End Function

    Function MainDataReader(ByVal strSql As String) As OleDbDataReader
        If Trim(strSql) = "" Then
            MessageBox.Show("Bad SQL statement. Could not retreive information." & vbCrLf & vbCrLf & strSql, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Dim oleMainConnect As New OleDbConnection(MainConnect())
        Try
            oleMainConnect.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try

        ' The connection closes with the reader.
        Dim sqlcomm As New OleDbCommand(strSql, oleMainConnect)
        Return sqlcomm.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    ''' <summary>
    ''' A reader for a report, or Nothing (after a message unless HideFeedback) when the SQL fails
    ''' or returns no rows.
    ''' </summary>
    Function rptMainDataReader(ByVal rptSql As String, Optional ByVal HideFeedback As Boolean = False) As OleDbDataReader
        Dim repReader As OleDbDataReader
        Try
            repReader = MainDataReader(rptSql)
            If repReader.HasRows = False Then
                If Not HideFeedback Then
                    MessageBox.Show("Insufficient data available to create the report. Action aborted", "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                repReader.Close()
                Return Nothing
            End If
        Catch ex As Exception
            If Not HideFeedback Then MsgBox(ex.Message & vbCrLf & vbCrLf & rptSql)
            Return Nothing
        End Try
        Return repReader
    End Function

    Private Function ExecuteDelete(ByVal strSql As String, ByVal ParamArray values() As Object) As Integer
        Using cn As New OleDbConnection(MainConnect())
            cn.Open()
            Dim cmd As New OleDbCommand(strSql, cn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString, values(i))
            Next
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Deletes what belongs to the tool: its checkout history, inspections and special fields
    ''' (module 6000). The tool's own row goes with the form's next post or save.
    ''' </summary>
    Sub DeleteTool(ByVal ToolID As Integer)
        ExecuteDelete("DELETE FROM Checkout WHERE ToolID = ?", ToolID)
        ExecuteDelete("DELETE FROM ToolInspect WHERE ToolID = ?", ToolID)
        ExecuteDelete("DELETE FROM Special WHERE ParentID = ? AND ModuleNo = 6000", ToolID)
    End Sub

    ''' <summary>The tool's checkouts returned from the first day to the last, both whole.</summary>
    Sub DelRange_Checkouts(ByVal ToolID As Integer, ByVal StartDate As Date, ByVal EndDate As Date)
        ExecuteDelete("DELETE FROM Checkout WHERE ToolID = ? AND DateIn >= ? AND DateIn < ?", ToolID, StartDate.Date, EndDate.Date.AddDays(1))
    End Sub

    ''' <summary>The tool's inspections from the first day to the last, both whole.</summary>
    Sub DelRange_Inspections(ByVal ToolID As Integer, ByVal StartDate As Date, ByVal EndDate As Date)
        ExecuteDelete("DELETE FROM ToolInspect WHERE ToolID = ? AND recDate >= ? AND recDate < ?", ToolID, StartDate.Date, EndDate.Date.AddDays(1))
    End Sub

End Module
