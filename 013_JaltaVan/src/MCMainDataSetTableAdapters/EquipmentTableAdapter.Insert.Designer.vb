Option Strict Off
Option Explicit On

Namespace MCMainDataSetTableAdapters
    
    Partial Public Class EquipmentTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Description As String, ByVal Location As String, ByVal AssignedTo As String, ByVal Building As String, ByVal InService As Boolean, ByVal Manufacturer As String, ByVal VendorName As String, ByVal MeterValue As Global.System.Nullable(Of Integer), ByVal ServiceDate As Global.System.Nullable(Of Date), ByVal WarrantyInfo As String, ByVal EquipPic As String, ByVal ClientCnt As Global.System.Nullable(Of Integer), ByVal Notes As String, ByVal BarCode() As Byte, ByVal ModelNo As String, ByVal SerialNo As String, ByVal AssetNo As String, ByVal Reference As String, ByVal Cost As String, ByVal AppraisedValue As String, ByVal AppDate As String, ByVal Picture() As Byte, ByVal MeterType As Global.System.Nullable(Of Short), ByVal EquipType As Global.System.Nullable(Of Short), ByVal Room As String, ByVal SafetyInsID As Global.System.Nullable(Of Integer), ByVal Special As String, ByVal IsSub As Boolean, ByVal ParentName As String, ByVal ParentCnt As Global.System.Nullable(Of Integer), ByVal Selected As Boolean, ByVal EmployID As Global.System.Nullable(Of Integer), ByVal VendorID As Global.System.Nullable(Of Integer), ByVal LicYear As String, ByVal LicenseNo As String, ByVal PropertyName As String, ByVal LeaseID As Global.System.Nullable(Of Integer), ByVal GrpTitle As String, ByVal PurchaseType As Global.System.Nullable(Of Short), ByVal PurchaseCost As Global.System.Nullable(Of Single), ByVal BuyVendor As String, ByVal BuyVendorID As Global.System.Nullable(Of Integer), ByVal PONumber As String, ByVal AppType As Global.System.Nullable(Of Short), ByVal SalvageValue As Global.System.Nullable(Of Single), ByVal LifeTime As Global.System.Nullable(Of Single), ByVal CurrentStatus As Global.System.Nullable(Of Short), ByVal DateSold As Global.System.Nullable(Of Date), ByVal SalesPrice As Global.System.Nullable(Of Single), ByVal IsVehicle As Boolean, ByVal PlateNo As String, ByVal PurchaseDate As Global.System.Nullable(Of Date), ByVal Account As String, ByVal Attach1 As String, ByVal Attach2 As String, ByVal Attach3 As String, ByVal BarcodeText As String, ByVal Classification As String, ByVal LeaseCompany As String, ByVal LeaseEnd As Global.System.Nullable(Of Date), ByVal LeaseStart As Global.System.Nullable(Of Date), ByVal LicRenewal As Global.System.Nullable(Of Date), ByVal LicState As String, ByVal Ownership As Global.System.Nullable(Of Short), ByVal PropertyID As Global.System.Nullable(Of Integer), ByVal UseMeter As Boolean, ByVal User1 As String, ByVal User2 As String, ByVal User3 As String, ByVal User4 As String, ByVal User5 As String, ByVal User6 As String, ByVal User7 As String, ByVal User8 As String, ByVal VehicleNotes As String, ByVal WarrantyEnd As Global.System.Nullable(Of Date), ByVal WarrantyStart As Global.System.Nullable(Of Date)) As Integer
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Description, String)
            End If
            If (Location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Location, String)
            End If
            If (AssignedTo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AssignedTo, String)
            End If
            If (Building Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Building, String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(InService, Boolean)
            If (Manufacturer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Manufacturer, String)
            End If
            If (VendorName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(VendorName, String)
            End If
            If (MeterValue.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MeterValue.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ServiceDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ServiceDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (WarrantyInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(WarrantyInfo, String)
            End If
            If (EquipPic Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(EquipPic, String)
            End If
            If (ClientCnt.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ClientCnt.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Notes, String)
            End If
            If (BarCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(BarCode, Byte())
            End If
            If (ModelNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ModelNo, String)
            End If
            If (SerialNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SerialNo, String)
            End If
            If (AssetNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(AssetNo, String)
            End If
            If (Reference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Reference, String)
            End If
            If (Cost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Cost, String)
            End If
            If (AppraisedValue Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AppraisedValue, String)
            End If
            If (AppDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(AppDate, String)
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Picture, Byte())
            End If
            If (MeterType.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MeterType.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EquipType.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(EquipType.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Room Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Room, String)
            End If
            If (SafetyInsID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SafetyInsID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Special Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Special, String)
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(IsSub, Boolean)
            If (ParentName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ParentName, String)
            End If
            If (ParentCnt.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ParentCnt.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Selected, Boolean)
            If (EmployID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(EmployID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (VendorID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(VendorID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (LicYear Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(LicYear, String)
            End If
            If (LicenseNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(LicenseNo, String)
            End If
            If (PropertyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(PropertyName, String)
            End If
            If (LeaseID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(LeaseID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (GrpTitle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(GrpTitle, String)
            End If
            If (PurchaseType.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PurchaseType.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (PurchaseCost.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(PurchaseCost.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (BuyVendor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(BuyVendor, String)
            End If
            If (BuyVendorID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(BuyVendorID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PONumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(PONumber, String)
            End If
            If (AppType.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(AppType.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (SalvageValue.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(SalvageValue.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (LifeTime.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(LifeTime.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (CurrentStatus.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(CurrentStatus.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DateSold.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DateSold.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (SalesPrice.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(SalesPrice.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(IsVehicle, Boolean)
            If (PlateNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PlateNo, String)
            End If
            If (PurchaseDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PurchaseDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Account Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Account, String)
            End If
            If (Attach1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Attach1, String)
            End If
            If (Attach2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Attach2, String)
            End If
            If (Attach3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Attach3, String)
            End If
            If (BarcodeText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(BarcodeText, String)
            End If
            If (Classification Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Classification, String)
            End If
            If (LeaseCompany Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(LeaseCompany, String)
            End If
            If (LeaseEnd.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(LeaseEnd.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (LeaseStart.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(LeaseStart.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (LicRenewal.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(LicRenewal.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (LicState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(LicState, String)
            End If
            If (Ownership.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Ownership.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (PropertyID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PropertyID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(UseMeter, Boolean)
            If (User1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(User1, String)
            End If
            If (User2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(User2, String)
            End If
            If (User3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(User3, String)
            End If
            If (User4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(User4, String)
            End If
            If (User5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(User5, String)
            End If
            If (User6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(User6, String)
            End If
            If (User7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(User7, String)
            End If
            If (User8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(User8, String)
            End If
            If (VehicleNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(VehicleNotes, String)
            End If
            If (WarrantyEnd.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(WarrantyEnd.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (WarrantyStart.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(WarrantyStart.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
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
