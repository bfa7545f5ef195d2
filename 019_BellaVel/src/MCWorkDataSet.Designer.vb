Option Strict Off
Option Explicit On

' The work-order database tables the Safety module writes through its own adapters (WOSettings).
' Columns a table does not list here are added by Fill from the database.
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class MCWorkDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "MCWorkDataSet"
        Dim tableWOSettings As New Global.System.Data.DataTable("WOSettings")
        Dim keyWOSettings As Global.System.Data.DataColumn = tableWOSettings.Columns.Add("SettingsID", GetType(Integer))
        keyWOSettings.AutoIncrement = True
        keyWOSettings.AutoIncrementSeed = -1
        keyWOSettings.AutoIncrementStep = -1
        tableWOSettings.PrimaryKey = New Global.System.Data.DataColumn() {keyWOSettings}
        tableWOSettings.Columns.Add("NextWO", GetType(Integer))
        tableWOSettings.Columns.Add("DaysAdvance", GetType(Integer))
        tableWOSettings.Columns.Add("PMOpts", GetType(String))
        tableWOSettings.Columns.Add("WOOpts", GetType(String))
        tableWOSettings.Columns.Add("MiscOpts", GetType(String))
        tableWOSettings.Columns.Add("DefStart", GetType(String))
        tableWOSettings.Columns.Add("DefEnd", GetType(String))
        tableWOSettings.Columns.Add("PMControlNo", GetType(String))
        tableWOSettings.Columns.Add("WOControlNo", GetType(String))
        tableWOSettings.Columns.Add("User1", GetType(String))
        tableWOSettings.Columns.Add("User2", GetType(String))
        tableWOSettings.Columns.Add("User3", GetType(String))
        tableWOSettings.Columns.Add("User4", GetType(String))
        tableWOSettings.Columns.Add("PMComments", GetType(String))
        tableWOSettings.Columns.Add("PMUseComments", GetType(Boolean))
        tableWOSettings.Columns.Add("UseDefined", GetType(Boolean))
        tableWOSettings.Columns.Add("InServiceOnly", GetType(Boolean))
        tableWOSettings.Columns.Add("SkipWeekends", GetType(Boolean))
        tableWOSettings.Columns.Add("UseAudits", GetType(Boolean))
        tableWOSettings.Columns.Add("PM1", GetType(String))
        tableWOSettings.Columns.Add("PM2", GetType(String))
        tableWOSettings.Columns.Add("PM3", GetType(String))
        tableWOSettings.Columns.Add("PM4", GetType(String))
        tableWOSettings.Columns.Add("WO1", GetType(String))
        tableWOSettings.Columns.Add("WO2", GetType(String))
        tableWOSettings.Columns.Add("WO3", GetType(String))
        tableWOSettings.Columns.Add("WO4", GetType(String))
        tableWOSettings.Columns.Add("WO5", GetType(String))
        tableWOSettings.Columns.Add("WO6", GetType(String))
        tableWOSettings.Columns.Add("Contract1", GetType(String))
        tableWOSettings.Columns.Add("Contract2", GetType(String))
        tableWOSettings.Columns.Add("Contract3", GetType(String))
        tableWOSettings.Columns.Add("EmailNewTo", GetType(String))
        tableWOSettings.Columns.Add("colorPM1", GetType(Integer))
        tableWOSettings.Columns.Add("colorPM2", GetType(Integer))
        tableWOSettings.Columns.Add("colorPM3", GetType(Integer))
        tableWOSettings.Columns.Add("colorPM4", GetType(Integer))
        tableWOSettings.Columns.Add("colorWO1", GetType(Integer))
        tableWOSettings.Columns.Add("colorWO2", GetType(Integer))
        tableWOSettings.Columns.Add("colorWO3", GetType(Integer))
        tableWOSettings.Columns.Add("colorWO4", GetType(Integer))
        tableWOSettings.Columns.Add("colorWO5", GetType(Integer))
        tableWOSettings.Columns.Add("colorWO6", GetType(Integer))
        tableWOSettings.Columns.Add("colorContract1", GetType(Integer))
        tableWOSettings.Columns.Add("colorContract2", GetType(Integer))
        tableWOSettings.Columns.Add("colorContract3", GetType(Integer))
        tableWOSettings.Columns.Add("UseClassic", GetType(Boolean))
        tableWOSettings.Columns.Add("WOPartsLines", GetType(Short))
        tableWOSettings.Columns.Add("WOStepsLine", GetType(Short))
        tableWOSettings.Columns.Add("WOSignLines", GetType(Short))
        tableWOSettings.Columns.Add("PMPartsLines", GetType(Short))
        tableWOSettings.Columns.Add("PMStepsLines", GetType(Short))
        tableWOSettings.Columns.Add("PMSignLines", GetType(Short))
        tableWOSettings.Columns.Add("HeaderColor", GetType(Integer))
        MyBase.Tables.Add(tableWOSettings)
    End Sub
End Class
