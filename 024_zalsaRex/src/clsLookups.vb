' Wraps modal pick-and-edit dialogs (parts, vendors, assets, employees, quick lists, dates,
' states, new parts) so that callers get the chosen record back in this object's public fields.
' Each Show method creates its form, passes it connection and mode settings, and shows it modally.
' On OK it copies columns from the form's current binding row, or values from its controls, into
' the rec*, qwkText or date fields, then disposes the form. Every Show method returns 1 for OK and
' 2 otherwise, and the fields are meaningful only after a 1. GetUserName is a separate, direct
' single-row query.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports selveZa

Public Class clsLookups
    ''' <summary>
    ''' All Show methods share these result fields, and a field is written only when its column is
    ''' not DBNull. A value from an earlier lookup therefore survives a later row that has DBNull in
    ''' that column, so use a new instance to start from the constructor defaults.
    ''' </summary>
    Public recUID As Integer
    Public recRef As String
    Public recName As String
    Public recCompany As String
    Public recDescription As String
    Public recPhone As String
    Public recEmail As String
    Public recMaker As String
    Public recAcct As String
    Public recPartNo As String
    Public recPartQty As Integer
    Public recPartCost As Double
    Public recPartUnitType As String
    Public recModel As String
    Public recState As String
    Public recFax As String
    Public recHireDate As String
    Public recTitle As String
    Public recCrew As String
    Public recAddress As String

    ''' <summary>
    ''' Written only by ShowQuick, from the QItem column.
    ''' </summary>
    Public qwkText As String

    Sub New()
        ' -1 stays in recUID until a dialog returns OK with a non-null key.
        recUID = -1
        recRef = ""
        recName = ""
        recCompany = ""
        recDescription = ""
        recPhone = ""
        recEmail = ""
        recMaker = ""
        recAcct = ""
        recPartNo = ""
        recPartQty = 0
        recPartCost = 0.0
        recPartUnitType = ""
        recModel = ""
        recState = ""
        recFax = ""
        recTitle = ""
        recCrew = ""
        recAddress = ""

        qwkText = ""

        ' DRAll is reset here as well as at its declaration, so a fresh instance always reports
        ' that "all dates" is not chosen.
        DRAll = False
    End Sub

    Function ShowParts(ByVal strConnect As String,
                       Optional ByVal bReadOnly As Boolean = False,
                       Optional ByVal bLookOnly As Boolean = False,
                       Optional ByVal DetailsUID As String = "") As Short
        ' Stays 2 for Cancel or any other dialog result; only OK turns it into 1.
        ShowParts = 2
        ' The connection string stays in the per-user registry under MC\Temp while the dialog is
        ' open. It is deleted after the dialog closes, whatever the result.
        SaveSetting("MC", "Temp", "Connect", strConnect)
        ' The form is opened with cConnString, which is copied from connMain after GetMCSet runs,
        ' not with strConnect directly.
        GetMCSet()
        cConnString = connMain
        Dim frmPL As New frmPartsLook
        frmPL.LoadandConnect(cConnString, bReadOnly, bLookOnly, DetailsUID)

        If frmPL.ShowDialog() = DialogResult.OK Then
            ShowParts = 1

            Dim drv As DataRowView

            ' The binding source's Current row is the row selected in the dialog when it closed
            ' with OK.
            drv = frmPL.bsInventory.Current

            If Not IsDBNull(drv("PartCnt")) Then recUID = drv("PartCnt")
            If Not IsDBNull(drv("Description")) Then recDescription = drv("Description")
            If Not IsDBNull(drv("Reference")) Then recRef = drv("Reference")
            If Not IsDBNull(drv("Manufacturer")) Then recMaker = drv("Manufacturer")
            If Not IsDBNull(drv("PartNo")) Then recPartNo = drv("PartNo")

        End If

        DeleteSetting("MC", "Temp", "Connect")
        frmPL.Dispose()
    End Function
    Function ShowVendors(ByVal strConnect As String,
                         Optional ByVal bReadOnly As Boolean = False,
                         Optional ByVal bLookOnly As Boolean = False) As Short
        ShowVendors = 2
        SaveSetting("MC", "Temp", "Connect", strConnect)
        GetMCSet()
        cConnString = connMain
        Dim frmVL As New frmVendors
        frmVL.LoadandConnect(cConnString, bReadOnly, bLookOnly)

        If frmVL.ShowDialog() = DialogResult.OK Then
            ShowVendors = 1

            Dim drv As DataRowView

            drv = frmVL.bsContacts.Current

            ' Company goes into both recDescription and recCompany, so a caller that reads
            ' recDescription after any lookup gets display text.
            If Not IsDBNull(drv("Company")) Then recDescription = drv("Company")
            If Not IsDBNull(drv("Company")) Then recCompany = drv("Company")
            If Not IsDBNull(drv("ContactCnt")) Then recUID = drv("ContactCnt")
            If Not IsDBNull(drv("ContactEmail")) Then recEmail = drv("ContactEmail")
            If Not IsDBNull(drv("BusinessPhone")) Then recPhone = drv("BusinessPhone")
            If Not IsDBNull(drv("Reference")) Then recRef = drv("Reference")
            If Not IsDBNull(drv("ContactName")) Then recName = drv("ContactName")
            If Not IsDBNull(drv("FaxNumber")) Then recFax = drv("FaxNumber")
            ' Address lines are joined with CRLF, and city, state and zip go on one line. For
            ' example, Address1 "A1", Address2 null, City "C", State "S", Zip "Z" gives "A1" CRLF
            ' "C, S Z" CRLF.
            If Not IsDBNull(drv("Address1")) Then recAddress = drv("Address1") + vbCrLf
            If Not IsDBNull(drv("Address2")) Then recAddress = recAddress + drv("Address2") + vbCrLf
            If Not IsDBNull(drv("City")) Then recAddress = recAddress + drv("City")
            If Not IsDBNull(drv("State")) Then recAddress = recAddress + ", " + drv("State")
            If Not IsDBNull(drv("Zip")) Then recAddress = recAddress + " " + drv("Zip")
            ' This trailing CRLF is appended on every OK, even when all address columns are null.
            recAddress = recAddress + vbCrLf

        End If

        DeleteSetting("MC", "Temp", "Connect")
        frmVL.Dispose()

    End Function
    Function ShowAssets(ByVal strConnect As String,
                        ByVal dialogReadOnly As Boolean,
                        Optional ByVal LookupOnly As Boolean = False,
                        Optional ByVal DetailsUID As String = "") As Short
        SaveSetting("MC", "Temp", "Connect", strConnect)
        GetMCSet()
        cConnString = connMain
        ShowAssets = 2
        Dim frmAL As New frmAssetsLook
        ' Unlike ShowParts, this form receives strConnect itself, while cConnString is still set
        ' from connMain.
        frmAL.LoadandConnect(strConnect, dialogReadOnly, LookupOnly, DetailsUID)
        If frmAL.ShowDialog() = DialogResult.OK Then
            Dim drv As DataRowView
            drv = frmAL.bsAssets.Current
            If Not IsDBNull(drv("Description")) Then recDescription = drv("Description")
            If Not IsDBNull(drv("EquipID")) Then recUID = drv("EquipID")
            If Not IsDBNull(drv("Reference")) Then recRef = drv("Reference")
            If Not IsDBNull(drv("Manufacturer")) Then recMaker = drv("Manufacturer")
            If Not IsDBNull(drv("ModelNo")) Then recModel = drv("ModelNo")
            ShowAssets = 1
        End If
        frmAL.Dispose()
        DeleteSetting("MC", "Temp", "Connect")
    End Function
    Function ShowEmployees(ByVal strConnect As String,
                           Optional ByVal bReadOnly As Boolean = False,
                           Optional ByVal bLookOnly As Boolean = False,
                           Optional ByVal DetailsUID As String = "") As Short
        ShowEmployees = 2
        ' cConnString is set from strConnect before GetMCSet runs, not from connMain as in the
        ' parts, vendor and asset lookups.
        cConnString = strConnect
        SaveSetting("MC", "Temp", "Connect", strConnect)
        GetMCSet()
        Dim frmEL As New frmEmployLook
        ' A blank or whitespace-only DetailsUID opens the full list with the connection and flags.
        ' Otherwise only LoadDetailsOnly is called, with the id and no connection string.
        If Trim(DetailsUID) = "" Then
            frmEL.LoadandConnect(strConnect, bReadOnly, bLookOnly)
        Else
            frmEL.LoadDetailsOnly(DetailsUID)
        End If

        If frmEL.ShowDialog() = DialogResult.OK Then
            ShowEmployees = 1

            Dim drv As DataRowView

            drv = frmEL.bsEmployees.Current

            If Not IsDBNull(drv("Name")) Then recName = drv("Name")
            If Not IsDBNull(drv("EmployID")) Then recUID = drv("EmployID")
            If Not IsDBNull(drv("Email")) Then recEmail = drv("Email")
            If Not IsDBNull(drv("OfficePhone")) Then recPhone = drv("OfficePhone")
            If Not IsDBNull(drv("Reference")) Then recRef = drv("Reference")
            If Not IsDBNull(drv("Crew")) Then recCrew = drv("Crew")
            If Not IsDBNull(drv("JobTitle")) Then recTitle = drv("JobTitle")
            ' HireDate is stored as a string, converted from whatever type the column holds.
            If Not IsDBNull(drv("HireDate")) Then recHireDate = drv("HireDate")
        End If
        DeleteSetting("MC", "Temp", "Connect")
        frmEL.Dispose()
    End Function
    Function ShowQuick(ByVal strConnect As String, _
                       ByVal QwkType As Quick_Type, _
                       Optional ByVal dTitle As String = "QuickAssign Selection", _
                       Optional ByVal UseUserFields As Boolean = False, _
                       Optional ByVal dReadOnly As Boolean = False) As Short
        ShowQuick = 2
        ' GetMCSet is not called here, and the form's LoadandConnect gets no connection string,
        ' only the list type, title and flags.
        cConnString = strConnect
        SaveSetting("MC", "Temp", "Connect", strConnect)
        Dim frmQL As New frmQuickLook
        ' QwkType is passed as-is, so the enum value picks the list the form is asked to load.
        frmQL.LoadandConnect(QwkType, dTitle, UseUserFields, dReadOnly)
        If frmQL.ShowDialog = DialogResult.OK Then
            Dim drv As DataRowView
            drv = frmQL.bsQuickAssign.Current
            If Not IsDBNull(drv("QItem")) Then qwkText = drv("QItem")
            ShowQuick = 1
        End If
        DeleteSetting("MC", "Temp", "Connect")
        frmQL.Dispose()
    End Function
    Function ShowDateRange(Optional ByVal ShowAllDates As Boolean = True, _
    Optional ByVal StartDate As String = "", Optional ByVal EndDate As String = "") As Short
        Dim frmDR As New frmDateRange
        Dim strCurrDate As String
        Dim strNow As String
        ShowDateRange = 2
        ' Both dates start at today's short-date text; the StartDate and EndDate arguments are not
        ' read.
        strCurrDate = FormatDateTime(Now, DateFormat.ShortDate)
        strNow = FormatDateTime(Now, DateFormat.ShortDate)
        ' When ShowAllDates is False the checkbox is hidden and left unchecked, so DRAll can only
        ' come back False.
        frmDR.ckUseAllDates.Visible = ShowAllDates
        frmDR.ckUseAllDates.Checked = False
        frmDR.dateStart.EditValue = strCurrDate
        frmDR.dateEnd.EditValue = strNow
        If frmDR.ShowDialog() = DialogResult.OK Then
            ShowDateRange = 1
            DRAll = False
            DRAll = frmDR.ckUseAllDates.Checked
            ' EditValue is converted to Date when stored, and the results land in the DR fields
            ' only on OK.
            DRStart = frmDR.dateStart.EditValue
            DREnd = frmDR.dateEnd.EditValue
        End If
        frmDR.Dispose()
    End Function
    Function ShowSelDate(Optional ByVal SelectedDate As String = "", _
    Optional ByVal DialogTitle As String = "Select Date") As Short
        Dim strDate As String
        Dim frmSD As frmSelectDate
        ShowSelDate = 2
        strDate = SelectedDate
        ' A blank SelectedDate means today. A non-blank string that DateValue cannot parse raises
        ' an exception before the dialog opens.
        If Trim(strDate) = "" Then strDate = FormatDateTime(Now, DateFormat.ShortDate)
        frmSD = New frmSelectDate
        frmSD.Text = DialogTitle
        frmSD.MonthCalendar1.SelectionStart = DateValue(strDate)
        frmSD.MonthCalendar1.SelectionEnd = DateValue(strDate)
        If frmSD.ShowDialog = DialogResult.OK Then
            ' SelectionStart is read because start and end were both set to the same single day.
            DateSelected = frmSD.MonthCalendar1.SelectionStart
            ShowSelDate = 1
        End If
        frmSD.Dispose()
    End Function
    Function ShowStates() As Short
        ShowStates = 2
        Dim frmST As New frmStates
        If frmST.ShowDialog = DialogResult.OK Then
            ' The chosen state is read from the form's Tag, converted to a string.
            recState = frmST.Tag
            ShowStates = 1
        End If
        frmST.Dispose()
    End Function
    Function ShowAddPart(ByVal strConnect As String,
                         Optional ByVal dialogReadOnly As Boolean = False,
                         Optional ByVal LookupOnly As Boolean = False) As Short
        SaveSetting("MC", "Temp", "Connect", strConnect)
        cConnString = strConnect
        ShowAddPart = 2
        Dim frmAP As New frmAddPart
        ' The form gets only the two flags; strConnect has already been stored in cConnString and
        ' the registry.
        frmAP.LoadandConnect(dialogReadOnly, LookupOnly)
        If frmAP.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The new part's key comes from the form's Tag, converted to Integer.
            recUID = frmAP.Tag
            recDescription = frmAP.txtPartDescription.Text
            recPartNo = frmAP.txtPartNumber.Text
            ' Val reads the leading number of the text and ignores the rest. For example, "12 ea"
            ' gives 12, and empty or non-numeric text gives 0.
            recPartQty = Val(frmAP.txtOrderQty.Text)
            recPartCost = Val(frmAP.txtUnitCost.Text)
            recAcct = frmAP.cboAccount.Text
            recPartUnitType = frmAP.cboPartUnitType.Text
            ShowAddPart = 1
        End If
        DeleteSetting("MC", "Temp", "Connect")
        frmAP.Dispose()
    End Function
    ''' <summary>
    ''' Codes passed to frmQuickLook.LoadandConnect through ShowQuick. The values are not contiguous
    ''' and not in order, so match members by name, not by position or range.
    ''' </summary>
    Enum Quick_Type As Integer
        Gen_Location = 10
        Gen_Class = 20
        Gen_Projects = 25
        Parts_Class = 3010
        Parts_Maker = 3015
        Parts_Location = 3020
        Parts_Storage = 3025
        Parts_Account = 3030
        Parts_UnitType = 3035
        Parts_User1 = 3040
        Parts_User2 = 3041
        Parts_User3 = 3042
        Parts_User4 = 3043
        Parts_User5 = 3044
        Parts_User6 = 3045
        Parts_User7 = 3046
        Parts_User8 = 3047
        Asset_Account = 4008
        Asset_Maker = 6602
        Asset_Special = 4012
        Asset_Building = 4014
        Asset_Room = 4016
        Asset_Ownership = 4017
        Asset_Use1 = 4018
        Asset_Use2 = 4020
        Asset_Use3 = 4022
        Asset_Use4 = 4024
        Asset_Use5 = 4026
        Asset_Use6 = 4028
        Asset_Use7 = 4030
        Asset_Use8 = 4032
        Asset_Use9 = 4033
        Asset_LeaseCo = 4034
        Sub_Group = 4036
        Sub_Use1 = 4038
        Sub_Use2 = 4040
        Sub_Use3 = 4042
        Sub_Use4 = 4044
        Sub_Use5 = 4046
        Sub_Use6 = 4048
        Sub_Use7 = 4050
        Sub_Use8 = 4052
        Sub_Use9 = 4054
        Sub_Use10 = 4056
        Sub_Name = 5058
        Trip_Purpose = 4060
        Trip_Design = 4062
        Trip_Project = 4064
        Prop_Class = 6610
        Pro_Maker = 6615
        Prop_Desc = 6620
        Prop_Vend = 6625
        Prop_Room = 6630
        Prop_Country = 6635
        Prop_Title = 6640
        Contact_Account = 6002
        Contact_Title = 6004
        Contact_User1 = 6006
        Contact_User2 = 6008
        Contact_User3 = 6010
        Contact_User4 = 6012
        Contact_User5 = 6014
        Contact_User6 = 6016
        Contact_User7 = 6018
        Contact_User8 = 6020
        Contact_Class = 6025
        Employ_Jobs = 8010
        Employ_Crew = 8020
        Employ_Dept = 8022
        Employ_Relation = 8024
        Employ_Clearance = 8026
        Employ_Level = 8028
        Employ_User1 = 8030
        Employ_User2 = 8031
        Employ_User3 = 8032
        Employ_User4 = 8033
        Employ_User5 = 8034
        Employ_User6 = 8035
        Employ_User7 = 8036
        Employ_User8 = 8038
        Employ_Pension = 8042
        Employ_FourK = 8044
        Employ_Credit = 8046
        Employ_Other = 8048
        Employ_Life = 8050
        Employ_Medical = 8052
        Employ_MedDep = 8054
        Employ_InsOther = 8056
        Employ_Schedule = 8058
        Train_Desc = 8200
        Train_Cert = 8202
        Train_Loc = 8204
        Tool_Location = 9002
        Tool_Class = 9004
        Tool_Storage = 9006
        Tool_Building = 9008
        Tool_Maker = 9010
        Tool_Model = 9012
        Tool_User1 = 9014
        Tool_User2 = 9016
        Tool_User3 = 9018
        Tool_User4 = 9020
        Tool_User5 = 9022
        Tool_User6 = 9024
        Tool_User7 = 9026
        Tool_User8 = 9028
        Tool_Inspect = 9940
    End Enum
    ''' <summary>
    ''' Returns "???" when UserID is blank, the connection cannot open, the command fails, no row
    ''' matches, or UserName is null. Only a failed open shows a message box.
    ''' </summary>
    Function GetUserName(ByVal strConnect As String, ByVal UserID As String) As String
        Dim strUserName As String = "???"
        If Trim(UserID) = "" Then Return strUserName
        ' OleDb binds "?" placeholders by position, so the parameter name added below is only a
        ' label.
        Dim dbSQL As String = "SELECT * FROM Users WHERE UserCnt = ?"
        Dim OleDbConn As New OleDbConnection(strConnect)
        Try
            OleDbConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return strUserName
        End Try
        Dim dbCurrent As New OleDbCommand(dbSQL, OleDbConn)
        ' UserID is sent as a string value and compared with UserCnt by the provider.
        dbCurrent.Parameters.AddWithValue("@UserCnt", UserID)
        Dim OleDbReader As OleDbDataReader
        Try
            OleDbReader = dbCurrent.ExecuteReader()
        Catch ex As Exception
            OleDbConn.Close()
            Return strUserName
        End Try

        ' Only the first matching row is read; further matches are ignored.
        If OleDbReader.HasRows Then
            OleDbReader.Read()
            If Not IsDBNull(OleDbReader("UserName")) Then strUserName = OleDbReader("UserName")
        End If

        OleDbReader.Close()
        OleDbConn.Close()
        Return strUserName
    End Function

    ''' <summary>
    ''' Date-range results from ShowDateRange and the single date from ShowSelDate. Each is written
    ''' only when its dialog returns OK, so earlier values persist after a cancel.
    ''' </summary>
    Public DRStart As Date
    Public DREnd As Date
    Public DRAll As Boolean = False
    Public DateSelected As Date

End Class
