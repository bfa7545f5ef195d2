' Maps module numbers 1 to 18 and the Exit code 55 to and from button captions, and stores each
' user's layout of 18 buttons as a fixed-width string of two-digit codes. ButtonsPurchased reads
' the Y flags in ActFile.ModKey1 to fill PurchasedButtons, PurchasedModule and PurchasedCnt, and
' can build a default ButAssign layout and strButtons string from them. SetUsersButtons loads
' ButAssign from such a string through GetButtonAssignment. SetButton then applies one code to a
' DevExpress SimpleButton's image, caption, tag and tooltip. The string begins with one padding
' character, so button i occupies characters 2i and 2i+1.
Imports DevExpress.XtraEditors
Module modButtons
    ''' <summary>
    ''' Returns the long caption by default and the short one when UseShort is set; any number
    ''' outside 1 to 18, including 0 and 55, gives "Unknown".
    ''' </summary>
    Public Function GetButtonCaption(ByVal modNo As Short, Optional ByVal UseShort As Boolean = False) As String
        On Error Resume Next
        Dim strCaption As String = "Unknown"

        If Not UseShort Then
            Select Case modNo
                Case 1 : strCaption = "Maintenance Scheduler"
                Case 2 : strCaption = "Work Requests"
                Case 3 : strCaption = "Inventory Management"
                Case 4 : strCaption = "Assets Management"
                Case 5 : strCaption = "Purchasing and Receiving"
                Case 6 : strCaption = "Contacts and Vendors"
                Case 7 : strCaption = "Personal Manager"
                Case 8 : strCaption = "Human Resources"
                Case 9 : strCaption = "Tools Database"
                Case 10 : strCaption = "Procedures and Solutions"
                Case 11 : strCaption = "Reports and Graphics"
                Case 12 : strCaption = "Projects Designer"
                Case 13 : strCaption = "Forms Designer"
                Case 14 : strCaption = "Maintenance Issues"
                Case 15 : strCaption = "General Issues"
                Case 16 : strCaption = "Properties Database"
                Case 17 : strCaption = "Safety Management"
                Case 18 : strCaption = "Mobile Devices"
                Case Else : strCaption = "Unknown"
            End Select
        Else 'Use short version
            Select Case modNo
                Case 1 : strCaption = "Scheduler"
                Case 2 : strCaption = "Work Requests"
                Case 3 : strCaption = "Inventory"
                Case 4 : strCaption = "Assets"
                Case 5 : strCaption = "Purchasing"
                Case 6 : strCaption = "Contacts"
                Case 7 : strCaption = "Personal"
                Case 8 : strCaption = "Employees"
                Case 9 : strCaption = "Tools"
                Case 10 : strCaption = "Procedures"
                Case 11 : strCaption = "Reports"
                Case 12 : strCaption = "Projects"
                Case 13 : strCaption = "Forms"
                Case 14 : strCaption = "Maint Issues"
                Case 15 : strCaption = "Gen Issues"
                Case 16 : strCaption = "Properties"
                Case 17 : strCaption = "Safety"
                Case 18 : strCaption = "Mobile"
                Case Else : strCaption = "Unknown"
            End Select
        End If
        GetButtonCaption = strCaption

    End Function
    ''' <summary>
    ''' Reverses GetButtonCaption by substring search, so both long and short captions match and the
    ''' first test that hits wins. For example, "Maintenance Scheduler" hits "Scheduler" and gives
    ''' 1, and "Work Requests" gives 2. Reordering the tests could change which code a caption gets.
    ''' </summary>
    Public Function GetButtonValue(ByVal strButText As String) As Short
        'Returns a value for module based on text read in from button assignment string
        Dim iRet As Short = 0
        If InStr(strButText, "Scheduler") Then
            iRet = 1
        ElseIf InStr(strButText, "Requests") Then
            iRet = 2
        ElseIf InStr(strButText, "Inventory") Then
            iRet = 3
        ElseIf InStr(strButText, "Assets") Then
            iRet = 4
        ElseIf InStr(strButText, "Purchasing") Then
            iRet = 5
        ElseIf InStr(strButText, "Contacts") Then
            iRet = 6
        ElseIf InStr(strButText, "Personal") Then
            iRet = 7
        ElseIf InStr(strButText, "Human") Or InStr(strButText, "Employees") Then
            iRet = 8
        ElseIf InStr(strButText, "Tools") Then
            iRet = 9
        ElseIf InStr(strButText, "Procedures") Then
            iRet = 10
        ElseIf InStr(strButText, "Reports") Then
            iRet = 11
        ElseIf InStr(strButText, "Projects") Then
            iRet = 12
        ElseIf InStr(strButText, "Forms") Then
            iRet = 13
        ElseIf InStr(strButText, "Maintenance Issues") Or InStr(strButText, "Maint Issues") Then
            iRet = 14
        ElseIf InStr(strButText, "General") Or InStr(strButText, "Gen Issues") Then
            iRet = 15
        ElseIf InStr(strButText, "Properties") Or InStr(strButText, "Property") Then
            iRet = 16
        ElseIf InStr(strButText, "Safety") Then
            iRet = 17
        ElseIf InStr(strButText, "Mobile") Then
            iRet = 18
        ElseIf InStr(strButText, "Exit") Then
            iRet = 55
        End If
        Return iRet

    End Function
    ''' <summary>
    ''' Reads the two-digit code for one button from an assignment string built as in
    ''' ButtonsPurchased.
    ''' </summary>
    Public Function GetButtonAssignment(ByVal strAssignment As Object, ByVal btnIndex As Object) As Short
        Dim iRet As Short = 0
        Dim ndxStart As Short = 0
        If Trim(strAssignment) <> "" Then
            ' For btnIndex 3 the start is 6, so characters 6 and 7 are read. Character 1 is the
            ' padding "0", which keeps button 1 at characters 2 and 3.
            If btnIndex > 0 Then ndxStart = btnIndex * 2 'btnIndex starts at 0

        End If
        ' Val turns the pair into a number, so "05" gives 5 and a pair with no digits gives 0.
        iRet = Val(Mid(strAssignment, ndxStart, 2))
        Return iRet

    End Function
    ''' <summary>
    ''' Writes NewVal into a button's pair using the same offset rule as GetButtonAssignment, and
    ''' returns the changed copy of the string.
    ''' </summary>
    Public Function SetButtonAssignment(ByVal strAssignment As String, ByVal btnIndex As Short, ByVal NewVal As Short) As String
        Dim ndxStart As Short = 0
        Dim sRet As String = strAssignment
        Dim strAdd As String
        If Trim(strAssignment) <> "" Then
            If btnIndex > 0 Then ndxStart = btnIndex * 2 'btnIndex starts at 0

        End If
        ' The "00" format pads single digits, so 7 becomes "07" and keeps every pair two
        ' characters wide.
        strAdd = Format(NewVal, "00")
        ' The Mid statement overwrites characters in place without changing the string's length,
        ' so the other buttons' pairs keep their positions.
        Mid$(strAssignment, ndxStart, 2) = strAdd
        sRet = strAssignment
        Return sRet

    End Function
    ''' <summary>
    ''' Position i in ModKey1 stands for module i, so a "Y" at position 3 adds Inventory as the next
    ''' purchased entry. PurchasedButtons and PurchasedModule are 1-based and ordered by module
    ''' number.
    ''' </summary>
    Public Sub ButtonsPurchased(Optional ByVal SetDefaults As Boolean = False)
        'Determine purchased modules from activation file
        'Determine available buttons and their default assignments
        Dim i, c As Short
        Dim strMods As String
        c = 0 'index into buttons purchased
        strMods = Trim(ActFile.ModKey1)
        For i = 1 To Len(strMods)
            If Mid(strMods, i, 1) = "Y" Then
                c = c + 1
                PurchasedButtons(c) = GetButtonCaption(i)
                PurchasedModule(c) = i
            End If
        Next i
        PurchasedCnt = c
        ' Clears ButAssign only for slots 1 to PurchasedCnt. Higher slots keep whatever values
        ' they already hold.
        For i = 1 To PurchasedCnt
            ButAssign(i) = 0
        Next i
        If SetDefaults Then
            ' Each purchase count has a fixed default layout. Counts below 7 leave ButAssign
            ' zeroed and NoButtons unchanged.
            If PurchasedCnt = 7 Or PurchasedCnt = 8 Then
                'Set buttons to default for 7 or 8 mods
                c = 1
                ' i takes 1, 4, 7 and 10, and each pass fills slots i and i+1. This places modules
                ' 1 to 8 in slots 1, 2, 4, 5, 7, 8, 10 and 11, leaving slots 3, 6 and 9 out.
                For i = 1 To 10 Step 3
                    ButAssign(i) = PurchasedModule(c)
                    ButAssign(i + 1) = PurchasedModule(c + 1)
                    c = c + 2
                Next i
                ' With seven modules, the last pass reads PurchasedModule(8), which lies past the
                ' purchased entries; this line then puts Exit in slot 11 in its place.
                If PurchasedCnt = 7 Then ButAssign(11) = 55
                NoButtons = 8
            ElseIf PurchasedCnt = 9 Then
                For i = 1 To 9
                    ButAssign(i) = PurchasedModule(i)
                Next i
                NoButtons = 9
            ElseIf PurchasedCnt = 10 Then
                c = 1
                ' Same paired pattern as above, with i running 1, 4, 7, 10 and 13. The ten modules
                ' land in slots 1, 2, 4, 5, 7, 8, 10, 11, 13 and 14.
                For i = 1 To 13 Step 3
                    ButAssign(i) = PurchasedModule(c)
                    ButAssign(i + 1) = PurchasedModule(c + 1)
                    c = c + 2
                Next i
                NoButtons = 10
            ElseIf PurchasedCnt = 11 Or PurchasedCnt = 12 Then
                For i = 1 To 12
                    ButAssign(i) = PurchasedModule(i)
                Next i
                ' With 11 modules, slot 12 would take an entry past the purchased ones, so Exit
                ' takes it.
                If PurchasedCnt = 11 Then ButAssign(12) = 55
                NoButtons = 12
            ElseIf PurchasedCnt = 13 Or PurchasedCnt = 14 Or PurchasedCnt = 15 Then
                For i = 1 To 15
                    ButAssign(i) = PurchasedModule(i)
                Next i
                ' Exit goes into the first slot after the last purchased module. For 13 modules
                ' that is slot 14, and for 14 modules slot 15.
                If PurchasedCnt = 13 Then ButAssign(14) = 55
                If PurchasedCnt = 14 Then ButAssign(15) = 55
                NoButtons = 15
            ElseIf PurchasedCnt = 16 Or PurchasedCnt = 17 Or PurchasedCnt = 18 Then
                ' The loop stops at slot 17. With 18 modules, slot 18 keeps the zero set above,
                ' and with 16 or 17 modules, Exit goes into slot 17 or 18.
                For i = 1 To 17
                    ButAssign(i) = PurchasedModule(i)
                Next i
                If PurchasedCnt = 16 Then ButAssign(17) = 55
                If PurchasedCnt = 17 Then ButAssign(18) = 55
                NoButtons = 18
            End If
            'Go ahead and make up the default button assignment string
            strButtons = "0"
            Dim strb As String = ""
            ' Builds "0" plus 18 two-digit pairs plus "0000", giving 41 characters. For example,
            ' ButAssign(1)=1 and ButAssign(2)=3 start the string as "00103".
            For i = 1 To 18
                strb = Format(ButAssign(i), "00")
                strButtons = strButtons & strb
            Next
            strButtons = strButtons & "0000"
        End If
    End Sub
    Public Sub SetUsersButtons(ByVal strUserButtons As String)
        'Sets global user button assignments from strUserButtons
        Dim i As Short
        For i = 1 To 18
            ButAssign(i) = 0
        Next i
        ' Each slot i reads characters 2i and 2i+1 of strUserButtons. A short or blank string
        ' yields zeros for the missing pairs through Val.
        For i = 1 To 18
            ButAssign(i) = GetButtonAssignment(strUserButtons, i)
        Next
    End Sub
    ''' <summary>
    ''' ctrl must be a SimpleButton, or DirectCast throws. Codes below 55 set ImageIndex to the
    ''' module number, so the image list order follows module numbers.
    ''' </summary>
    Public Sub SetButton(ByVal ctrl As Control, ByVal ButtonAssignment As Short)
        Dim btn As SimpleButton = DirectCast(ctrl, SimpleButton)
        If ButtonAssignment < 55 Then
            btn.ImageIndex = ButtonAssignment 'Set to the corresponding icon number
            btn.Text = GetButtonCaption(ButtonAssignment)
            btn.Tag = ButtonAssignment
        End If

        Select Case ButtonAssignment
            ' Code 0 still gets the "Unknown" caption and Tag 0 from above, but is hidden. No
            ' branch sets Visible back to True.
            Case 0 : btn.Visible = False
            Case 1 'MODULE 1: Scheduling
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Recurring PMs, standard work orders, and more."
            Case 2 'MODULE 2: Work orders and requests
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Create/view work orders and work order requests."
            Case 3 'MODULE 3: Inventory and warehouse
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "View/edit inventory levels, check-out parts, etc."
            Case 4 'MODULE 4: Plant equipment and assets
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "View/edit assets, maintenance histories, and more"
            Case 5 'MODULE 5: Purchasing/receiving 
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Purchase materials, receive items, and more."
            Case 6 'MODULE 6: Vendors and suppliers
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "View/edit contacts, vendors and contractors."
            Case 7 'MODULE 7: Personal manager
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Personal E-Mail, personal documents, work orders, POs and more"
            Case 8 'MODULE 8: Human resources
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "View/Edit personnel records, schedule training, and more."
            Case 9 'MODULE 9: Tools database
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "View/Check-out tools, perform tool inspections, etc."
            Case 10 'MODULE 10: Procedures Database
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "View/edit procedures and other training documents"
            Case 11 'MODULE 11: Report designer
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Create your own custom reports and charts."
            Case 12 'MODULE 12: Projects designer
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Create and track maintenance projects."
            Case 13 'MODULE 13: Forms designer
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Create/edit your own and pre-made forms and permits"
            Case 14 'MODULE 14: Maintenance issues manager
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Track and report on issues relating to maintenance"
            Case 15 'MODULE 15: General issues manager
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Track and report on general issues types"
            Case 16 'MODULE 16: (not used) Properties
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Reserved for future use"
            Case 17 'MODULE 17: Safety Manager
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Track incidents, schedule inspections, and more"
            Case 18 'MODULE 18: Mobile devices support
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Mobile devices support"
            ' Covers 55 and every other value outside 0 to 18, so codes 19 to 54 also become Exit
            ' buttons. Their "Unknown" caption from above is overwritten here.
            Case Else
                btn.ImageIndex = 0
                btn.Text = "Exit"
                ' Tag 55 matches the value GetButtonValue returns for "Exit".
                btn.Tag = 55 'Special
                btn.ToolTipTitle = btn.Text
                btn.ToolTip = "Exits the Maintenance Coordinator system"
        End Select
    End Sub

End Module
