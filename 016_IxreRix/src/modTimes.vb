''' <summary>
''' Time helpers of the issues module: down time kept as whole minutes, the time-of-day list of the
''' time combos, and the text of a time of day.
''' </summary>
Module modTimes

    Public Function timeFormat(ByVal dTime As Date) As String
        Return Format(dTime, "h:mm tt")
    End Function

    Sub FillComboTimes(ByVal ctrl As System.Windows.Forms.Control, Optional Interval As Integer = 30)
        If Interval <> 10 AndAlso Interval <> 15 AndAlso Interval <> 60 Then Interval = 30
        For x As Integer = 0 To (1440 \ Interval) - 1
            Dim mStr As String = timeFormat(Date.Today.AddMinutes(x * Interval))
            If TypeOf ctrl Is System.Windows.Forms.ComboBox Then
                DirectCast(ctrl, System.Windows.Forms.ComboBox).Items.Add(mStr)
            ElseIf TypeOf ctrl Is DevExpress.XtraEditors.ComboBoxEdit Then
                DirectCast(ctrl, DevExpress.XtraEditors.ComboBoxEdit).Properties.Items.Add(mStr)
            End If
        Next
    End Sub

    Public Function TimeToString(intTime As Integer) As String
        If intTime < 1 Then Return ""
        Dim cDay As Integer = intTime \ 1440
        Dim cHrs As Integer = (intTime Mod 1440) \ 60
        Dim cMin As Integer = intTime Mod 60
        If intTime < 1440 Then Return cHrs & " hrs " & cMin & " mins"
        Return cDay & " days " & cHrs & " hrs " & cMin & " mins"
    End Function

    Public Function TimeToInteger(intHours As Integer, intMins As Integer) As Integer
        Return If(intHours > 0, intHours * 60, 0) + intMins
    End Function

    Public Function TimeToHours(intFullTime As Object) As Integer
        If IsDBNull(intFullTime) OrElse CInt(intFullTime) < 60 Then Return 0
        Return CInt(intFullTime) \ 60
    End Function

    Public Function TimeToMinutes(intFullTime As Object) As Integer
        If IsDBNull(intFullTime) OrElse CInt(intFullTime) < 1 Then Return 0
        Return CInt(intFullTime) Mod 60
    End Function

End Module
