Namespace ZalroZaDataSetTableAdapters
    
    Partial Public Class POSetupTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Company As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal ZipCode As String,  _
                    ByVal NextPO As String,  _
                    ByVal PhoneNo As String,  _
                    ByVal FaxNo As String,  _
                    ByVal POComments As String,  _
                    ByVal ShipTo As String,  _
                    ByVal TaxRate As String,  _
                    ByVal UsePOPrefix As Boolean,  _
                    ByVal UseTaxes As Boolean,  _
                    ByVal UseEmail As Boolean,  _
                    ByVal EMailTo As String,  _
                    ByVal ReqControl As String,  _
                    ByVal POControl As String,  _
                    ByVal UseISO As Boolean,  _
                    ByVal UsePOApproval As Boolean,  _
                    ByVal ApprovalText As String,  _
                    ByVal UseApproval As Global.System.Nullable(Of Short),  _
                    ByVal PrintPartsID As Global.System.Nullable(Of Short),  _
                    ByVal PrintCustom As Global.System.Nullable(Of Short),  _
                    ByVal PrintLandscape As Global.System.Nullable(Of Short),  _
                    ByVal IncludeRef As Global.System.Nullable(Of Short),  _
                    ByVal ISOReqs As String,  _
                    ByVal ISOPOS As String,  _
                    ByVal ReqComments As String,  _
                    ByVal PrintAcctInfo As Boolean,  _
                    ByVal PrintUnits As Boolean,  _
                    ByVal WarnPrintDuplicates As Boolean,  _
                    ByVal User1 As String,  _
                    ByVal User2 As String,  _
                    ByVal User3 As String,  _
                    ByVal User4 As String,  _
                    ByVal POOptions As String,  _
                    ByVal PODocStyle As Global.System.Nullable(Of Short),  _
                    ByVal POBackColor As Global.System.Nullable(Of Integer),  _
                    ByVal POOrientation As Global.System.Nullable(Of Short),  _
                    ByVal POPrintLine1 As Boolean,  _
                    ByVal POPrintLine2 As Boolean,  _
                    ByVal POPrintLine3 As Boolean,  _
                    ByVal POBorderVendor As Boolean,  _
                    ByVal POBorderItems As Boolean,  _
                    ByVal POBorderInfoLines As Boolean,  _
                    ByVal POUseColor As Boolean,  _
                    ByVal ReqBackColor As Global.System.Nullable(Of Integer),  _
                    ByVal ReqOrientation As Global.System.Nullable(Of Short),  _
                    ByVal ReqPrintUser As Global.System.Nullable(Of Short),  _
                    ByVal ReqUseBorders As Boolean,  _
                    ByVal ReqUseColor As Boolean,  _
                    ByVal QuoteUseColor As Boolean,  _
                    ByVal QuoteColor As Global.System.Nullable(Of Integer),  _
                    ByVal DefaultBuyerUID As Global.System.Nullable(Of Integer),  _
                    ByVal POForeColor As Global.System.Nullable(Of Integer),  _
                    ByVal ReqForeColor As Global.System.Nullable(Of Integer),  _
                    ByVal QuoteForeColor As Global.System.Nullable(Of Integer),  _
                    ByVal Conditions As String,  _
                    ByVal POPntConditions As Boolean,  _
                    ByVal ReqPntConditions As Boolean) As Integer
            If (Company Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Company,String)
            End If
            If (Address1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Address1,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Address2,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(State,String)
            End If
            If (ZipCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ZipCode,String)
            End If
            If (NextPO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(NextPO,String)
            End If
            If (PhoneNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PhoneNo,String)
            End If
            If (FaxNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FaxNo,String)
            End If
            If (POComments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(POComments,String)
            End If
            If (ShipTo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ShipTo,String)
            End If
            If (TaxRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(TaxRate,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(UsePOPrefix,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(UseTaxes,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(UseEmail,Boolean)
            If (EMailTo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(EMailTo,String)
            End If
            If (ReqControl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ReqControl,String)
            End If
            If (POControl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(POControl,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(UseISO,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(UsePOApproval,Boolean)
            If (ApprovalText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ApprovalText,String)
            End If
            If (UseApproval.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(UseApproval.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PrintPartsID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PrintPartsID.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PrintCustom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PrintCustom.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PrintLandscape.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PrintLandscape.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (IncludeRef.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(IncludeRef.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ISOReqs Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ISOReqs,String)
            End If
            If (ISOPOS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ISOPOS,String)
            End If
            If (ReqComments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ReqComments,String)
            End If
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(PrintAcctInfo,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(PrintUnits,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(WarnPrintDuplicates,Boolean)
            If (User1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(User1,String)
            End If
            If (User2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(User2,String)
            End If
            If (User3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(User3,String)
            End If
            If (User4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(User4,String)
            End If
            If (POOptions Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(POOptions,String)
            End If
            If (PODocStyle.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PODocStyle.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (POBackColor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(POBackColor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (POOrientation.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(POOrientation.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(POPrintLine1,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(POPrintLine2,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(POPrintLine3,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(POBorderVendor,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(POBorderItems,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(POBorderInfoLines,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(POUseColor,Boolean)
            If (ReqBackColor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ReqBackColor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ReqOrientation.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ReqOrientation.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ReqPrintUser.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ReqPrintUser.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(ReqUseBorders,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(ReqUseColor,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(QuoteUseColor,Boolean)
            If (QuoteColor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(QuoteColor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DefaultBuyerUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DefaultBuyerUID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (POForeColor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(POForeColor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ReqForeColor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ReqForeColor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (QuoteForeColor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(QuoteForeColor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Conditions Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Conditions,String)
            End If
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(POPntConditions,Boolean)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(ReqPntConditions,Boolean)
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
