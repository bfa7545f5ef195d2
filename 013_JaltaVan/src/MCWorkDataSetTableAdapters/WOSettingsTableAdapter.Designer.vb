Namespace MCWorkDataSetTableAdapters
    
    Partial Public Class WOSettingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal NextWO As Global.System.Nullable(Of Integer), ByVal DaysAdvance As Global.System.Nullable(Of Integer), ByVal PMOpts As String, ByVal WOOpts As String, ByVal MiscOpts As String, ByVal DefStart As String, ByVal DefEnd As String, ByVal PMControlNo As String, ByVal WOControlNo As String, _
                    ByVal User1 As String, ByVal User2 As String, ByVal User3 As String, ByVal User4 As String, ByVal PMComments As String, ByVal PMUseComments As Boolean, ByVal UseDefined As Boolean, ByVal InServiceOnly As Boolean, ByVal SkipWeekends As Boolean, ByVal UseAudits As Boolean, _
                    ByVal PM1 As String, ByVal PM2 As String, ByVal PM3 As String, ByVal PM4 As String, ByVal WO1 As String, ByVal WO2 As String, ByVal WO3 As String, ByVal WO4 As String, ByVal WO5 As String, ByVal WO6 As String, _
                    ByVal Contract1 As String, ByVal Contract2 As String, ByVal Contract3 As String, ByVal EmailNewTo As String, ByVal colorPM1 As Global.System.Nullable(Of Integer), ByVal colorPM2 As Global.System.Nullable(Of Integer), ByVal colorPM3 As Global.System.Nullable(Of Integer), ByVal colorPM4 As Global.System.Nullable(Of Integer), ByVal colorWO1 As Global.System.Nullable(Of Integer), ByVal colorWO2 As Global.System.Nullable(Of Integer), _
                    ByVal colorWO3 As Global.System.Nullable(Of Integer), ByVal colorWO4 As Global.System.Nullable(Of Integer), ByVal colorWO5 As Global.System.Nullable(Of Integer), ByVal colorWO6 As Global.System.Nullable(Of Integer), ByVal colorContract1 As Global.System.Nullable(Of Integer), ByVal colorContract2 As Global.System.Nullable(Of Integer), ByVal colorContract3 As Global.System.Nullable(Of Integer), ByVal UseClassic As Boolean, ByVal WOPartsLines As Global.System.Nullable(Of Short), ByVal WOStepsLine As Global.System.Nullable(Of Short), _
                    ByVal WOSignLines As Global.System.Nullable(Of Short), ByVal PMPartsLines As Global.System.Nullable(Of Short), ByVal PMStepsLines As Global.System.Nullable(Of Short), ByVal PMSignLines As Global.System.Nullable(Of Short), ByVal HeaderColor As Global.System.Nullable(Of Integer)) As Integer
            If (NextWO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(NextWO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DaysAdvance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DaysAdvance.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (PMOpts Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PMOpts,String)
            End If
            If (WOOpts Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(WOOpts,String)
            End If
            If (MiscOpts Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MiscOpts,String)
            End If
            If (DefStart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DefStart,String)
            End If
            If (DefEnd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DefEnd,String)
            End If
            If (PMControlNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PMControlNo,String)
            End If
            If (WOControlNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(WOControlNo,String)
            End If
            If (User1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(User1,String)
            End If
            If (User2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(User2,String)
            End If
            If (User3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(User3,String)
            End If
            If (User4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(User4,String)
            End If
            If (PMComments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PMComments,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(PMUseComments,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(UseDefined,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(InServiceOnly,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(SkipWeekends,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(UseAudits,Boolean)
            If (PM1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PM1,String)
            End If
            If (PM2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PM2,String)
            End If
            If (PM3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PM3,String)
            End If
            If (PM4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PM4,String)
            End If
            If (WO1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(WO1,String)
            End If
            If (WO2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(WO2,String)
            End If
            If (WO3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(WO3,String)
            End If
            If (WO4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(WO4,String)
            End If
            If (WO5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(WO5,String)
            End If
            If (WO6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(WO6,String)
            End If
            If (Contract1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Contract1,String)
            End If
            If (Contract2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Contract2,String)
            End If
            If (Contract3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Contract3,String)
            End If
            If (EmailNewTo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(EmailNewTo,String)
            End If
            If (colorPM1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(colorPM1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (colorPM2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(colorPM2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (colorPM3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(colorPM3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (colorPM4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(colorPM4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (colorWO1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(colorWO1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (colorWO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(colorWO2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (colorWO3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(colorWO3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (colorWO4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(colorWO4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (colorWO5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(colorWO5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (colorWO6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(colorWO6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (colorContract1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(colorContract1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (colorContract2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(colorContract2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (colorContract3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(colorContract3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(UseClassic,Boolean)
            If (WOPartsLines.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(WOPartsLines.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (WOStepsLine.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(WOStepsLine.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (WOSignLines.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(WOSignLines.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PMPartsLines.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PMPartsLines.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PMStepsLines.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PMStepsLines.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PMSignLines.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(PMSignLines.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (HeaderColor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(HeaderColor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
