Option Strict Off
Option Explicit On

Namespace ZalroZaDataSetTableAdapters
    
    Partial Public Class PurchaseTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal PONum As String,  _
                    ByVal PODate As Global.System.Nullable(Of Date),  _
                    ByVal DocType As Global.System.Nullable(Of Short),  _
                    ByVal Supplier As String,  _
                    ByVal Priority As Global.System.Nullable(Of Short),  _
                    ByVal DateRequired As Global.System.Nullable(Of Date),  _
                    ByVal DatePromised As Global.System.Nullable(Of Date),  _
                    ByVal Status As Global.System.Nullable(Of Short),  _
                    ByVal CostFreight As Global.System.Nullable(Of Decimal),  _
                    ByVal DateOrdered As Global.System.Nullable(Of Date),  _
                    ByVal Category As Global.System.Nullable(Of Integer),  _
                    ByVal RequesterID As Global.System.Nullable(Of Integer),  _
                    ByVal Approved As Boolean,  _
                    ByVal Notes As String,  _
                    ByVal CostTaxes As Global.System.Nullable(Of Decimal),  _
                    ByVal CostOther As Global.System.Nullable(Of Decimal),  _
                    ByVal IsBlanket As Boolean,  _
                    ByVal Taxable As Boolean,  _
                    ByVal VendorID As Global.System.Nullable(Of Integer),  _
                    ByVal Buyer As Global.System.Nullable(Of Integer),  _
                    ByVal Approval1 As Global.System.Nullable(Of Integer),  _
                    ByVal Approval2 As Global.System.Nullable(Of Integer),  _
                    ByVal Approval3 As Global.System.Nullable(Of Integer),  _
                    ByVal CostTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Temp As String,  _
                    ByVal ShipTo As String,  _
                    ByVal Comments As String,  _
                    ByVal Contact As String,  _
                    ByVal ClientCnt As Global.System.Nullable(Of Integer),  _
                    ByVal TaskUID As Global.System.Nullable(Of Integer),  _
                    ByVal UseEmail As Boolean,  _
                    ByVal SentEmail As Boolean,  _
                    ByVal MailTo As String,  _
                    ByVal Department As String,  _
                    ByVal Classification As String,  _
                    ByVal POPrinted As Boolean,  _
                    ByVal ReqPrinted As Boolean,  _
                    ByVal BlanketCnt As Global.System.Nullable(Of Integer),  _
                    ByVal LastChange As Global.System.Nullable(Of Date),  _
                    ByVal Promised As Global.System.Nullable(Of Date),  _
                    ByVal Confirmation As String,  _
                    ByVal InvoiceNo As String,  _
                    ByVal DateCompleted As Global.System.Nullable(Of Date),  _
                    ByVal User1 As String,  _
                    ByVal User2 As String,  _
                    ByVal User3 As String,  _
                    ByVal User4 As String,  _
                    ByVal EmployCnt As Global.System.Nullable(Of Integer),  _
                    ByVal ReqNotes As String,  _
                    ByVal DocNotes As String,  _
                    ByVal User5 As String,  _
                    ByVal User6 As String,  _
                    ByVal User7 As String,  _
                    ByVal User8 As String,  _
                    ByVal VendorReference As String,  _
                    ByVal Terms As String,  _
                    ByVal FOB As String,  _
                    ByVal DatePaid As Global.System.Nullable(Of Date),  _
                    ByVal PaymentMethod As String,  _
                    ByVal Recorded As Boolean,  _
                    ByVal AssetID As Global.System.Nullable(Of Integer),  _
                    ByVal AssetName As String,  _
                    ByVal TaskRef As String,  _
                    ByVal Carrier As String,  _
                    ByVal CostCenter As String,  _
                    ByVal UsedOn As String,  _
                    ByVal Project As String) As Integer
            If (PONum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PONum,String)
            End If
            If (PODate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(PODate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DocType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DocType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Supplier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Supplier,String)
            End If
            If (Priority.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Priority.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DateRequired.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DateRequired.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DatePromised.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DatePromised.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Status.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Status.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CostFreight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CostFreight.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DateOrdered.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DateOrdered.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Category.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Category.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (RequesterID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(RequesterID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Approved,Boolean)
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Notes,String)
            End If
            If (CostTaxes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CostTaxes.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (CostOther.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CostOther.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(IsBlanket,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Taxable,Boolean)
            If (VendorID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(VendorID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Buyer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Buyer.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Approval1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Approval1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Approval2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Approval2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Approval3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Approval3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CostTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CostTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Temp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Temp,String)
            End If
            If (ShipTo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ShipTo,String)
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Comments,String)
            End If
            If (Contact Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Contact,String)
            End If
            If (ClientCnt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ClientCnt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TaskUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(TaskUID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(UseEmail,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(SentEmail,Boolean)
            If (MailTo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MailTo,String)
            End If
            If (Department Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Department,String)
            End If
            If (Classification Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Classification,String)
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(POPrinted,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(ReqPrinted,Boolean)
            If (BlanketCnt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(BlanketCnt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (LastChange.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(LastChange.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Promised.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Promised.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Confirmation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Confirmation,String)
            End If
            If (InvoiceNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(InvoiceNo,String)
            End If
            If (DateCompleted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DateCompleted.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (User1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(User1,String)
            End If
            If (User2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(User2,String)
            End If
            If (User3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(User3,String)
            End If
            If (User4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(User4,String)
            End If
            If (EmployCnt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(EmployCnt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ReqNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ReqNotes,String)
            End If
            If (DocNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DocNotes,String)
            End If
            If (User5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(User5,String)
            End If
            If (User6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(User6,String)
            End If
            If (User7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(User7,String)
            End If
            If (User8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(User8,String)
            End If
            If (VendorReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(VendorReference,String)
            End If
            If (Terms Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Terms,String)
            End If
            If (FOB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(FOB,String)
            End If
            If (DatePaid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(DatePaid.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (PaymentMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(PaymentMethod,String)
            End If
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Recorded,Boolean)
            If (AssetID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(AssetID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (AssetName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(AssetName,String)
            End If
            If (TaskRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(TaskRef,String)
            End If
            If (Carrier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Carrier,String)
            End If
            If (CostCenter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(CostCenter,String)
            End If
            If (UsedOn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(UsedOn,String)
            End If
            If (Project Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Project,String)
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
