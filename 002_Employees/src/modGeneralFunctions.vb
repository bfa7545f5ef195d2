''' <summary>
''' General helpers of the Human Resources program that no referenced library holds.
''' </summary>
Module modGeneralFunctions

    Sub FillComboTimes(ByVal ctrl As System.Windows.Forms.Control, Optional Interval As Integer = 30)
        'This subroutine populates a combobox with a drop down of times

        Dim mStr As String
        Dim mTime As Date
        Dim mMaxT As Short
        Dim stTime As Date
        Dim x As Short
        Dim p As Short
        Dim mIncr As Short

        ' The start is one interval before midnight, so the first DateAdd gives 12:00 AM. The
        ' count is 1440 divided by the interval, so 30 gives 48 entries from 12:00 AM to 11:30 PM.
        ' Any unlisted interval falls back to 30.
        If Interval = 10 Then
            stTime = "11:50 PM"
            mMaxT = 144
            mIncr = 10
        ElseIf Interval = 15 Then
            stTime = "11:45 PM"
            mMaxT = 96
            mIncr = 15
        ElseIf Interval = 60 Then
            stTime = "11:00 PM"
            mMaxT = 24
            mIncr = 60
        Else
            stTime = "11:30 PM"
            mMaxT = 48
            mIncr = 30
        End If

        mTime = stTime
        For x = 1 To mMaxT
            stTime = DateAdd("n", mIncr, stTime)
            mStr = FormatDateTime(stTime, DateFormat.LongTime)
            'Remove the seconds from the format
            p = Len(mStr)
            While p >= 1
                If Mid(mStr, p, 1) = ":" Then
                    mStr = Mid(mStr, 1, p - 1) & Mid(mStr, p + 3, 3)
                    Exit While
                Else
                    p -= 1
                End If
            End While

            If TypeOf ctrl Is System.Windows.Forms.ComboBox Then
                Dim oCb As System.Windows.Forms.ComboBox
                oCb = DirectCast(ctrl, System.Windows.Forms.ComboBox)
                oCb.Items.Add(mStr)
            ElseIf TypeOf ctrl Is DevExpress.XtraEditors.ComboBoxEdit Then
                Dim oCbe As DevExpress.XtraEditors.ComboBoxEdit
                oCbe = DirectCast(ctrl, DevExpress.XtraEditors.ComboBoxEdit)
                oCbe.Properties.Items.Add(mStr)
            End If

        Next

    End Sub

End Module
