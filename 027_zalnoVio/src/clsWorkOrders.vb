Imports System.Data.OleDb

''' <summary>
''' Work order calls other parts make: marking a work order as sent, and the wizard that creates
''' a work order from a description and tasks (edited in frmEditProcedure) and, when asked, a
''' mechanic picked in frmSelMechanic.
''' </summary>
Public Class clsWorkOrders

    ''' <summary>Sets the Yes/No field FieldName (e.g. AutoEmailSent) of work order WorkID to True.</summary>
    Public Sub UpdateSentWO(ByVal WorkID As Integer, ByVal FieldName As String, ByVal strWOConnect As String)
        Dim cnWork As New OleDbConnection(strWOConnect)
        Try
            cnWork.Open()
            Dim cmd As New OleDbCommand("UPDATE WorkOrders SET [" & FieldName & "] = ? WHERE UniqueID = ?", cnWork)
            cmd.Parameters.AddWithValue("@Sent", True)
            cmd.Parameters.AddWithValue("@UniqueID", WorkID)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Sent Work Order", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnWork.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Creates a work order: the description and tasks are shown for editing in frmEditProcedure;
    ''' with SelectMechanic the mechanic is picked in frmSelMechanic (Assign1). The new work order
    ''' is a new request of the standard work order type, or of the planned maintenance type when
    ''' IsPM, starting today, with the next task ID from WOSettings. Returns 1 and the new UniqueID
    ''' in NewWorkID, or 0 when cancelled.
    ''' </summary>
    Public Function ShowWOWizard(ByVal strWOConnect As String, ByVal strMainConnect As String, ByVal SelectMechanic As Boolean,
                                 ByRef NewWorkID As Integer, ByVal IsPM As Boolean,
                                 ByVal Description As String, ByVal Tasks As String) As Short
        ShowWOWizard = 0

        Dim frmEdit As New frmEditProcedure
        frmEdit.txtDescription.Text = Description
        frmEdit.txtTasks.Text = Tasks
        If frmEdit.ShowDialog() <> DialogResult.OK Then Return 0

        Dim Mechanic As Object = DBNull.Value
        If SelectMechanic Then
            My.Settings("MainDemoConnectionString") = strMainConnect
            My.Settings("MCWorkConnectionString") = strWOConnect
            Dim frmMech As New frmSelMechanic
            If frmMech.ShowDialog() <> DialogResult.OK Then Return 0
            If frmMech.bsEmployees.Current IsNot Nothing Then Mechanic = CType(frmMech.bsEmployees.Current, DataRowView).Item("EmployID")
        End If

        Dim cnWork As New OleDbConnection(strWOConnect)
        Try
            cnWork.Open()
            ' Task ID "yyMM-N" from WOSettings.NextWO, which then moves on by one.
            Dim NextWO As Integer = 1
            Dim cmdNext As New OleDbCommand("SELECT NextWO FROM WOSettings", cnWork)
            Dim objNext As Object = cmdNext.ExecuteScalar()
            If objNext IsNot Nothing AndAlso Not IsDBNull(objNext) Then NextWO = CInt(objNext)
            Dim cmdStep As New OleDbCommand("UPDATE WOSettings SET NextWO = ?", cnWork)
            cmdStep.Parameters.AddWithValue("@NextWO", NextWO + 1)
            cmdStep.ExecuteNonQuery()

            Dim cmd As New OleDbCommand("INSERT INTO WorkOrders (TaskID, WOType, Status, Subject, Comments1, StartDate, DateCreated, Assign1) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", cnWork)
            cmd.Parameters.AddWithValue("@TaskID", Format(Now, "yyMM") & "-" & NextWO.ToString)
            cmd.Parameters.AddWithValue("@WOType", If(IsPM, 0, 9))
            cmd.Parameters.AddWithValue("@Status", 0)
            cmd.Parameters.AddWithValue("@Subject", Left(frmEdit.txtDescription.Text, 255))
            cmd.Parameters.AddWithValue("@Comments1", frmEdit.txtTasks.Text)
            cmd.Parameters.AddWithValue("@StartDate", Today)
            cmd.Parameters.AddWithValue("@DateCreated", Now)
            cmd.Parameters.AddWithValue("@Assign1", Mechanic)
            cmd.ExecuteNonQuery()
            NewWorkID = CInt(New OleDbCommand("SELECT @@IDENTITY", cnWork).ExecuteScalar())
            ShowWOWizard = 1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create Work Order", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnWork.Close()
            frmEdit.Dispose()
        End Try
    End Function

End Class
