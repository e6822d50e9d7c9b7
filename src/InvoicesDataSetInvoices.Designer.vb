Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("InvoicesDataSetInvoices"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class InvoicesDataSetInvoices
    Inherits Global.System.Data.DataSet
    
    Private tableInvoices As InvoicesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Invoices")) Is Nothing) Then
                MyBase.Tables.Add(New InvoicesDataTable(ds.Tables("Invoices")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoices() As InvoicesDataTable
        Get
            Return Me.tableInvoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As InvoicesDataSetInvoices = CType(MyBase.Clone,InvoicesDataSetInvoices)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Invoices")) Is Nothing) Then
                MyBase.Tables.Add(New InvoicesDataTable(ds.Tables("Invoices")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableInvoices = CType(MyBase.Tables("Invoices"),InvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoices) Is Nothing) Then
                Me.tableInvoices.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "InvoicesDataSetInvoices"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/InvoicesDataSetInvoices.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInvoices = New InvoicesDataTable()
        MyBase.Tables.Add(Me.tableInvoices)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvoices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As InvoicesDataSetInvoices = New InvoicesDataSetInvoices()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub InvoicesRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoicesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InvoicesDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvoicesRow)
        
        Private columnAutoID As Global.System.Data.DataColumn
        
        Private columnintInvoiceID As Global.System.Data.DataColumn
        
        Private columnstrInvoiceNo As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        Private columnPDFInvoiceID As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnCustomerNo As Global.System.Data.DataColumn
        
        Private columnInvoiceTotalNet As Global.System.Data.DataColumn
        
        Private columnTaxID As Global.System.Data.DataColumn
        
        Private columnTaxRatePercent As Global.System.Data.DataColumn
        
        Private columnTaxAmount As Global.System.Data.DataColumn
        
        Private columnInvoiceReceivableDebit As Global.System.Data.DataColumn
        
        Private columnPaymentReceivedCredit As Global.System.Data.DataColumn
        
        Private columnCashDebitAccount As Global.System.Data.DataColumn
        
        Private columnSalesIncomeCredit As Global.System.Data.DataColumn
        
        Private columntax0 As Global.System.Data.DataColumn
        
        Private columnTaxAmount0 As Global.System.Data.DataColumn
        
        Private columntax1 As Global.System.Data.DataColumn
        
        Private columnTaxAmount1 As Global.System.Data.DataColumn
        
        Private columntax2 As Global.System.Data.DataColumn
        
        Private columnTaxAmount2 As Global.System.Data.DataColumn
        
        Private columntax3 As Global.System.Data.DataColumn
        
        Private columnTaxAmount3 As Global.System.Data.DataColumn
        
        Private columnTaxPayableCredit As Global.System.Data.DataColumn
        
        Private columnPaymentReceivedDate As Global.System.Data.DataColumn
        
        Private columnPaidYN As Global.System.Data.DataColumn
        
        Private columnIssuedByCompUser As Global.System.Data.DataColumn
        
        Private columnIssuedByName As Global.System.Data.DataColumn
        
        Private columnDueDate As Global.System.Data.DataColumn
        
        Private columnOverdueDate1 As Global.System.Data.DataColumn
        
        Private columnOverdue1YN As Global.System.Data.DataColumn
        
        Private columnReminder1 As Global.System.Data.DataColumn
        
        Private columnOverdueDate2 As Global.System.Data.DataColumn
        
        Private columnOverdue2YN As Global.System.Data.DataColumn
        
        Private columnReminder2 As Global.System.Data.DataColumn
        
        Private columnOverdueDate3 As Global.System.Data.DataColumn
        
        Private columnOverdue3YN As Global.System.Data.DataColumn
        
        Private columnReminder3YN As Global.System.Data.DataColumn
        
        Private columnstrMemoM As Global.System.Data.DataColumn
        
        Private columnstrMemoText As Global.System.Data.DataColumn
        
        Private columnstrDocType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Invoices"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intInvoiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintInvoiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strInvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrInvoiceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDFInvoiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDFInvoiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceTotalNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceTotalNet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxRatePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRatePercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceReceivableDebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceReceivableDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentReceivedCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentReceivedCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CashDebitAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashDebitAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesIncomeCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesIncomeCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tax0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntax0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxAmount0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmount0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxAmount1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmount1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxAmount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmount2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tax3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntax3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxAmount3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmount3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxPayableCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPayableCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentReceivedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentReceivedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaidYNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidYN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssuedByCompUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuedByCompUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssuedByNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuedByName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OverdueDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverdueDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Overdue1YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverdue1YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reminder1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReminder1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OverdueDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverdueDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Overdue2YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverdue2YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reminder2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReminder2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OverdueDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverdueDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Overdue3YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverdue3YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reminder3YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReminder3YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strMemoMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrMemoM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strMemoTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrMemoText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strDocTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrDocType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvoicesRow
            Get
                Return CType(Me.Rows(index),InvoicesRow)
            End Get
        End Property
        
        Public Event InvoicesRowChanging As InvoicesRowChangeEventHandler
        
        Public Event InvoicesRowChanged As InvoicesRowChangeEventHandler
        
        Public Event InvoicesRowDeleting As InvoicesRowChangeEventHandler
        
        Public Event InvoicesRowDeleted As InvoicesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInvoicesRow(ByVal row As InvoicesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInvoicesRow( _
                    ByVal intInvoiceID As Integer,  _
                    ByVal strInvoiceNo As String,  _
                    ByVal InvoiceDate As Date,  _
                    ByVal PDFInvoiceID As String,  _
                    ByVal CustomerName As String,  _
                    ByVal CustomerNo As Integer,  _
                    ByVal InvoiceTotalNet As Double,  _
                    ByVal TaxID As String,  _
                    ByVal TaxRatePercent As Single,  _
                    ByVal TaxAmount As Double,  _
                    ByVal InvoiceReceivableDebit As Double,  _
                    ByVal PaymentReceivedCredit As Double,  _
                    ByVal CashDebitAccount As String,  _
                    ByVal SalesIncomeCredit As Double,  _
                    ByVal tax0 As Single,  _
                    ByVal TaxAmount0 As Double,  _
                    ByVal tax1 As Single,  _
                    ByVal TaxAmount1 As Double,  _
                    ByVal tax2 As Single,  _
                    ByVal TaxAmount2 As Double,  _
                    ByVal tax3 As Single,  _
                    ByVal TaxAmount3 As Double,  _
                    ByVal TaxPayableCredit As Double,  _
                    ByVal PaymentReceivedDate As Date,  _
                    ByVal PaidYN As Boolean,  _
                    ByVal IssuedByCompUser As String,  _
                    ByVal IssuedByName As String,  _
                    ByVal DueDate As Date,  _
                    ByVal OverdueDate1 As Date,  _
                    ByVal Overdue1YN As Boolean,  _
                    ByVal Reminder1 As Boolean,  _
                    ByVal OverdueDate2 As Date,  _
                    ByVal Overdue2YN As Boolean,  _
                    ByVal Reminder2 As Boolean,  _
                    ByVal OverdueDate3 As Date,  _
                    ByVal Overdue3YN As Boolean,  _
                    ByVal Reminder3YN As Boolean,  _
                    ByVal strMemoM As String,  _
                    ByVal strMemoText As String,  _
                    ByVal strDocType As String) As InvoicesRow
            Dim rowInvoicesRow As InvoicesRow = CType(Me.NewRow,InvoicesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, intInvoiceID, strInvoiceNo, InvoiceDate, PDFInvoiceID, CustomerName, CustomerNo, InvoiceTotalNet, TaxID, TaxRatePercent, TaxAmount, InvoiceReceivableDebit, PaymentReceivedCredit, CashDebitAccount, SalesIncomeCredit, tax0, TaxAmount0, tax1, TaxAmount1, tax2, TaxAmount2, tax3, TaxAmount3, TaxPayableCredit, PaymentReceivedDate, PaidYN, IssuedByCompUser, IssuedByName, DueDate, OverdueDate1, Overdue1YN, Reminder1, OverdueDate2, Overdue2YN, Reminder2, OverdueDate3, Overdue3YN, Reminder3YN, strMemoM, strMemoText, strDocType}
            rowInvoicesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInvoicesRow)
            Return rowInvoicesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPDFInvoiceID(ByVal PDFInvoiceID As String) As InvoicesRow
            Return CType(Me.Rows.Find(New Object() {PDFInvoiceID}),InvoicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoicesDataTable = CType(MyBase.Clone,InvoicesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvoicesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAutoID = MyBase.Columns("AutoID")
            Me.columnintInvoiceID = MyBase.Columns("intInvoiceID")
            Me.columnstrInvoiceNo = MyBase.Columns("strInvoiceNo")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
            Me.columnPDFInvoiceID = MyBase.Columns("PDFInvoiceID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerNo = MyBase.Columns("CustomerNo")
            Me.columnInvoiceTotalNet = MyBase.Columns("InvoiceTotalNet")
            Me.columnTaxID = MyBase.Columns("TaxID")
            Me.columnTaxRatePercent = MyBase.Columns("TaxRatePercent")
            Me.columnTaxAmount = MyBase.Columns("TaxAmount")
            Me.columnInvoiceReceivableDebit = MyBase.Columns("InvoiceReceivableDebit")
            Me.columnPaymentReceivedCredit = MyBase.Columns("PaymentReceivedCredit")
            Me.columnCashDebitAccount = MyBase.Columns("CashDebitAccount")
            Me.columnSalesIncomeCredit = MyBase.Columns("SalesIncomeCredit")
            Me.columntax0 = MyBase.Columns("tax0")
            Me.columnTaxAmount0 = MyBase.Columns("TaxAmount0")
            Me.columntax1 = MyBase.Columns("tax1")
            Me.columnTaxAmount1 = MyBase.Columns("TaxAmount1")
            Me.columntax2 = MyBase.Columns("tax2")
            Me.columnTaxAmount2 = MyBase.Columns("TaxAmount2")
            Me.columntax3 = MyBase.Columns("tax3")
            Me.columnTaxAmount3 = MyBase.Columns("TaxAmount3")
            Me.columnTaxPayableCredit = MyBase.Columns("TaxPayableCredit")
            Me.columnPaymentReceivedDate = MyBase.Columns("PaymentReceivedDate")
            Me.columnPaidYN = MyBase.Columns("PaidYN")
            Me.columnIssuedByCompUser = MyBase.Columns("IssuedByCompUser")
            Me.columnIssuedByName = MyBase.Columns("IssuedByName")
            Me.columnDueDate = MyBase.Columns("DueDate")
            Me.columnOverdueDate1 = MyBase.Columns("OverdueDate1")
            Me.columnOverdue1YN = MyBase.Columns("Overdue1YN")
            Me.columnReminder1 = MyBase.Columns("Reminder1")
            Me.columnOverdueDate2 = MyBase.Columns("OverdueDate2")
            Me.columnOverdue2YN = MyBase.Columns("Overdue2YN")
            Me.columnReminder2 = MyBase.Columns("Reminder2")
            Me.columnOverdueDate3 = MyBase.Columns("OverdueDate3")
            Me.columnOverdue3YN = MyBase.Columns("Overdue3YN")
            Me.columnReminder3YN = MyBase.Columns("Reminder3YN")
            Me.columnstrMemoM = MyBase.Columns("strMemoM")
            Me.columnstrMemoText = MyBase.Columns("strMemoText")
            Me.columnstrDocType = MyBase.Columns("strDocType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAutoID = New Global.System.Data.DataColumn("AutoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoID)
            Me.columnintInvoiceID = New Global.System.Data.DataColumn("intInvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintInvoiceID)
            Me.columnstrInvoiceNo = New Global.System.Data.DataColumn("strInvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrInvoiceNo)
            Me.columnInvoiceDate = New Global.System.Data.DataColumn("InvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDate)
            Me.columnPDFInvoiceID = New Global.System.Data.DataColumn("PDFInvoiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDFInvoiceID)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnCustomerNo = New Global.System.Data.DataColumn("CustomerNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerNo)
            Me.columnInvoiceTotalNet = New Global.System.Data.DataColumn("InvoiceTotalNet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceTotalNet)
            Me.columnTaxID = New Global.System.Data.DataColumn("TaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxID)
            Me.columnTaxRatePercent = New Global.System.Data.DataColumn("TaxRatePercent", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRatePercent)
            Me.columnTaxAmount = New Global.System.Data.DataColumn("TaxAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount)
            Me.columnInvoiceReceivableDebit = New Global.System.Data.DataColumn("InvoiceReceivableDebit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceReceivableDebit)
            Me.columnPaymentReceivedCredit = New Global.System.Data.DataColumn("PaymentReceivedCredit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentReceivedCredit)
            Me.columnCashDebitAccount = New Global.System.Data.DataColumn("CashDebitAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashDebitAccount)
            Me.columnSalesIncomeCredit = New Global.System.Data.DataColumn("SalesIncomeCredit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesIncomeCredit)
            Me.columntax0 = New Global.System.Data.DataColumn("tax0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax0)
            Me.columnTaxAmount0 = New Global.System.Data.DataColumn("TaxAmount0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount0)
            Me.columntax1 = New Global.System.Data.DataColumn("tax1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax1)
            Me.columnTaxAmount1 = New Global.System.Data.DataColumn("TaxAmount1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount1)
            Me.columntax2 = New Global.System.Data.DataColumn("tax2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax2)
            Me.columnTaxAmount2 = New Global.System.Data.DataColumn("TaxAmount2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount2)
            Me.columntax3 = New Global.System.Data.DataColumn("tax3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax3)
            Me.columnTaxAmount3 = New Global.System.Data.DataColumn("TaxAmount3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount3)
            Me.columnTaxPayableCredit = New Global.System.Data.DataColumn("TaxPayableCredit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxPayableCredit)
            Me.columnPaymentReceivedDate = New Global.System.Data.DataColumn("PaymentReceivedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentReceivedDate)
            Me.columnPaidYN = New Global.System.Data.DataColumn("PaidYN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidYN)
            Me.columnIssuedByCompUser = New Global.System.Data.DataColumn("IssuedByCompUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedByCompUser)
            Me.columnIssuedByName = New Global.System.Data.DataColumn("IssuedByName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedByName)
            Me.columnDueDate = New Global.System.Data.DataColumn("DueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueDate)
            Me.columnOverdueDate1 = New Global.System.Data.DataColumn("OverdueDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverdueDate1)
            Me.columnOverdue1YN = New Global.System.Data.DataColumn("Overdue1YN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverdue1YN)
            Me.columnReminder1 = New Global.System.Data.DataColumn("Reminder1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReminder1)
            Me.columnOverdueDate2 = New Global.System.Data.DataColumn("OverdueDate2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverdueDate2)
            Me.columnOverdue2YN = New Global.System.Data.DataColumn("Overdue2YN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverdue2YN)
            Me.columnReminder2 = New Global.System.Data.DataColumn("Reminder2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReminder2)
            Me.columnOverdueDate3 = New Global.System.Data.DataColumn("OverdueDate3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverdueDate3)
            Me.columnOverdue3YN = New Global.System.Data.DataColumn("Overdue3YN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverdue3YN)
            Me.columnReminder3YN = New Global.System.Data.DataColumn("Reminder3YN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReminder3YN)
            Me.columnstrMemoM = New Global.System.Data.DataColumn("strMemoM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrMemoM)
            Me.columnstrMemoText = New Global.System.Data.DataColumn("strMemoText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrMemoText)
            Me.columnstrDocType = New Global.System.Data.DataColumn("strDocType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrDocType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPDFInvoiceID}, true))
            Me.columnAutoID.AutoIncrement = true
            Me.columnAutoID.AutoIncrementSeed = -1
            Me.columnAutoID.AutoIncrementStep = -1
            Me.columnstrInvoiceNo.MaxLength = 50
            Me.columnPDFInvoiceID.AllowDBNull = false
            Me.columnPDFInvoiceID.Unique = true
            Me.columnPDFInvoiceID.MaxLength = 50
            Me.columnCustomerName.MaxLength = 50
            Me.columnTaxID.MaxLength = 10
            Me.columnCashDebitAccount.MaxLength = 50
            Me.columnIssuedByCompUser.MaxLength = 50
            Me.columnIssuedByName.MaxLength = 50
            Me.columnstrMemoM.MaxLength = 5
            Me.columnstrMemoText.MaxLength = 255
            Me.columnstrDocType.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInvoicesRow() As InvoicesRow
            Return CType(Me.NewRow,InvoicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvoicesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvoicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvoicesRowChangedEvent) Is Nothing) Then
                RaiseEvent InvoicesRowChanged(Me, New InvoicesRowChangeEvent(CType(e.Row,InvoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvoicesRowChangingEvent) Is Nothing) Then
                RaiseEvent InvoicesRowChanging(Me, New InvoicesRowChangeEvent(CType(e.Row,InvoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvoicesRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvoicesRowDeleted(Me, New InvoicesRowChangeEvent(CType(e.Row,InvoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvoicesRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvoicesRowDeleting(Me, New InvoicesRowChangeEvent(CType(e.Row,InvoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInvoicesRow(ByVal row As InvoicesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As InvoicesDataSetInvoices = New InvoicesDataSetInvoices()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InvoicesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InvoicesRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoices As InvoicesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoices = CType(Me.Table,InvoicesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.AutoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AutoID in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.AutoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intInvoiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.intInvoiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte intInvoiceID in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.intInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strInvoiceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.strInvoiceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strInvoiceNo in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.strInvoiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.InvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InvoiceDate in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.InvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDFInvoiceID() As String
            Get
                Return CType(Me(Me.tableInvoices.PDFInvoiceIDColumn),String)
            End Get
            Set
                Me(Me.tableInvoices.PDFInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomerName in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.CustomerNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomerNo in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.CustomerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceTotalNet() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.InvoiceTotalNetColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InvoiceTotalNet in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.InvoiceTotalNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.TaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxID in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.TaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRatePercent() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.TaxRatePercentColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxRatePercent in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.TaxRatePercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.TaxAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxAmount in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceReceivableDebit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.InvoiceReceivableDebitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InvoiceReceivableDebit in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.InvoiceReceivableDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentReceivedCredit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.PaymentReceivedCreditColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PaymentReceivedCredit in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.PaymentReceivedCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashDebitAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.CashDebitAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CashDebitAccount in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.CashDebitAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesIncomeCredit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.SalesIncomeCreditColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SalesIncomeCredit in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.SalesIncomeCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.tax0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tax0 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.tax0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxAmount0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.TaxAmount0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxAmount0 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.TaxAmount0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.tax1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tax1 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.tax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxAmount1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.TaxAmount1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxAmount1 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.TaxAmount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.tax2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tax2 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.tax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxAmount2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.TaxAmount2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxAmount2 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.TaxAmount2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.tax3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tax3 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.tax3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxAmount3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.TaxAmount3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxAmount3 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.TaxAmount3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxPayableCredit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.TaxPayableCreditColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxPayableCredit in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.TaxPayableCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentReceivedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.PaymentReceivedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PaymentReceivedDate in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.PaymentReceivedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaidYN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.PaidYNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PaidYN in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.PaidYNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssuedByCompUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.IssuedByCompUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IssuedByCompUser in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.IssuedByCompUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssuedByName() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.IssuedByNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IssuedByName in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.IssuedByNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.DueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DueDate in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.DueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverdueDate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.OverdueDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OverdueDate1 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.OverdueDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Overdue1YN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.Overdue1YNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Overdue1YN in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.Overdue1YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reminder1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.Reminder1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reminder1 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.Reminder1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverdueDate2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.OverdueDate2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OverdueDate2 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.OverdueDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Overdue2YN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.Overdue2YNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Overdue2YN in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.Overdue2YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reminder2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.Reminder2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reminder2 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.Reminder2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverdueDate3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.OverdueDate3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OverdueDate3 in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.OverdueDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Overdue3YN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.Overdue3YNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Overdue3YN in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.Overdue3YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reminder3YN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.Reminder3YNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reminder3YN in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.Reminder3YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strMemoM() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.strMemoMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strMemoM in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.strMemoMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strMemoText() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.strMemoTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strMemoText in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.strMemoTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strDocType() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoices.strDocTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strDocType in Tabelle Invoices ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoices.strDocTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoIDNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.AutoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoIDNull()
            Me(Me.tableInvoices.AutoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintInvoiceIDNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.intInvoiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintInvoiceIDNull()
            Me(Me.tableInvoices.intInvoiceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrInvoiceNoNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.strInvoiceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrInvoiceNoNull()
            Me(Me.tableInvoices.strInvoiceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceDateNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.InvoiceDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceDateNull()
            Me(Me.tableInvoices.InvoiceDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableInvoices.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.CustomerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNoNull()
            Me(Me.tableInvoices.CustomerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceTotalNetNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.InvoiceTotalNetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceTotalNetNull()
            Me(Me.tableInvoices.InvoiceTotalNetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxIDNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.TaxIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxIDNull()
            Me(Me.tableInvoices.TaxIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxRatePercentNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.TaxRatePercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxRatePercentNull()
            Me(Me.tableInvoices.TaxRatePercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxAmountNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.TaxAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxAmountNull()
            Me(Me.tableInvoices.TaxAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceReceivableDebitNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.InvoiceReceivableDebitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceReceivableDebitNull()
            Me(Me.tableInvoices.InvoiceReceivableDebitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentReceivedCreditNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.PaymentReceivedCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentReceivedCreditNull()
            Me(Me.tableInvoices.PaymentReceivedCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashDebitAccountNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.CashDebitAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashDebitAccountNull()
            Me(Me.tableInvoices.CashDebitAccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesIncomeCreditNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.SalesIncomeCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesIncomeCreditNull()
            Me(Me.tableInvoices.SalesIncomeCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax0Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.tax0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax0Null()
            Me(Me.tableInvoices.tax0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxAmount0Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.TaxAmount0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxAmount0Null()
            Me(Me.tableInvoices.TaxAmount0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax1Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.tax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax1Null()
            Me(Me.tableInvoices.tax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxAmount1Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.TaxAmount1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxAmount1Null()
            Me(Me.tableInvoices.TaxAmount1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax2Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.tax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax2Null()
            Me(Me.tableInvoices.tax2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxAmount2Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.TaxAmount2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxAmount2Null()
            Me(Me.tableInvoices.TaxAmount2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax3Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.tax3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax3Null()
            Me(Me.tableInvoices.tax3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxAmount3Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.TaxAmount3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxAmount3Null()
            Me(Me.tableInvoices.TaxAmount3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxPayableCreditNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.TaxPayableCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxPayableCreditNull()
            Me(Me.tableInvoices.TaxPayableCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentReceivedDateNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.PaymentReceivedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentReceivedDateNull()
            Me(Me.tableInvoices.PaymentReceivedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaidYNNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.PaidYNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaidYNNull()
            Me(Me.tableInvoices.PaidYNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssuedByCompUserNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.IssuedByCompUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssuedByCompUserNull()
            Me(Me.tableInvoices.IssuedByCompUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssuedByNameNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.IssuedByNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssuedByNameNull()
            Me(Me.tableInvoices.IssuedByNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDueDateNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.DueDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDueDateNull()
            Me(Me.tableInvoices.DueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverdueDate1Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.OverdueDate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverdueDate1Null()
            Me(Me.tableInvoices.OverdueDate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverdue1YNNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.Overdue1YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverdue1YNNull()
            Me(Me.tableInvoices.Overdue1YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReminder1Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.Reminder1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReminder1Null()
            Me(Me.tableInvoices.Reminder1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverdueDate2Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.OverdueDate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverdueDate2Null()
            Me(Me.tableInvoices.OverdueDate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverdue2YNNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.Overdue2YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverdue2YNNull()
            Me(Me.tableInvoices.Overdue2YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReminder2Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.Reminder2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReminder2Null()
            Me(Me.tableInvoices.Reminder2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverdueDate3Null() As Boolean
            Return Me.IsNull(Me.tableInvoices.OverdueDate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverdueDate3Null()
            Me(Me.tableInvoices.OverdueDate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverdue3YNNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.Overdue3YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverdue3YNNull()
            Me(Me.tableInvoices.Overdue3YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReminder3YNNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.Reminder3YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReminder3YNNull()
            Me(Me.tableInvoices.Reminder3YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrMemoMNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.strMemoMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrMemoMNull()
            Me(Me.tableInvoices.strMemoMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrMemoTextNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.strMemoTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrMemoTextNull()
            Me(Me.tableInvoices.strMemoTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrDocTypeNull() As Boolean
            Return Me.IsNull(Me.tableInvoices.strDocTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrDocTypeNull()
            Me(Me.tableInvoices.strDocTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InvoicesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InvoicesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InvoicesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As InvoicesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
