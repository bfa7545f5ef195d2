Namespace ObmeRelDataSetTableAdapters
    
    Partial Public Class IncidentsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal EmployID As Global.System.Nullable(Of Integer), ByVal Reference As String, ByVal IncDate As Global.System.Nullable(Of Date), ByVal IncTime As String, ByVal DateReported As Global.System.Nullable(Of Date), ByVal Injuries As String, ByVal Witness As String, ByVal Location As String, ByVal EquipName As String, ByVal IncType As Global.System.Nullable(Of Short), ByVal TreatmentType As Global.System.Nullable(Of Short), ByVal Age As String, ByVal Experience As String, ByVal Shift As String, ByVal Description As String, ByVal Serverity As Global.System.Nullable(Of Short), ByVal Probability As Global.System.Nullable(Of Short), ByVal CorrectiveAction As String, ByVal EmployName As String, ByVal Plant As String, ByVal Department As String, ByVal Clock As String, ByVal Sex As String, ByVal JobTitle As String, ByVal NatureDamage As String, ByVal Cost As String, ByVal JobProcedures As Global.System.Nullable(Of Short), ByVal MadeAssignment As String, ByVal JobInstructions As String, ByVal TreatmentProvided As String, ByVal ImmediateCause As String, ByVal BasicCause As String, ByVal RootCause As String, ByVal SafetyReview As String, ByVal InvestigatedBy As String, ByVal Supervisor As String, ByVal Employee As String, ByVal Coordinator As String, ByVal PlantManager As String, ByVal Investiagte6 As String, ByVal InvestDate As Global.System.Nullable(Of Date), ByVal SuperDate As Global.System.Nullable(Of Date), ByVal EmployDate As Global.System.Nullable(Of Date), ByVal CoordDate As Global.System.Nullable(Of Date), ByVal ManagerDate As Global.System.Nullable(Of Date), ByVal Date6 As Global.System.Nullable(Of Date), ByVal CaseNo As String, ByVal Notes As String, ByVal DaysLost As Global.System.Nullable(Of Double), ByVal Restricted As Global.System.Nullable(Of Double), ByVal Recordable As Boolean, ByVal WorkStatus As Global.System.Nullable(Of Short), ByVal HireDate As String, ByVal WorkOrder As Boolean, ByVal TaskCnt As Global.System.Nullable(Of Integer), ByVal EmployRef As String, ByVal EstCosts As Global.System.Nullable(Of Double), ByVal EquipID As Global.System.Nullable(Of Integer), ByVal WorkID As Global.System.Nullable(Of Integer), ByVal CaseID As Global.System.Nullable(Of Integer)) As Integer
            If (EmployID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EmployID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Reference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Reference,String)
            End If
            If (IncDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(IncDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (IncTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(IncTime,String)
            End If
            If (DateReported.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DateReported.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Injuries Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Injuries,String)
            End If
            If (Witness Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Witness,String)
            End If
            If (Location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Location,String)
            End If
            If (EquipName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(EquipName,String)
            End If
            If (IncType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IncType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (TreatmentType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TreatmentType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Age,String)
            End If
            If (Experience Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Experience,String)
            End If
            If (Shift Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Shift,String)
            End If
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Description,String)
            End If
            If (Serverity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Serverity.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Probability.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Probability.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CorrectiveAction Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CorrectiveAction,String)
            End If
            If (EmployName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(EmployName,String)
            End If
            If (Plant Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Plant,String)
            End If
            If (Department Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Department,String)
            End If
            If (Clock Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Clock,String)
            End If
            If (Sex Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Sex,String)
            End If
            If (JobTitle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(JobTitle,String)
            End If
            If (NatureDamage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(NatureDamage,String)
            End If
            If (Cost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Cost,String)
            End If
            If (JobProcedures.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(JobProcedures.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (MadeAssignment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MadeAssignment,String)
            End If
            If (JobInstructions Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(JobInstructions,String)
            End If
            If (TreatmentProvided Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(TreatmentProvided,String)
            End If
            If (ImmediateCause Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ImmediateCause,String)
            End If
            If (BasicCause Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BasicCause,String)
            End If
            If (RootCause Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(RootCause,String)
            End If
            If (SafetyReview Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(SafetyReview,String)
            End If
            If (InvestigatedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(InvestigatedBy,String)
            End If
            If (Supervisor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Supervisor,String)
            End If
            If (Employee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Employee,String)
            End If
            If (Coordinator Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Coordinator,String)
            End If
            If (PlantManager Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PlantManager,String)
            End If
            If (Investiagte6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Investiagte6,String)
            End If
            If (InvestDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(InvestDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SuperDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(SuperDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (EmployDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(EmployDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (CoordDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(CoordDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ManagerDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(ManagerDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Date6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Date6.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (CaseNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(CaseNo,String)
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Notes,String)
            End If
            If (DaysLost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DaysLost.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Restricted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Restricted.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Recordable,Boolean)
            If (WorkStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(WorkStatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (HireDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(HireDate,String)
            End If
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(WorkOrder,Boolean)
            If (TaskCnt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(TaskCnt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (EmployRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(EmployRef,String)
            End If
            If (EstCosts.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(EstCosts.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (EquipID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(EquipID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (WorkID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(WorkID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (CaseID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(CaseID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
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
