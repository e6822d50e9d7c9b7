Option Strict Off
Option Explicit On

Namespace StoreDataSetCustomersTableAdapters
    
    Partial Public Class CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CustomerNo As Global.System.Nullable(Of Integer), ByVal FirstRegistered As Global.System.Nullable(Of Date), ByVal CustomerGroup As String, ByVal IsCompany As Boolean, ByVal CompanyName As String, ByVal ContactPerson As String, ByVal TaxNumber As String, ByVal UIDMnemo As String, ByVal TaxID As String, ByVal Anrede As String, ByVal Title As String, ByVal GivenName As String, ByVal FamilyName As String, ByVal Street As String, ByVal PostCode As String, ByVal City As String, ByVal Country As String, ByVal EUCountry As Boolean, ByVal Language As String, ByVal PhoneBusiness As String, ByVal PhonePrivate As String, ByVal PhoneMobile As String, ByVal Fax As String, ByVal Email1 As String, ByVal Email2 As String, ByVal Homepage As String, ByVal DiscountPercent As Global.System.Nullable(Of Integer), ByVal NoReminder As Boolean, ByVal NoTax As Boolean, ByVal Comments As String, ByVal PayBehaviour As String, ByVal PayConditions As String, ByVal PayDays As Global.System.Nullable(Of Integer), ByVal DeliveryStreet As String, ByVal DeliveryCity As String, ByVal DeliveryPhone As String, ByVal Image As String, ByVal UserText1 As String, ByVal UserText2 As String, ByVal UserText3 As String, ByVal Text1 As String, ByVal Text2 As String, ByVal Text3 As String, ByVal Text4 As String, ByVal Text5 As String, ByVal UserDate1 As Global.System.Nullable(Of Date), ByVal Date1 As Global.System.Nullable(Of Date), ByVal Date2 As Global.System.Nullable(Of Date), ByVal Date3 As Global.System.Nullable(Of Date), ByVal Date4 As Global.System.Nullable(Of Date), ByVal Number1 As Global.System.Nullable(Of Double), ByVal Number2 As Global.System.Nullable(Of Double), ByVal Number3 As Global.System.Nullable(Of Double), ByVal Number4 As Global.System.Nullable(Of Double), ByVal Number5 As Global.System.Nullable(Of Double), ByVal YesNo1 As Boolean, ByVal YesNo2 As Boolean, ByVal YesNo3 As Boolean, ByVal Link1 As String, ByVal Link2 As String, ByVal State As String) As Integer
            If (CustomerNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CustomerNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (FirstRegistered.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FirstRegistered.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CustomerGroup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CustomerGroup,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(IsCompany,Boolean)
            If (CompanyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CompanyName,String)
            End If
            If (ContactPerson Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ContactPerson,String)
            End If
            If (TaxNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(TaxNumber,String)
            End If
            If (UIDMnemo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(UIDMnemo,String)
            End If
            If (TaxID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(TaxID,String)
            End If
            If (Anrede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Anrede,String)
            End If
            If (Title Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Title,String)
            End If
            If (GivenName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(GivenName,String)
            End If
            If (FamilyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(FamilyName,String)
            End If
            If (Street Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Street,String)
            End If
            If (PostCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(PostCode,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(City,String)
            End If
            If (Country Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Country,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(EUCountry,Boolean)
            If (Language Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Language,String)
            End If
            If (PhoneBusiness Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PhoneBusiness,String)
            End If
            If (PhonePrivate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PhonePrivate,String)
            End If
            If (PhoneMobile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PhoneMobile,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Fax,String)
            End If
            If (Email1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Email1,String)
            End If
            If (Email2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Email2,String)
            End If
            If (Homepage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Homepage,String)
            End If
            If (DiscountPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DiscountPercent.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(NoReminder,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(NoTax,Boolean)
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Comments,String)
            End If
            If (PayBehaviour Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PayBehaviour,String)
            End If
            If (PayConditions Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PayConditions,String)
            End If
            If (PayDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PayDays.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (DeliveryStreet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(DeliveryStreet,String)
            End If
            If (DeliveryCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DeliveryCity,String)
            End If
            If (DeliveryPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DeliveryPhone,String)
            End If
            If (Image Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Image,String)
            End If
            If (UserText1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(UserText1,String)
            End If
            If (UserText2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(UserText2,String)
            End If
            If (UserText3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(UserText3,String)
            End If
            If (Text1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Text1,String)
            End If
            If (Text2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Text2,String)
            End If
            If (Text3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Text3,String)
            End If
            If (Text4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Text4,String)
            End If
            If (Text5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Text5,String)
            End If
            If (UserDate1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(UserDate1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Date1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Date1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Date2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Date2.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Date3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Date3.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Date4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Date4.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Number1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Number1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Number2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Number2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Number3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Number3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Number4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Number4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Number5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Number5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(YesNo1,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(YesNo2,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(YesNo3,Boolean)
            If (Link1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Link1,String)
            End If
            If (Link2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Link2,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(State,String)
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
