''' <summary>
''' Picks a state; its two-letter code is handed back in Tag.
''' </summary>
Public Class frmStates

    Private Sub frmStates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each entry starts with its two-letter code and a space, which is what lets the accept
        ' handler cut the code off the front.
        lstStates.Items.AddRange(New Object() {"AL Alabama", "AK Alaska", "AZ Arizona", "AR Arkansas", "CA California", "CO Colorado", "CT Connecticut", "DE Delaware", "DC District of Columbia", "FL Florida", "GA Georgia", "HI Hawaii", "ID Idaho", "IL Illinois", "IN Indiana", "IA Iowa", "KS Kansas", "KY Kentucky", "LA Louisiana", "ME Maine", "MD Maryland", "MA Massachusetts", "MI Michigan", "MN Minnesota", "MS Mississippi", "MO Missouri",
                                              "MT Montana", "NE Nebraska", "NV Nevada", "NH New Hampshire", "NJ New Jersey", "NM New Mexico", "NY New York", "NC North Carolina", "ND North Dakota", "OH Ohio", "OK Oklahoma", "OR Oregon", "PA Pennsylvania", "RI Rhode Island", "SC South Carolina", "SD South Dakota", "TN Tennessee", "TX Texas", "UT Utah", "VT Vermont", "VA Virginia", "WA Washington", "WV West Virginia", "WI Wisconsin", "WY Wyoming"})
    End Sub

    ''' <summary>
    ''' Double-clicking an item runs this same handler, so it accepts the item just like the button
    ''' does.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click, lstStates.DoubleClick
        ' With nothing selected the dialog stays open and Tag keeps its earlier value.
        If lstStates.SelectedIndex < 0 Then Exit Sub
        ' For example, "NY New York" gives "NY".
        Me.Tag = Microsoft.VisualBasic.Left(CStr(lstStates.SelectedItem), 2)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
