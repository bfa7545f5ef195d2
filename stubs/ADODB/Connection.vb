' Stand-in for ADODB.Connection (COM class 00000514-0000-0010-8000-00AA006D2EA4): opens a Jet
' connection string on the Jet stand-in and answers OpenSchema's Jet user roster.
Imports System.Data.OleDb

Namespace ADODB

    <Runtime.InteropServices.Guid("00000514-0000-0010-8000-00AA006D2EA4")>
    <Runtime.InteropServices.ProgId("ADODB.Connection")>
    Public Class Connection

        Private _conn As OleDbConnection

        Public Property ConnectionString As String = ""

        Public Sub Open(Optional ConnectionString As String = "", Optional UserID As String = "", Optional Password As String = "", Optional Options As Integer = -1)
            If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
            _conn = New OleDbConnection(Me.ConnectionString)
            _conn.Open()
        End Sub

        Public Sub Close()
            If _conn IsNot Nothing Then _conn.Close()
            _conn = Nothing
        End Sub

        ''' <summary>adSchemaProviderSpecific with the Jet user-roster id gives one row per connected
        ''' computer: COMPUTER_NAME, LOGIN_NAME, CONNECTED, SUSPECTED_STATE. A SQLite file keeps no
        ''' roster, so the row is this computer.</summary>
        Public Function OpenSchema(Schema As SchemaEnum, Optional Restrictions As Object = Nothing, Optional SchemaID As Object = Nothing) As Recordset
            If _conn Is Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
            Dim dt As New DataTable()
            dt.Columns.Add("COMPUTER_NAME", GetType(String))
            dt.Columns.Add("LOGIN_NAME", GetType(String))
            dt.Columns.Add("CONNECTED", GetType(Boolean))
            dt.Columns.Add("SUSPECTED_STATE", GetType(Object))
            dt.Rows.Add(Environment.MachineName, "Admin", True, DBNull.Value)
            Return New Recordset(dt)
        End Function

    End Class

End Namespace
