' Inserts one product row by copying 55 arguments, by position, into the insert command's
' parameters at indices 0 to 54, then running that command. A nullable value argument with no
' value becomes DBNull, and so does a string argument that is Nothing. Boolean arguments are
' always sent as given. The connection is opened only if it is not already open. It is closed
' afterwards only if it was closed on entry, so a caller can keep one connection open across
' several inserts.
Namespace StoreDataSetProductsTableAdapters
    
    Partial Public Class ProductsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The attributes mark this as the component's default insert method for data-source
        ''' designers and make the debugger step over it. Arguments reach the command only through
        ''' fixed parameter indices. The argument order, the indices below and the command's
        ''' parameter list must therefore stay aligned, and a new column needs both a new argument
        ''' and a new index. The result is whatever ExecuteNonQuery reports, normally the number of
        ''' rows inserted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Function Insert(ByVal No As Global.System.Nullable(Of Integer), ByVal [Group] As String, ByVal Name As String, ByVal Description As String, ByVal RegDate As Global.System.Nullable(Of Date), ByVal RegBy As String, ByVal SerialNo As String, ByVal BarCode As String, ByVal Comments As String, ByVal Units As String, ByVal PurchasePrice As Global.System.Nullable(Of Double), ByVal SalesPriceNet As Global.System.Nullable(Of Double), ByVal TaxRate As Global.System.Nullable(Of Single), ByVal TaxAmount As Global.System.Nullable(Of Double), ByVal SalesPriceGross As Global.System.Nullable(Of Double), ByVal SalesPriceMin As Global.System.Nullable(Of Double), ByVal SalesPriceMax As Global.System.Nullable(Of Double), ByVal DiscountYesNo As Boolean, ByVal DiscountPercent As Global.System.Nullable(Of Single), ByVal DisplayWarehouse As Boolean, ByVal Stock As Global.System.Nullable(Of Double), ByVal StockMin As Global.System.Nullable(Of Integer), ByVal StockMax As Global.System.Nullable(Of Integer), ByVal Warehouse As String, ByVal SupplierNo As Global.System.Nullable(Of Integer), ByVal SupplierName As String, ByVal SuppliersArticleNo As String, ByVal Available As Boolean, ByVal UnavailableSince As Global.System.Nullable(Of Date), ByVal QtyOrdered As Global.System.Nullable(Of Integer), ByVal OrderedOn As Global.System.Nullable(Of Date), ByVal ArtOrServ As String, ByVal Image1 As String, ByVal Image2 As String, ByVal Image3 As String, ByVal Image4 As String, ByVal Link1 As String, ByVal Link2 As String, ByVal LastEntryDate As Global.System.Nullable(Of Date), ByVal LastEntryBy As String, ByVal Text1 As String, ByVal Text2 As String, ByVal Text3 As String, ByVal Number1 As Global.System.Nullable(Of Double), ByVal Number2 As Global.System.Nullable(Of Double), ByVal Number3 As Global.System.Nullable(Of Double), ByVal Date1 As Global.System.Nullable(Of Date), ByVal Date2 As Global.System.Nullable(Of Date), ByVal Date3 As Global.System.Nullable(Of Date), ByVal YesNo1 As Boolean, ByVal YesNo2 As Boolean, ByVal YesNo3 As Boolean, ByVal StockNetValue As Global.System.Nullable(Of Double), ByVal StockWeight As Global.System.Nullable(Of Double), ByVal UnitWeight As Global.System.Nullable(Of Single)) As Integer
            ' Nullable value arguments follow one pattern. When a value is present, the unwrapped
            ' value is stored in the parameter; otherwise DBNull.Value is stored, because ADO.NET
            ' expresses SQL NULL with DBNull rather than Nothing. Example: No = 42 sends 42, and
            ' No = Nothing sends DBNull.
            If (No.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(No.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' String arguments are tested only for Nothing. An empty string is not Nothing, so
            ' Group = "" stores an empty string in the column, not NULL. Whitespace is passed
            ' through untrimmed.
            If ([Group] Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType([Group],String)
            End If
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Name,String)
            End If
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Description,String)
            End If
            ' Date arguments follow the nullable pattern. A missing value stores NULL, not Date's
            ' default value.
            If (RegDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(RegDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (RegBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(RegBy,String)
            End If
            If (SerialNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SerialNo,String)
            End If
            If (BarCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(BarCode,String)
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Comments,String)
            End If
            If (Units Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Units,String)
            End If
            ' No range or consistency check is made on the numeric arguments. Whatever the caller
            ' passes, including zero or negative amounts, reaches the database unchanged.
            If (PurchasePrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PurchasePrice.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (SalesPriceNet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SalesPriceNet.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            ' TaxRate is a Single, so the parameter receives a Single rather than a Double. A
            ' value such as 0.19 is held at Single precision before it reaches the provider.
            If (TaxRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(TaxRate.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (TaxAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(TaxAmount.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (SalesPriceGross.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SalesPriceGross.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (SalesPriceMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SalesPriceMin.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SalesPriceMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SalesPriceMax.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' Boolean arguments are not nullable, so each is always sent as True or False. This
            ' method can never set these columns to NULL.
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(DiscountYesNo,Boolean)
            If (DiscountPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DiscountPercent.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' Indices run in one unbroken sequence from 0 to 54, whatever the argument type. This
            ' flag therefore takes slot 19, directly after DiscountPercent at 18.
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(DisplayWarehouse,Boolean)
            If (Stock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Stock.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' StockMin and StockMax are Integer while Stock is Double. Each boxed parameter value
            ' keeps the type of its own argument.
            If (StockMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(StockMin.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (StockMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(StockMax.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Warehouse Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Warehouse,String)
            End If
            ' SupplierNo and SupplierName are set independently. Passing one without the other is
            ' accepted here.
            If (SupplierNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SupplierNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (SupplierName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SupplierName,String)
            End If
            If (SuppliersArticleNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SuppliersArticleNo,String)
            End If
            ' Available is always written, and UnavailableSince is set independently of it. Any
            ' pairing, such as True with a date or False with NULL, is passed through unchanged.
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Available,Boolean)
            If (UnavailableSince.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(UnavailableSince.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' QtyOrdered and OrderedOn are also independent. A quantity with no date, or a date
            ' with no quantity, is accepted.
            If (QtyOrdered.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(QtyOrdered.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (OrderedOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(OrderedOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ArtOrServ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ArtOrServ,String)
            End If
            ' Image and link values are plain strings written as given. Nothing here checks what
            ' they refer to.
            If (Image1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Image1,String)
            End If
            If (Image2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Image2,String)
            End If
            If (Image3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Image3,String)
            End If
            If (Image4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Image4,String)
            End If
            If (Link1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Link1,String)
            End If
            If (Link2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Link2,String)
            End If
            ' LastEntryDate and LastEntryBy come from the caller. Nothing here fills in the
            ' current time, so passing Nothing stores NULL.
            If (LastEntryDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(LastEntryDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (LastEntryBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(LastEntryBy,String)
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
            ' The numbered Text, Number, Date and YesNo groups fill indices 40 through 51 in that
            ' order. Each uses the pattern for its type shown above.
            If (Number1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Number1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Number2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Number2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Number3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Number3.Value,Double)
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
            ' These three flags, at indices 49 to 51, are always written as True or False, like
            ' the other Boolean arguments.
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(YesNo1,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(YesNo2,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(YesNo3,Boolean)
            If (StockNetValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(StockNetValue.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (StockWeight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(StockWeight.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            ' UnitWeight at index 54 is the last parameter. If the command holds fewer than 55
            ' parameters, the indexer throws while the values are still being set. Because that
            ' happens before the connection is touched, no connection is opened in that case.
            If (UnitWeight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(UnitWeight.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            ' The state is captured before any Open so that the Finally block can tell whether
            ' this method opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is a flags enumeration, so the And mask tests only the Open bit. A
            ' state that includes Open together with another flag still counts as open, and no
            ' second Open is attempted.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' This call sits outside the Try. If it throws, the Finally block does not run and
                ' the exception goes straight to the caller.
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' There is no Catch. Any database error, such as a constraint violation,
                ' propagates to the caller after the Finally block has restored the connection
                ' state.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection that was Closed on entry is closed again, and one the caller
                ' left open stays open. Example: closed on entry means it is opened, the insert
                ' runs, then it is closed; open on entry means it is still open after the insert.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
