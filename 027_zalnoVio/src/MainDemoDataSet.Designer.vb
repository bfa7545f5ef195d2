Option Strict Off
Option Explicit On

''' <summary>
''' Typed DataSet of the mechanic picker: the Employees table of the main database. The columns the
''' form binds to are listed; Fill adds the others from the database.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>
Partial Public Class MainDemoDataSet
    Inherits Global.System.Data.DataSet

    Private tableEmployees As Global.System.Data.DataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "MainDemoDataSet"
        Me.tableEmployees = New Global.System.Data.DataTable("Employees")
        Dim key As Global.System.Data.DataColumn = Me.tableEmployees.Columns.Add("EmployID", GetType(Integer))
        key.AutoIncrement = True
        key.AutoIncrementSeed = -1
        key.AutoIncrementStep = -1
        Me.tableEmployees.PrimaryKey = New Global.System.Data.DataColumn() {key}
        For Each name As String In New String() {"Name", "Title", "MobilePhone", "EmgContact", "EmgPhone", "Reference", "Crew", "PayRate", "EMail", "OfficePhone", "OfficeExt"}
            Me.tableEmployees.Columns.Add(name, GetType(String))
        Next
        Me.tableEmployees.Columns.Add("Inactive", GetType(Short))
        MyBase.Tables.Add(Me.tableEmployees)
    End Sub

    Public ReadOnly Property Employees() As Global.System.Data.DataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property
End Class
