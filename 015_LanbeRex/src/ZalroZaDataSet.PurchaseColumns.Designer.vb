Option Strict Off
Option Explicit On

' Column fields and properties of MCMainDataSet/ZalroZaDataSet tables that no generated slice holds.

Partial Public Class ZalroZaDataSet
    Partial Public Class PurchaseDataTable
        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property
        Public ReadOnly Property PONumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONum
            End Get
        End Property
        Public ReadOnly Property PODateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPODate
            End Get
        End Property
        Public ReadOnly Property DocTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocType
            End Get
        End Property
        Public ReadOnly Property SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplier
            End Get
        End Property
        Public ReadOnly Property PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriority
            End Get
        End Property
        Public ReadOnly Property DateRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateRequired
            End Get
        End Property
        Public ReadOnly Property DatePromisedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePromised
            End Get
        End Property
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        Public ReadOnly Property CostFreightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostFreight
            End Get
        End Property
        Public ReadOnly Property DateOrderedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOrdered
            End Get
        End Property
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        Public ReadOnly Property RequesterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequesterID
            End Get
        End Property
        Public ReadOnly Property ApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproved
            End Get
        End Property
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        Public ReadOnly Property CostTaxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostTaxes
            End Get
        End Property
        Public ReadOnly Property CostOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostOther
            End Get
        End Property
        Public ReadOnly Property IsBlanketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBlanket
            End Get
        End Property
        Public ReadOnly Property TaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxable
            End Get
        End Property
        Public ReadOnly Property VendorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorID
            End Get
        End Property
        Public ReadOnly Property BuyerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyer
            End Get
        End Property
        Public ReadOnly Property Approval1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproval1
            End Get
        End Property
        Public ReadOnly Property Approval2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproval2
            End Get
        End Property
        Public ReadOnly Property Approval3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproval3
            End Get
        End Property
        Public ReadOnly Property CostTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostTotal
            End Get
        End Property
        Public ReadOnly Property TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp
            End Get
        End Property
        Public ReadOnly Property ShipToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipTo
            End Get
        End Property
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        Public ReadOnly Property ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact
            End Get
        End Property
        Public ReadOnly Property ClientCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCnt
            End Get
        End Property
        Public ReadOnly Property TaskUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskUID
            End Get
        End Property
        Public ReadOnly Property UseEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseEmail
            End Get
        End Property
        Public ReadOnly Property SentEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSentEmail
            End Get
        End Property
    End Class
End Class
