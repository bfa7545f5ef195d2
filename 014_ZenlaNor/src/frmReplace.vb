Imports DevExpress.Utils
Imports System.Windows.Forms
Imports System.ComponentModel.Design
Imports System
Imports System.Math
Imports System.Convert
Imports System.Type
Imports System.Linq
Imports DevExpress
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.Data
Imports FarPoint.Win

Imports System.Data.OleDb

Public Class frmReplace
    ''' <summary>
    ''' Table name stored by LoadandConnect and placed into the UPDATE statement built in
    ''' btnAccept_Click.
    ''' </summary>
    Private TbleName As String
    ''' <summary>
    ''' OLE DB connection string stored by LoadandConnect; each update opens its own connection from
    ''' it.
    ''' </summary>
    Private strConn As String
    ''' <summary>
    ''' Must run before the Accept button is used, because btnAccept_Click and PerfomUpdate read the
    ''' table name and connection string it stores.
    ''' </summary>
    Public Sub LoadandConnect(ByVal strConnection As String, ByVal strTableName As String)
        GetFields(strTableName, strConnection, Me.cboColumns, True)
        TbleName = strTableName
        strConn = strConnection

    End Sub

    Private Sub frmReplace_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Dim strQuery As String
        Dim Col As String
        Dim sUpdate As String
        Col = Me.cboColumns.Text
        strQuery = "UPDATE WorkOrders SET WOType = @WOType "
        strQuery += "WHERE (Generated <> 'True') AND (RecurranceInfo = 'None') AND (WOType < '5')"
        ' The column, new value and old value are joined as typed, so table Parts, column Qty, new
        ' 5, old 3 gives "UPDATE Parts SET Qty = 5 WHERE Qty = 3"; text values need their own
        ' quotes in the boxes.
        sUpdate = "UPDATE " & TbleName & " SET " & Col & " = " & Me.txtNewText.Text
        sUpdate += " WHERE " & Col & " = " & Me.txtOldText.Text
        PerfomUpdate(sUpdate)

        ' OK is returned even when the update failed, since PerfomUpdate reports errors in its own
        ' message box and returns no status.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Hide()


    End Sub
    Private Sub DoUpdate(ByVal UPDateSQL As String)
        ' Any runtime error jumps to CDError, which shows the error description together with the
        ' SQL that was run.
        On Error GoTo CDError
        Dim sSQL As String
        Dim strMessage As String
        Dim cn As OleDbConnection
        Dim strSQL As String

        sSQL = "SELECT * FROM " & cboColumns.Text
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sSQL, strConn)

        cn = New OleDbConnection(strConn)
        strSQL = UPDateSQL

        Using cnUpdate As New OleDbConnection(strConn)
            Dim cmd As New OleDbCommand(strSQL, cnUpdate)
            cnUpdate.Open()
            Dim nRet As Integer = cmd.ExecuteNonQuery()
            strMessage = "There were " & nRet.ToString & " row affected"
        End Using
        Exit Sub
CDError:
        Dim strError As String = "Could not update."
        Dim s As Int16 = MessageBox.Show(strError & vbCrLf & vbCrLf & Err.Description + vbCrLf + vbCrLf + UPDateSQL, "Change Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Runs one statement on a new connection; the affected row count is not passed back, and only
    ''' OleDbException is caught here, so other exceptions reach the caller.
    ''' </summary>
    Private Sub PerfomUpdate(ByVal UPDateSQL As String)

        Dim Connection As OleDbConnection = New OleDbConnection(strConn)
        Dim Command As OleDbCommand = Connection.CreateCommand()

        Try
            Connection.Open()
            Command.CommandText = UPDateSQL

            Dim Rows As Integer = Command.ExecuteNonQuery()

        Catch ex As OleDbException
            Dim strError = "Could not update." & vbCrLf & vbCrLf

            Dim s As Int16 = MessageBox.Show(strError & ex.Message + vbCrLf + vbCrLf + UPDateSQL, "Change Data", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Runs whether or not Open succeeded, so the connection is always closed.
            Connection.Close()
        End Try

    End Sub

End Class
