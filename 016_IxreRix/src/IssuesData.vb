''' <summary>
''' Data-access helpers of the issues module: the connection strings read by GetMCSet, readers on the
''' issues, main and work-order databases, and the AutoNumber reset of a table.
''' </summary>
Module IssuesData

    Public Function IssuesConnect() As String
        IssuesConnect = connIssues
    End Function
    Public Function WOConnect() As String
        WOConnect = connWork
    End Function
    Public Function MainConnect() As String
        MainConnect = connMain
    End Function

    Private IssueAssignForm As BellaVel.frmIssueAssign
    ''' <summary>
    ''' The pick-list dialog of 019 (one copy) as this module's callers use it, like a form's default
    ''' instance: made anew once disposed, and working on the issues database's IssueAssign list.
    ''' </summary>
    Public ReadOnly Property frmIssueAssign As BellaVel.frmIssueAssign
        Get
            If IssueAssignForm Is Nothing OrElse IssueAssignForm.IsDisposed Then
                IssueAssignForm = New BellaVel.frmIssueAssign
                IssueAssignForm.taIssueAssign.ListTable = "IssueAssign"
                IssueAssignForm.taIssueAssign.ListConnect = IssuesConnect()
            End If
            Return IssueAssignForm
        End Get
    End Property

    Public Function IssuesDataReader(ByVal strSql As String) As OleDb.OleDbDataReader
        Return OpenReader(IssuesConnect(), strSql)
    End Function
    Public Function WODataReader(ByVal strSql As String) As OleDb.OleDbDataReader
        Return OpenReader(WOConnect(), strSql)
    End Function

    ''' <summary>
    ''' Opens a reader whose connection stays open for it; Nothing (after a message) when it fails.
    ''' </summary>
    Private Function OpenReader(ByVal strConnect As String, ByVal strSql As String) As OleDb.OleDbDataReader
        OpenReader = Nothing
        Dim accessConnection As New OleDb.OleDbConnection(strConnect)
        Try
            accessConnection.Open()
            Dim accessCommand As New OleDb.OleDbCommand(strSql, accessConnection)
            OpenReader = accessCommand.ExecuteReader()
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & strSql, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Restarts the AutoNumber of the Issues table after its highest IssueID.
    ''' </summary>
    Public Sub ResetAuto()
        AutoNoReset(connIssues, "Issues", "IssueID")
    End Sub

    ''' <summary>
    ''' Restarts the AutoNumber of tblName.fldName one after its highest value, through drabeRex's
    ''' AutoNoReset.
    ''' </summary>
    Public Sub AutoNoReset(ByVal strConn As String, ByVal tblName As String, ByVal fldName As String)
        drabeRex.modTreeView.AutoNoReset(strConn, tblName, fldName)
    End Sub

    ''' <summary>
    ''' Total cost of a work order's parts: QtyUsed (or QtyNeed) of each WOParts row times the part's
    ''' current UnitPrice in Inventory.
    ''' </summary>
    Public Function WOPartsCosts(ByVal WorkUid As Integer, Optional ByVal UseActual As Boolean = True) As Double
        WOPartsCosts = 0
        If WorkUid < 0 Then Exit Function
        Dim qtyField As String = If(UseActual, "QtyUsed", "QtyNeed")
        Dim rs As OleDb.OleDbDataReader = WODataReader("SELECT * FROM WOParts WHERE WorkID = " & WorkUid.ToString)
        If rs Is Nothing Then Exit Function
        While rs.Read
            If IsDBNull(rs(qtyField)) OrElse IsDBNull(rs("PartID")) Then Continue While
            Using cn As New OleDb.OleDbConnection(MainConnect())
                cn.Open()
                Dim price As Object = New OleDb.OleDbCommand("SELECT UnitPrice FROM Inventory WHERE PartCnt = " & CInt(rs("PartID")).ToString, cn).ExecuteScalar()
                If price IsNot Nothing AndAlso Not IsDBNull(price) Then WOPartsCosts += CDbl(rs(qtyField)) * CDbl(price)
            End Using
        End While
        rs.Close()
    End Function

End Module
