' Builds a SQL query over part movements joined with inventory from the filters the user picks,
' and hands it back to the caller rather than running it. The lookup buttons fill the account and
' part boxes, and the two "Use All" buttons reset them. btnSelect_Click adds one AND clause for
' each active filter, stores the query in the form's Tag, sets DialogResult to OK and hides the
' form. LoadandConnect optionally shows the grouping choices before the form is displayed.
Imports DevExpress.XtraEditors
Imports zalsaRex

Public Class frmMoveReport

    Private GroupBy As Boolean = False
    ''' <summary>
    ''' Cast to clsLookups.Quick_Type and passed to ShowQuick to pick which quick lookup lists
    ''' accounts.
    ''' </summary>
    Private Const Parts_Account As Short = 3030

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Dim strStart As String
        Dim strEnd As String

        ' Invariant yyyy-MM-dd formatting keeps the #...# date literals below the same whatever
        ' the machine's culture.
        strStart = CDate(dateStart.EditValue).ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)
        strEnd = CDate(dateEnd.EditValue).ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)
        ' Parts_Move.Account and Parts_Move.PartCnt get aliases so the caller can tell them apart
        ' from the joined Inventory columns.
        Dim strSelect As String = "SELECT Parts_Move.*, Parts_Move.Account as xAcct, Parts_Move.PartCnt as PartID, Inventory.PartCnt, Inventory.Description, Inventory.Reference,"
        strSelect &= "Inventory.PartNo, Inventory.MinLevel, Inventory.MaxLevel, Inventory.InstockQty, Inventory.Reorder,"
        strSelect &= " Inventory.UnitPrice, Inventory.PartCnt "
        strSelect &= "FROM Parts_Move INNER JOIN Inventory ON Parts_Move.PartCnt = Inventory.PartCnt "
        ' Starting WHERE with a fixed condition lets every optional filter below begin with AND.
        strSelect &= "WHERE Description <> 'MRTHALEEX' "

        ''Dates
        If ckUseAllDates.Checked = False Then
            ' Both bounds are inclusive.
            strSelect &= "AND ActDate >= #" & strStart & "# AND ActDate <= #" & strEnd & "# "
        End If

        ''Types
        If ckUseAllTypes.Checked = False Then
            strSelect += "AND ActivityType = '" & cboCheckoutReason.EditValue & "' "
        End If

        ''Item part number
        If txtPart.Text <> "Use All" Then
            ' Filters on the PartCnt held in Tag, not the displayed description; Tag is set only
            ' by btnSelPart.
            strSelect += "AND Inventory.PartCnt = " & Val(txtPart.Tag.ToString) & " "
        End If

        ''Account
        If txtAccount.Text <> "Use All" Then
            ' Apostrophes are doubled so an account name containing a quote stays inside the
            ' string literal.
            strSelect += "AND Account = '" & txtAccount.Text.Replace("'", "''") & "' "
        End If

        strSelect += "ORDER BY ActDate"

        ' Hide rather than Close keeps the form alive, so the caller can still read Tag after the
        ' dialog returns.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Tag = strSelect
        Me.Hide()
    End Sub

    Private Sub frmMoveReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim StartDate As Date = DateAdd("d", -30, Now)

        ' The default range is the last 30 days up to now.
        dateStart.EditValue = DateAdd("d", -30, Now)
        dateEnd.EditValue = Now

        cboCheckoutReason.SelectedIndex = 0
    End Sub

    Public Sub LoadandConnect(ByVal ShowGroupBy As Boolean)
        ''This sub is used to enable the combobox with grouping options
        ''if the report is being generated either by week or month summary data
        If ShowGroupBy = True Then
            DateSummarySorts()
        End If
    End Sub

    Private Sub btnAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccount.Click
        Dim ThisLookup As New zalsaRex.clsLookups

        ' A return of 1 means an entry was chosen; otherwise the account text is left unchanged.
        If ThisLookup.ShowQuick(PartsData.MainConnect, CType(Parts_Account, clsLookups.Quick_Type), "Accounts", False, False) = 1 Then
            txtAccount.Text = ThisLookup.qwkText
        End If
        ThisLookup = Nothing
    End Sub

    Private Sub btnUseAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseAll.Click
        txtAccount.Text = "Use All"
    End Sub

    Private Sub btnSelPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelPart.Click
        Dim ThisLookup As New zalsaRex.clsLookups

        If ThisLookup.ShowParts(PartsData.MainConnect, True, False, "") = 1 Then
            txtPart.Text = ThisLookup.recDescription
            ' btnSelect_Click filters on this ID rather than on the shown description.
            txtPart.Tag = ThisLookup.recUID
        End If
        ThisLookup = Nothing
    End Sub

    Private Sub btnPartUseAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPartUseAll.Click
        ' Tag is left as it was; the filter is skipped because btnSelect_Click checks the text.
        txtPart.Text = "Use All"
    End Sub

    Private Sub DateSummarySorts()
        lblGroupBy.Visible = True
        cboGroupBy.Visible = True

        With cboGroupBy.Properties.Items
            .Clear()
            .Add("No Grouping")
            .Add("Weeks")
            .Add("Months")
            .Add("Quarters")
            .Add("Years")
        End With
        ' The first item, "No Grouping", is the default.
        cboGroupBy.SelectedIndex = 0
    End Sub

End Class
