' Collects options for a training report and turns them into an SQL query string. The accept
' handler checks that a title was entered, then builds a SELECT on the Training table with an
' optional renewal-date range, an optional exact description and a sort order. It returns the
' query through Tag with DialogResult OK and hides the form rather than closing it, so the caller
' can still read Tag. The two date pickers start at today and are kept in order by moving the end
' date forward.
Imports System.Windows.Forms
Imports zalsaRex.clsLookups
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base

Public Class frmRptTraining
  Private Sub btnSelectDescription_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectDescription.Click
    Dim obj As New zalsaRex.clsLookups, ans As Integer

    ' Only a return value of 1 copies qwkText into the description box; any other result leaves it
    ' unchanged.
    ans = obj.ShowQuick(HRData.MainConnect(), zalsaRex.clsLookups.Quick_Type.Train_Desc, "Training Courses", False, False)
    If ans = 1 Then
      Me.txtDescription.Text = obj.qwkText
    End If

    obj = Nothing
  End Sub

  Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click
    Dim FilterText As String, DateFrom As String, DateTo As String

    If Trim$(txtReportTitle.Text) = "" Then
      MessageBox.Show("You must provide a title for your report.", _
        "No Title", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Exit Sub
    End If

    ' Build individual filters:
    FilterText = "SELECT * FROM Training WHERE Date > #1/1/1900# "

    ' If using all dates, skip the next block of code:
    If Not ckUasAllDates.Checked Then
      ' If not, we need to apply the proper filter:
      DateFrom = Format(dateStart.EditValue, "MM\/dd\/yyyy")
      DateTo = Format(dateEnd.EditValue, "MM\/dd\/yyyy")
      ' This branch replaces the whole string, dropping the 1900 floor, and filters on RenewDate
      ' rather than Date; each piece ends in a space so the AND and ORDER BY clauses can be
      ' appended.
      FilterText = "SELECT * FROM Training "
      FilterText += String.Format("WHERE RenewDate >= #{0}# AND RenewDate <= #{1}# ", DateFrom, DateTo)
    End If

    ' Add description if not using all:
    If Not ckUseAllDescriptions.Checked And Not Trim$(txtDescription.Text) = "" Then
      ' Single quotes are doubled so a description such as O'Neil stays inside the SQL literal.
      FilterText += "AND Description = '" + txtDescription.Text.Replace("'", "''") + "' "
    End If
    If cboSortby.Text = "Renewal Date" Then
      FilterText = FilterText + "ORDER BY RenewDate"
    ElseIf cboSortby.Text = "Description" Then
      FilterText += "ORDER BY Description, RenewDate"
    Else
      ' Any sort choice other than the two named ones falls back to ordering by Date.
      FilterText += "ORDER BY Date"
    End If

    Me.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Tag = FilterText
    Me.Hide()
  End Sub

  Private Sub ValidateDates()
    ' If either value cannot be read as a date, the error jumps to SkipCheck and nothing changes.
    On Error GoTo SkipCheck
    If CDate(DateValue(CStr(dateStart.EditValue))) > CDate(DateValue(CStr(dateEnd.EditValue))) Then
      ' For example, a start of 5/10 and an end of 5/3 sets the end to 5/10; this fires dateEnd's
      ' change event, which runs the check again and finds the dates equal.
      dateEnd.EditValue = dateStart.EditValue
    End If
SkipCheck:
  End Sub

  Private Sub dateStart_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dateStart.EditValueChanged
    ValidateDates()
  End Sub
  Private Sub dateEnd_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dateEnd.EditValueChanged
    ValidateDates()
  End Sub

  Private Sub frmRptTraining_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    ' With both dates at today, an untouched range matches only renewals dated today.
    dateStart.EditValue = Now
    dateEnd.EditValue = Now
  End Sub
End Class
