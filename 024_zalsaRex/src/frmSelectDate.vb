''' <summary>
''' Picks one day on MonthCalendar1; the caller reads SelectionStart after OK.
''' </summary>
Public Class frmSelectDate

    Private Sub MonthCalendar1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
