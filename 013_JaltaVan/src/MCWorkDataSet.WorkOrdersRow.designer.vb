Partial Public Class MCWorkDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WorkOrdersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PMMember() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.PMMemberColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMMember' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.PMMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PMGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.PMGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMGroupID' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.PMGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserCap1() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.UserCap1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserCap1' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.UserCap1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserCap2() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.UserCap2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserCap2' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.UserCap2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserVal1() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.UserVal1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserVal1' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.UserVal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserVal2() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.UserVal2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserVal2' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.UserVal2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SafetyID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.SafetyIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SafetyID' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.SafetyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments1() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.Comments1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments1' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.Comments1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompletionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.CompletionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompletionDate' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.CompletionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompletedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.CompletedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompletedBy' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.CompletedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InspectedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.InspectedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InspectedBy' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.InspectedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AuditGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.AuditGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditGroupID' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.AuditGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MeterValue() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.MeterValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterValue' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.MeterValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualDownTime() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.ActualDownTimeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualDownTime' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.ActualDownTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NextMeter() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.NextMeterColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextMeter' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.NextMeterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Delays() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.DelaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Delays' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.DelaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property History() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.HistoryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'History' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.HistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostLabor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.CostLaborColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostLabor' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.CostLaborColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostContractor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.CostContractorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostContractor' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.CostContractorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostParts() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.CostPartsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostParts' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.CostPartsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostTaxes() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.CostTaxesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostTaxes' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.CostTaxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostOther() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.CostOtherColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostOther' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.CostOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.CostTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostTotal' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.CostTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManagerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.ManagerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManagerID' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.ManagerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MeterWarning() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.MeterWarningColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterWarning' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.MeterWarningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.ParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentID' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.ParentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChildID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.ChildIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChildID' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.ChildIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VendorUID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.VendorUIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorUID' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.VendorUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VendorUsed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.VendorUsedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorUsed' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.VendorUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VendorAutoMail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.VendorAutoMailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorAutoMail' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.VendorAutoMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentDone() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.PercentDoneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentDone' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.PercentDoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailList() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.EmailListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailList' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.EmailListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailManager() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.EmailManagerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailManager' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.EmailManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Barcode() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.BarcodeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barcode' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecurranceInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.RecurranceInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecurranceInfo' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.RecurranceInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NewNoticeSent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.NewNoticeSentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewNoticeSent' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.NewNoticeSentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DoneSent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWorkOrders.DoneSentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoneSent' in table 'WorkOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkOrders.DoneSentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoldIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.oldIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoldIDNull()
            Me(Me.tableWorkOrders.oldIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWOTypeNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.WOTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWOTypeNull()
            Me(Me.tableWorkOrders.WOTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
