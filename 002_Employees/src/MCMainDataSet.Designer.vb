Option Strict Off
Option Explicit On

Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BenefitsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BenefitsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PensionEligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPensionEligible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PensionJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPensionJoin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PensionWithdrawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPensionWithdraw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FourKEligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFourKEligible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FourKJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFourKJoin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FourKWithdrawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFourKWithdraw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FourKPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFourKPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreditEligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditEligible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreditJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditJoin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreditWithdrawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditWithdraw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreditPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherEligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherEligible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherJoin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherWithdrawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherWithdraw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LifeEligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLifeEligible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LifeJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLifeJoin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LifeWithdrawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLifeWithdraw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LifePlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLifePlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedicalEligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicalEligible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedicalJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicalJoin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedicalWithdrawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicalWithdraw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedicalPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicalPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedDepEligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedDepEligible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedDepJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedDepJoin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedDepWithdrawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedDepWithdraw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedDepPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedDepPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsEligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsEligible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsJoin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsWithdrawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsWithdraw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PensionPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPensionPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BenefitsRow
            Get
                Return CType(Me.Rows(index),BenefitsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BenefitsRowChanging As BenefitsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BenefitsRowChanged As BenefitsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BenefitsRowDeleting As BenefitsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BenefitsRowDeleted As BenefitsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBenefitsRow(ByVal row As BenefitsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBenefitsRow( _
                    ByVal PensionEligible As Date,  _
                    ByVal PensionJoin As Date,  _
                    ByVal PensionWithdraw As Date,  _
                    ByVal FourKEligible As Date,  _
                    ByVal FourKJoin As Date,  _
                    ByVal FourKWithdraw As Date,  _
                    ByVal FourKPlan As String,  _
                    ByVal CreditEligible As Date,  _
                    ByVal CreditJoin As Date,  _
                    ByVal CreditWithdraw As Date,  _
                    ByVal CreditPlan As String,  _
                    ByVal OtherEligible As Date,  _
                    ByVal OtherJoin As Date,  _
                    ByVal OtherWithdraw As Date,  _
                    ByVal OtherPlan As String,  _
                    ByVal LifeEligible As Date,  _
                    ByVal LifeJoin As Date,  _
                    ByVal LifeWithdraw As Date,  _
                    ByVal LifePlan As String,  _
                    ByVal MedicalEligible As Date,  _
                    ByVal MedicalJoin As Date,  _
                    ByVal MedicalWithdraw As Date,  _
                    ByVal MedicalPlan As String,  _
                    ByVal MedDepEligible As Date,  _
                    ByVal MedDepJoin As Date,  _
                    ByVal MedDepWithdraw As Date,  _
                    ByVal MedDepPlan As String,  _
                    ByVal InsEligible As Date,  _
                    ByVal InsJoin As Date,  _
                    ByVal InsWithdraw As Date,  _
                    ByVal InsPlan As String,  _
                    ByVal EmployID As Integer,  _
                    ByVal PensionPlan As String) As BenefitsRow
            Dim rowBenefitsRow As BenefitsRow = CType(Me.NewRow,BenefitsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PensionEligible, PensionJoin, PensionWithdraw, FourKEligible, FourKJoin, FourKWithdraw, FourKPlan, CreditEligible, CreditJoin, CreditWithdraw, CreditPlan, OtherEligible, OtherJoin, OtherWithdraw, OtherPlan, LifeEligible, LifeJoin, LifeWithdraw, LifePlan, MedicalEligible, MedicalJoin, MedicalWithdraw, MedicalPlan, MedDepEligible, MedDepJoin, MedDepWithdraw, MedDepPlan, InsEligible, InsJoin, InsWithdraw, InsPlan, EmployID, PensionPlan}
            rowBenefitsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBenefitsRow)
            Return rowBenefitsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByUniqueID(ByVal UniqueID As Integer) As BenefitsRow
            Return CType(Me.Rows.Find(New Object() {UniqueID}),BenefitsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BenefitsDataTable = CType(MyBase.Clone,BenefitsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BenefitsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnPensionEligible = MyBase.Columns("PensionEligible")
            Me.columnPensionJoin = MyBase.Columns("PensionJoin")
            Me.columnPensionWithdraw = MyBase.Columns("PensionWithdraw")
            Me.columnFourKEligible = MyBase.Columns("FourKEligible")
            Me.columnFourKJoin = MyBase.Columns("FourKJoin")
            Me.columnFourKWithdraw = MyBase.Columns("FourKWithdraw")
            Me.columnFourKPlan = MyBase.Columns("FourKPlan")
            Me.columnCreditEligible = MyBase.Columns("CreditEligible")
            Me.columnCreditJoin = MyBase.Columns("CreditJoin")
            Me.columnCreditWithdraw = MyBase.Columns("CreditWithdraw")
            Me.columnCreditPlan = MyBase.Columns("CreditPlan")
            Me.columnOtherEligible = MyBase.Columns("OtherEligible")
            Me.columnOtherJoin = MyBase.Columns("OtherJoin")
            Me.columnOtherWithdraw = MyBase.Columns("OtherWithdraw")
            Me.columnOtherPlan = MyBase.Columns("OtherPlan")
            Me.columnLifeEligible = MyBase.Columns("LifeEligible")
            Me.columnLifeJoin = MyBase.Columns("LifeJoin")
            Me.columnLifeWithdraw = MyBase.Columns("LifeWithdraw")
            Me.columnLifePlan = MyBase.Columns("LifePlan")
            Me.columnMedicalEligible = MyBase.Columns("MedicalEligible")
            Me.columnMedicalJoin = MyBase.Columns("MedicalJoin")
            Me.columnMedicalWithdraw = MyBase.Columns("MedicalWithdraw")
            Me.columnMedicalPlan = MyBase.Columns("MedicalPlan")
            Me.columnMedDepEligible = MyBase.Columns("MedDepEligible")
            Me.columnMedDepJoin = MyBase.Columns("MedDepJoin")
            Me.columnMedDepWithdraw = MyBase.Columns("MedDepWithdraw")
            Me.columnMedDepPlan = MyBase.Columns("MedDepPlan")
            Me.columnInsEligible = MyBase.Columns("InsEligible")
            Me.columnInsJoin = MyBase.Columns("InsJoin")
            Me.columnInsWithdraw = MyBase.Columns("InsWithdraw")
            Me.columnInsPlan = MyBase.Columns("InsPlan")
            Me.columnEmployID = MyBase.Columns("EmployID")
            Me.columnPensionPlan = MyBase.Columns("PensionPlan")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.columnPensionEligible = New Global.System.Data.DataColumn("PensionEligible", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPensionEligible)
            Me.columnPensionJoin = New Global.System.Data.DataColumn("PensionJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPensionJoin)
            Me.columnPensionWithdraw = New Global.System.Data.DataColumn("PensionWithdraw", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPensionWithdraw)
            Me.columnFourKEligible = New Global.System.Data.DataColumn("FourKEligible", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFourKEligible)
            Me.columnFourKJoin = New Global.System.Data.DataColumn("FourKJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFourKJoin)
            Me.columnFourKWithdraw = New Global.System.Data.DataColumn("FourKWithdraw", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFourKWithdraw)
            Me.columnFourKPlan = New Global.System.Data.DataColumn("FourKPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFourKPlan)
            Me.columnCreditEligible = New Global.System.Data.DataColumn("CreditEligible", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditEligible)
            Me.columnCreditJoin = New Global.System.Data.DataColumn("CreditJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditJoin)
            Me.columnCreditWithdraw = New Global.System.Data.DataColumn("CreditWithdraw", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditWithdraw)
            Me.columnCreditPlan = New Global.System.Data.DataColumn("CreditPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditPlan)
            Me.columnOtherEligible = New Global.System.Data.DataColumn("OtherEligible", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherEligible)
            Me.columnOtherJoin = New Global.System.Data.DataColumn("OtherJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherJoin)
            Me.columnOtherWithdraw = New Global.System.Data.DataColumn("OtherWithdraw", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherWithdraw)
            Me.columnOtherPlan = New Global.System.Data.DataColumn("OtherPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPlan)
            Me.columnLifeEligible = New Global.System.Data.DataColumn("LifeEligible", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifeEligible)
            Me.columnLifeJoin = New Global.System.Data.DataColumn("LifeJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifeJoin)
            Me.columnLifeWithdraw = New Global.System.Data.DataColumn("LifeWithdraw", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifeWithdraw)
            Me.columnLifePlan = New Global.System.Data.DataColumn("LifePlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifePlan)
            Me.columnMedicalEligible = New Global.System.Data.DataColumn("MedicalEligible", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalEligible)
            Me.columnMedicalJoin = New Global.System.Data.DataColumn("MedicalJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalJoin)
            Me.columnMedicalWithdraw = New Global.System.Data.DataColumn("MedicalWithdraw", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalWithdraw)
            Me.columnMedicalPlan = New Global.System.Data.DataColumn("MedicalPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalPlan)
            Me.columnMedDepEligible = New Global.System.Data.DataColumn("MedDepEligible", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedDepEligible)
            Me.columnMedDepJoin = New Global.System.Data.DataColumn("MedDepJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedDepJoin)
            Me.columnMedDepWithdraw = New Global.System.Data.DataColumn("MedDepWithdraw", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedDepWithdraw)
            Me.columnMedDepPlan = New Global.System.Data.DataColumn("MedDepPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedDepPlan)
            Me.columnInsEligible = New Global.System.Data.DataColumn("InsEligible", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsEligible)
            Me.columnInsJoin = New Global.System.Data.DataColumn("InsJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsJoin)
            Me.columnInsWithdraw = New Global.System.Data.DataColumn("InsWithdraw", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsWithdraw)
            Me.columnInsPlan = New Global.System.Data.DataColumn("InsPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsPlan)
            Me.columnEmployID = New Global.System.Data.DataColumn("EmployID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployID)
            Me.columnPensionPlan = New Global.System.Data.DataColumn("PensionPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPensionPlan)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, true))
            Me.columnUniqueID.AutoIncrement = true
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = false
            Me.columnUniqueID.Unique = true
            Me.columnFourKPlan.MaxLength = 40
            Me.columnCreditPlan.MaxLength = 40
            Me.columnOtherPlan.MaxLength = 40
            Me.columnLifePlan.MaxLength = 40
            Me.columnMedicalPlan.MaxLength = 40
            Me.columnMedDepPlan.MaxLength = 40
            Me.columnInsPlan.MaxLength = 40
            Me.columnPensionPlan.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBenefitsRow() As BenefitsRow
            Return CType(Me.NewRow,BenefitsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BenefitsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BenefitsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BenefitsRowChangedEvent) Is Nothing) Then
                RaiseEvent BenefitsRowChanged(Me, New BenefitsRowChangeEvent(CType(e.Row,BenefitsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BenefitsRowChangingEvent) Is Nothing) Then
                RaiseEvent BenefitsRowChanging(Me, New BenefitsRowChangeEvent(CType(e.Row,BenefitsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
