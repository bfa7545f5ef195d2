Option Strict Off
Option Explicit On

Namespace MCWorkDataSetTableAdapters
    
    Partial Public Class WorkOrdersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal oldID As Global.System.Nullable(Of Integer), ByVal WOType As Global.System.Nullable(Of Integer), ByVal StartDate As Global.System.Nullable(Of Date), ByVal EndDate As Global.System.Nullable(Of Date), ByVal Subject As String, ByVal Location As String, ByVal Description As String, ByVal Status As Global.System.Nullable(Of Integer), ByVal Label As Global.System.Nullable(Of Integer), ByVal ResourceID As Global.System.Nullable(Of Integer), ByVal ReminderInfo As String, ByVal CustomField1 As String, ByVal TaskID As String, ByVal Priority As Global.System.Nullable(Of Short), ByVal EstDownTime As Global.System.Nullable(Of Double), ByVal DateCreated As Global.System.Nullable(Of Date), ByVal StartTime As String, ByVal EndTime As String, ByVal RecurXX As Global.System.Nullable(Of Integer), ByVal GenerateWhenDone As Boolean, ByVal Generated As Boolean, ByVal AssetID As Global.System.Nullable(Of Integer), ByVal AssetType As Global.System.Nullable(Of Short), ByVal AssetName As String, ByVal Assign1 As Global.System.Nullable(Of Integer), ByVal Assign2 As Global.System.Nullable(Of Integer), ByVal Assign3 As Global.System.Nullable(Of Integer), ByVal Requester As String, ByVal RequesterEmail As String, ByVal RequesterPhone As String, ByVal Classification As String, ByVal RepairCode As Global.System.Nullable(Of Integer), ByVal Account As String, ByVal Project As String, ByVal RequesterSendMail As Boolean, ByVal AutoEmailAllow As Boolean, ByVal AutoEmailSent As Boolean, ByVal PMMember As Boolean, ByVal PMGroupID As Global.System.Nullable(Of Integer), ByVal UserCap1 As String, ByVal UserCap2 As String, ByVal UserVal1 As String, ByVal UserVal2 As String, ByVal SafetyID As Global.System.Nullable(Of Integer), ByVal Comments1 As String, ByVal CompletionDate As Global.System.Nullable(Of Date), ByVal CompletedBy As String, ByVal InspectedBy As String, ByVal AuditGroupID As Global.System.Nullable(Of Integer), ByVal MeterValue As Global.System.Nullable(Of Double), ByVal ActualDownTime As Global.System.Nullable(Of Double), ByVal NextMeter As Global.System.Nullable(Of Double), ByVal Delays As String, ByVal History As Boolean, ByVal CostLabor As Global.System.Nullable(Of Double), ByVal CostContractor As Global.System.Nullable(Of Double), ByVal CostParts As Global.System.Nullable(Of Double), ByVal CostTaxes As Global.System.Nullable(Of Double), ByVal CostOther As Global.System.Nullable(Of Double), ByVal CostTotal As Global.System.Nullable(Of Double), ByVal ManagerID As Global.System.Nullable(Of Integer), ByVal MeterWarning As Global.System.Nullable(Of Integer), ByVal ParentID As Global.System.Nullable(Of Integer), ByVal ChildID As Global.System.Nullable(Of Integer), ByVal VendorUID As Global.System.Nullable(Of Integer), ByVal VendorUsed As Boolean, ByVal VendorAutoMail As Boolean, ByVal PercentDone As Global.System.Nullable(Of Double), ByVal EmailList As String, ByVal EmailManager As Boolean, ByVal Barcode() As Byte, ByVal RecurranceInfo As String, ByVal NewNoticeSent As Boolean, ByVal DoneSent As Boolean) As Integer
            If (oldID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(oldID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (WOType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(WOType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (StartDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(StartDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (EndDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(EndDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Subject Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Subject,String)
            End If
            If (Location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Location,String)
            End If
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Description,String)
            End If
            If (Status.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Status.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Label.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Label.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (ResourceID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ResourceID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ReminderInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ReminderInfo,String)
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CustomField1,String)
            End If
            If (TaskID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(TaskID,String)
            End If
            If (Priority.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Priority.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (EstDownTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(EstDownTime.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DateCreated.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DateCreated.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (StartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(StartTime,String)
            End If
            If (EndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(EndTime,String)
            End If
            If (RecurXX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(RecurXX.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(GenerateWhenDone,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Generated,Boolean)
            If (AssetID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AssetID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (AssetType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(AssetType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (AssetName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(AssetName,String)
            End If
            If (Assign1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Assign1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Assign2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Assign2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Assign3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Assign3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Requester Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Requester,String)
            End If
            If (RequesterEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(RequesterEmail,String)
            End If
            If (RequesterPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(RequesterPhone,String)
            End If
            If (Classification Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Classification,String)
            End If
            If (RepairCode.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(RepairCode.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Account Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Account,String)
            End If
            If (Project Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Project,String)
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(RequesterSendMail,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(AutoEmailAllow,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(AutoEmailSent,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(PMMember,Boolean)
            If (PMGroupID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PMGroupID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (UserCap1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(UserCap1,String)
            End If
            If (UserCap2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(UserCap2,String)
            End If
            If (UserVal1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(UserVal1,String)
            End If
            If (UserVal2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(UserVal2,String)
            End If
            If (SafetyID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(SafetyID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Comments1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Comments1,String)
            End If
            If (CompletionDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(CompletionDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (CompletedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(CompletedBy,String)
            End If
            If (InspectedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(InspectedBy,String)
            End If
            If (AuditGroupID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(AuditGroupID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MeterValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(MeterValue.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ActualDownTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ActualDownTime.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (NextMeter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(NextMeter.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Delays Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Delays,String)
            End If
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(History,Boolean)
            If (CostLabor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(CostLabor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (CostContractor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(CostContractor.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (CostParts.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(CostParts.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (CostTaxes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(CostTaxes.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (CostOther.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(CostOther.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (CostTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(CostTotal.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ManagerID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ManagerID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (MeterWarning.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(MeterWarning.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ParentID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ParentID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ChildID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ChildID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (VendorUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(VendorUID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(VendorUsed,Boolean)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(VendorAutoMail,Boolean)
            If (PercentDone.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(PercentDone.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (EmailList Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(EmailList,String)
            End If
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(EmailManager,Boolean)
            If (Barcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Barcode,Byte())
            End If
            If (RecurranceInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(RecurranceInfo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(NewNoticeSent,Boolean)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(DoneSent,Boolean)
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
