Option Strict Off
Option Explicit On

' The main database tables the Safety module writes through its own adapters (EquipLog).
' Columns a table does not list here are added by Fill from the database.
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "MCMainDataSet"
        Dim tableEquipLog As New Global.System.Data.DataTable("EquipLog")
        Dim keyEquipLog As Global.System.Data.DataColumn = tableEquipLog.Columns.Add("LogID", GetType(Integer))
        keyEquipLog.AutoIncrement = True
        keyEquipLog.AutoIncrementSeed = -1
        keyEquipLog.AutoIncrementStep = -1
        tableEquipLog.PrimaryKey = New Global.System.Data.DataColumn() {keyEquipLog}
        tableEquipLog.Columns.Add("EquipCnt", GetType(Integer))
        tableEquipLog.Columns.Add("Entry", GetType(String))
        tableEquipLog.Columns.Add("Details", GetType(String))
        tableEquipLog.Columns.Add("LogType", GetType(String))
        tableEquipLog.Columns.Add("ParentID", GetType(Integer))
        tableEquipLog.Columns.Add("LogDate", GetType(Date))
        tableEquipLog.Columns.Add("EquipID", GetType(Integer))
        tableEquipLog.Columns.Add("AssetID", GetType(Integer))
        tableEquipLog.Columns.Add("Date", GetType(Date))
        MyBase.Tables.Add(tableEquipLog)
    End Sub
End Class
