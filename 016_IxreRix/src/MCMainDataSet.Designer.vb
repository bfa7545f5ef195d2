''' <summary>
''' The main database's tables that the issues module writes: EquipLog (asset history), filled and
''' saved through a data adapter on the main database.
''' </summary>
Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "MCMainDataSet"
        Dim t As New DataTable("EquipLog")
        Dim id As DataColumn = t.Columns.Add("LogID", GetType(Integer))
        id.AutoIncrement = True
        id.AutoIncrementSeed = -1
        id.AutoIncrementStep = -1
        t.Columns.Add("EquipCnt", GetType(Integer))
        t.Columns.Add("Entry", GetType(String))
        t.Columns.Add("Details", GetType(String))
        t.Columns.Add("LogType", GetType(String))
        t.Columns.Add("ParentID", GetType(Integer))
        t.Columns.Add("LogDate", GetType(Date))
        t.Columns.Add("EquipID", GetType(Integer))
        t.Columns.Add("AssetID", GetType(Integer))
        t.Columns.Add("Date", GetType(Date))
        t.PrimaryKey = New DataColumn() {id}
        Me.Tables.Add(t)
    End Sub
End Class
