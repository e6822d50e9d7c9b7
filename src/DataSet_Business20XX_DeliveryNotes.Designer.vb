'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_Business20XX_DeliveryNotes"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet_Business20XX_DeliveryNotes
    Inherits Global.System.Data.DataSet
    
    Private tableDeliveryNotes As DeliveryNotesDataTable
    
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
            If (Not (ds.Tables("DeliveryNotes")) Is Nothing) Then
                MyBase.Tables.Add(New DeliveryNotesDataTable(ds.Tables("DeliveryNotes")))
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
    Public ReadOnly Property DeliveryNotes() As DeliveryNotesDataTable
        Get
            Return Me.tableDeliveryNotes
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
        Dim cln As DataSet_Business20XX_DeliveryNotes = CType(MyBase.Clone,DataSet_Business20XX_DeliveryNotes)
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
            If (Not (ds.Tables("DeliveryNotes")) Is Nothing) Then
                MyBase.Tables.Add(New DeliveryNotesDataTable(ds.Tables("DeliveryNotes")))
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
        Me.tableDeliveryNotes = CType(MyBase.Tables("DeliveryNotes"),DeliveryNotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeliveryNotes) Is Nothing) Then
                Me.tableDeliveryNotes.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_Business20XX_DeliveryNotes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_Business20XX_DeliveryNotes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDeliveryNotes = New DeliveryNotesDataTable()
        MyBase.Tables.Add(Me.tableDeliveryNotes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeliveryNotes() As Boolean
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
        Dim ds As DataSet_Business20XX_DeliveryNotes = New DataSet_Business20XX_DeliveryNotes()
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
    
    Public Delegate Sub DeliveryNotesRowChangeEventHandler(ByVal sender As Object, ByVal e As DeliveryNotesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DeliveryNotesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeliveryNotesRow)
        
        Private columnAutoID As Global.System.Data.DataColumn
        
        Private columnintDeliveryNoteID As Global.System.Data.DataColumn
        
        Private columnstrDeliveryNoteNo As Global.System.Data.DataColumn
        
        Private columnDeliveryNoteDate As Global.System.Data.DataColumn
        
        Private columnPDFDeliveryNoteID As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnintCustomerNo As Global.System.Data.DataColumn
        
        Private columnstrCustomerNo As Global.System.Data.DataColumn
        
        Private columnTaxID As Global.System.Data.DataColumn
        
        Private columnTotalNet As Global.System.Data.DataColumn
        
        Private columnTotalGross As Global.System.Data.DataColumn
        
        Private columnPaymentReceivedDate As Global.System.Data.DataColumn
        
        Private columnIssuedByCompUser As Global.System.Data.DataColumn
        
        Private columnIssuedByName As Global.System.Data.DataColumn
        
        Private columnText1 As Global.System.Data.DataColumn
        
        Private columnText2 As Global.System.Data.DataColumn
        
        Private columnNumber1 As Global.System.Data.DataColumn
        
        Private columnNumber2 As Global.System.Data.DataColumn
        
        Private columnDate1 As Global.System.Data.DataColumn
        
        Private columnDate2 As Global.System.Data.DataColumn
        
        Private columnYesNo1 As Global.System.Data.DataColumn
        
        Private columnYesNo2 As Global.System.Data.DataColumn
        
        Private columnstrMemoM As Global.System.Data.DataColumn
        
        Private columnstrMemoText As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        Private columnInvoiced As Global.System.Data.DataColumn
        
        Private columnInvoicedByCompUser As Global.System.Data.DataColumn
        
        Private columnstrInvoiceNo As Global.System.Data.DataColumn
        
        Private columnPDFInvoiceID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DeliveryNotes"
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
        Public ReadOnly Property intDeliveryNoteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintDeliveryNoteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strDeliveryNoteNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrDeliveryNoteNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeliveryNoteDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeliveryNoteDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDFDeliveryNoteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDFDeliveryNoteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intCustomerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintCustomerNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strCustomerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrCustomerNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalNet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalGross
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentReceivedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentReceivedDate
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
        Public ReadOnly Property Text1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Number1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Number2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YesNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYesNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YesNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYesNo2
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
        Public ReadOnly Property InvoiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoicedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiced
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoicedByCompUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoicedByCompUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strInvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrInvoiceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDFInvoiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDFInvoiceID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DeliveryNotesRow
            Get
                Return CType(Me.Rows(index),DeliveryNotesRow)
            End Get
        End Property
        
        Public Event DeliveryNotesRowChanging As DeliveryNotesRowChangeEventHandler
        
        Public Event DeliveryNotesRowChanged As DeliveryNotesRowChangeEventHandler
        
        Public Event DeliveryNotesRowDeleting As DeliveryNotesRowChangeEventHandler
        
        Public Event DeliveryNotesRowDeleted As DeliveryNotesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDeliveryNotesRow(ByVal row As DeliveryNotesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDeliveryNotesRow(ByVal intDeliveryNoteID As Integer, ByVal strDeliveryNoteNo As String, ByVal DeliveryNoteDate As Date, ByVal PDFDeliveryNoteID As String, ByVal CustomerName As String, ByVal intCustomerNo As Integer, ByVal strCustomerNo As String, ByVal TaxID As String, ByVal TotalNet As Double, ByVal TotalGross As Double, ByVal PaymentReceivedDate As Date, ByVal IssuedByCompUser As String, ByVal IssuedByName As String, ByVal Text1 As String, ByVal Text2 As String, ByVal Number1 As Double, ByVal Number2 As Double, ByVal Date1 As Date, ByVal Date2 As Date, ByVal YesNo1 As Boolean, ByVal YesNo2 As Boolean, ByVal strMemoM As String, ByVal strMemoText As String, ByVal InvoiceDate As Date, ByVal Invoiced As String, ByVal InvoicedByCompUser As String, ByVal strInvoiceNo As String, ByVal PDFInvoiceID As String) As DeliveryNotesRow
            Dim rowDeliveryNotesRow As DeliveryNotesRow = CType(Me.NewRow,DeliveryNotesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, intDeliveryNoteID, strDeliveryNoteNo, DeliveryNoteDate, PDFDeliveryNoteID, CustomerName, intCustomerNo, strCustomerNo, TaxID, TotalNet, TotalGross, PaymentReceivedDate, IssuedByCompUser, IssuedByName, Text1, Text2, Number1, Number2, Date1, Date2, YesNo1, YesNo2, strMemoM, strMemoText, InvoiceDate, Invoiced, InvoicedByCompUser, strInvoiceNo, PDFInvoiceID}
            rowDeliveryNotesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDeliveryNotesRow)
            Return rowDeliveryNotesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPDFDeliveryNoteID(ByVal PDFDeliveryNoteID As String) As DeliveryNotesRow
            Return CType(Me.Rows.Find(New Object() {PDFDeliveryNoteID}),DeliveryNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DeliveryNotesDataTable = CType(MyBase.Clone,DeliveryNotesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DeliveryNotesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAutoID = MyBase.Columns("AutoID")
            Me.columnintDeliveryNoteID = MyBase.Columns("intDeliveryNoteID")
            Me.columnstrDeliveryNoteNo = MyBase.Columns("strDeliveryNoteNo")
            Me.columnDeliveryNoteDate = MyBase.Columns("DeliveryNoteDate")
            Me.columnPDFDeliveryNoteID = MyBase.Columns("PDFDeliveryNoteID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnintCustomerNo = MyBase.Columns("intCustomerNo")
            Me.columnstrCustomerNo = MyBase.Columns("strCustomerNo")
            Me.columnTaxID = MyBase.Columns("TaxID")
            Me.columnTotalNet = MyBase.Columns("TotalNet")
            Me.columnTotalGross = MyBase.Columns("TotalGross")
            Me.columnPaymentReceivedDate = MyBase.Columns("PaymentReceivedDate")
            Me.columnIssuedByCompUser = MyBase.Columns("IssuedByCompUser")
            Me.columnIssuedByName = MyBase.Columns("IssuedByName")
            Me.columnText1 = MyBase.Columns("Text1")
            Me.columnText2 = MyBase.Columns("Text2")
            Me.columnNumber1 = MyBase.Columns("Number1")
            Me.columnNumber2 = MyBase.Columns("Number2")
            Me.columnDate1 = MyBase.Columns("Date1")
            Me.columnDate2 = MyBase.Columns("Date2")
            Me.columnYesNo1 = MyBase.Columns("YesNo1")
            Me.columnYesNo2 = MyBase.Columns("YesNo2")
            Me.columnstrMemoM = MyBase.Columns("strMemoM")
            Me.columnstrMemoText = MyBase.Columns("strMemoText")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
            Me.columnInvoiced = MyBase.Columns("Invoiced")
            Me.columnInvoicedByCompUser = MyBase.Columns("InvoicedByCompUser")
            Me.columnstrInvoiceNo = MyBase.Columns("strInvoiceNo")
            Me.columnPDFInvoiceID = MyBase.Columns("PDFInvoiceID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAutoID = New Global.System.Data.DataColumn("AutoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoID)
            Me.columnintDeliveryNoteID = New Global.System.Data.DataColumn("intDeliveryNoteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintDeliveryNoteID)
            Me.columnstrDeliveryNoteNo = New Global.System.Data.DataColumn("strDeliveryNoteNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrDeliveryNoteNo)
            Me.columnDeliveryNoteDate = New Global.System.Data.DataColumn("DeliveryNoteDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryNoteDate)
            Me.columnPDFDeliveryNoteID = New Global.System.Data.DataColumn("PDFDeliveryNoteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDFDeliveryNoteID)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnintCustomerNo = New Global.System.Data.DataColumn("intCustomerNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintCustomerNo)
            Me.columnstrCustomerNo = New Global.System.Data.DataColumn("strCustomerNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrCustomerNo)
            Me.columnTaxID = New Global.System.Data.DataColumn("TaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxID)
            Me.columnTotalNet = New Global.System.Data.DataColumn("TotalNet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalNet)
            Me.columnTotalGross = New Global.System.Data.DataColumn("TotalGross", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGross)
            Me.columnPaymentReceivedDate = New Global.System.Data.DataColumn("PaymentReceivedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentReceivedDate)
            Me.columnIssuedByCompUser = New Global.System.Data.DataColumn("IssuedByCompUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedByCompUser)
            Me.columnIssuedByName = New Global.System.Data.DataColumn("IssuedByName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedByName)
            Me.columnText1 = New Global.System.Data.DataColumn("Text1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText1)
            Me.columnText2 = New Global.System.Data.DataColumn("Text2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText2)
            Me.columnNumber1 = New Global.System.Data.DataColumn("Number1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber1)
            Me.columnNumber2 = New Global.System.Data.DataColumn("Number2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber2)
            Me.columnDate1 = New Global.System.Data.DataColumn("Date1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate1)
            Me.columnDate2 = New Global.System.Data.DataColumn("Date2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate2)
            Me.columnYesNo1 = New Global.System.Data.DataColumn("YesNo1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYesNo1)
            Me.columnYesNo2 = New Global.System.Data.DataColumn("YesNo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYesNo2)
            Me.columnstrMemoM = New Global.System.Data.DataColumn("strMemoM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrMemoM)
            Me.columnstrMemoText = New Global.System.Data.DataColumn("strMemoText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrMemoText)
            Me.columnInvoiceDate = New Global.System.Data.DataColumn("InvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDate)
            Me.columnInvoiced = New Global.System.Data.DataColumn("Invoiced", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiced)
            Me.columnInvoicedByCompUser = New Global.System.Data.DataColumn("InvoicedByCompUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoicedByCompUser)
            Me.columnstrInvoiceNo = New Global.System.Data.DataColumn("strInvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrInvoiceNo)
            Me.columnPDFInvoiceID = New Global.System.Data.DataColumn("PDFInvoiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDFInvoiceID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPDFDeliveryNoteID}, true))
            Me.columnAutoID.AutoIncrement = true
            Me.columnAutoID.AutoIncrementSeed = -1
            Me.columnAutoID.AutoIncrementStep = -1
            Me.columnstrDeliveryNoteNo.MaxLength = 50
            Me.columnPDFDeliveryNoteID.AllowDBNull = false
            Me.columnPDFDeliveryNoteID.Unique = true
            Me.columnPDFDeliveryNoteID.MaxLength = 50
            Me.columnCustomerName.MaxLength = 50
            Me.columnstrCustomerNo.MaxLength = 20
            Me.columnTaxID.MaxLength = 10
            Me.columnIssuedByCompUser.MaxLength = 50
            Me.columnIssuedByName.MaxLength = 50
            Me.columnText1.MaxLength = 255
            Me.columnText2.MaxLength = 255
            Me.columnstrMemoM.MaxLength = 5
            Me.columnstrMemoText.MaxLength = 255
            Me.columnInvoiced.MaxLength = 5
            Me.columnInvoicedByCompUser.MaxLength = 50
            Me.columnstrInvoiceNo.MaxLength = 50
            Me.columnPDFInvoiceID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDeliveryNotesRow() As DeliveryNotesRow
            Return CType(Me.NewRow,DeliveryNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeliveryNotesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeliveryNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DeliveryNotesRowChangedEvent) Is Nothing) Then
                RaiseEvent DeliveryNotesRowChanged(Me, New DeliveryNotesRowChangeEvent(CType(e.Row,DeliveryNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DeliveryNotesRowChangingEvent) Is Nothing) Then
                RaiseEvent DeliveryNotesRowChanging(Me, New DeliveryNotesRowChangeEvent(CType(e.Row,DeliveryNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DeliveryNotesRowDeletedEvent) Is Nothing) Then
                RaiseEvent DeliveryNotesRowDeleted(Me, New DeliveryNotesRowChangeEvent(CType(e.Row,DeliveryNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DeliveryNotesRowDeletingEvent) Is Nothing) Then
                RaiseEvent DeliveryNotesRowDeleting(Me, New DeliveryNotesRowChangeEvent(CType(e.Row,DeliveryNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDeliveryNotesRow(ByVal row As DeliveryNotesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_Business20XX_DeliveryNotes = New DataSet_Business20XX_DeliveryNotes()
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
            attribute2.FixedValue = "DeliveryNotesDataTable"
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
    Public Class DeliveryNotesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeliveryNotes As DeliveryNotesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeliveryNotes = CType(Me.Table,DeliveryNotesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.AutoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AutoID in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.AutoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intDeliveryNoteID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.intDeliveryNoteIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte intDeliveryNoteID in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.intDeliveryNoteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strDeliveryNoteNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.strDeliveryNoteNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strDeliveryNoteNo in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.strDeliveryNoteNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeliveryNoteDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.DeliveryNoteDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DeliveryNoteDate in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.DeliveryNoteDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDFDeliveryNoteID() As String
            Get
                Return CType(Me(Me.tableDeliveryNotes.PDFDeliveryNoteIDColumn),String)
            End Get
            Set
                Me(Me.tableDeliveryNotes.PDFDeliveryNoteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomerName in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intCustomerNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.intCustomerNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte intCustomerNo in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.intCustomerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strCustomerNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.strCustomerNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strCustomerNo in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.strCustomerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.TaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxID in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.TaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalNet() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.TotalNetColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TotalNet in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.TotalNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalGross() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.TotalGrossColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TotalGross in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.TotalGrossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentReceivedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.PaymentReceivedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PaymentReceivedDate in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.PaymentReceivedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssuedByCompUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.IssuedByCompUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IssuedByCompUser in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.IssuedByCompUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssuedByName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.IssuedByNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IssuedByName in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.IssuedByNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.Text1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text1 in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.Text1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.Text2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text2 in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.Text2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.Number1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Number1 in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.Number1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.Number2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Number2 in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.Number2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.Date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Date1 in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.Date2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Date2 in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YesNo1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.YesNo1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte YesNo1 in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.YesNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YesNo2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.YesNo2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte YesNo2 in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.YesNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strMemoM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.strMemoMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strMemoM in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.strMemoMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strMemoText() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.strMemoTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strMemoText in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.strMemoTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.InvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InvoiceDate in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.InvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Invoiced() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.InvoicedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Invoiced in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.InvoicedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoicedByCompUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.InvoicedByCompUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InvoicedByCompUser in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.InvoicedByCompUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strInvoiceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.strInvoiceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strInvoiceNo in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.strInvoiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDFInvoiceID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeliveryNotes.PDFInvoiceIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PDFInvoiceID in Tabelle DeliveryNotes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeliveryNotes.PDFInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoIDNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.AutoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoIDNull()
            Me(Me.tableDeliveryNotes.AutoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintDeliveryNoteIDNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.intDeliveryNoteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintDeliveryNoteIDNull()
            Me(Me.tableDeliveryNotes.intDeliveryNoteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrDeliveryNoteNoNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.strDeliveryNoteNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrDeliveryNoteNoNull()
            Me(Me.tableDeliveryNotes.strDeliveryNoteNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeliveryNoteDateNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.DeliveryNoteDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeliveryNoteDateNull()
            Me(Me.tableDeliveryNotes.DeliveryNoteDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableDeliveryNotes.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.intCustomerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintCustomerNoNull()
            Me(Me.tableDeliveryNotes.intCustomerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.strCustomerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrCustomerNoNull()
            Me(Me.tableDeliveryNotes.strCustomerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxIDNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.TaxIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxIDNull()
            Me(Me.tableDeliveryNotes.TaxIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNetNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.TotalNetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNetNull()
            Me(Me.tableDeliveryNotes.TotalNetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalGrossNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.TotalGrossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalGrossNull()
            Me(Me.tableDeliveryNotes.TotalGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentReceivedDateNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.PaymentReceivedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentReceivedDateNull()
            Me(Me.tableDeliveryNotes.PaymentReceivedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssuedByCompUserNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.IssuedByCompUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssuedByCompUserNull()
            Me(Me.tableDeliveryNotes.IssuedByCompUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssuedByNameNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.IssuedByNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssuedByNameNull()
            Me(Me.tableDeliveryNotes.IssuedByNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText1Null() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.Text1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText1Null()
            Me(Me.tableDeliveryNotes.Text1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText2Null() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.Text2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText2Null()
            Me(Me.tableDeliveryNotes.Text2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumber1Null() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.Number1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumber1Null()
            Me(Me.tableDeliveryNotes.Number1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumber2Null() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.Number2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumber2Null()
            Me(Me.tableDeliveryNotes.Number2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate1Null() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate1Null()
            Me(Me.tableDeliveryNotes.Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate2Null() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate2Null()
            Me(Me.tableDeliveryNotes.Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYesNo1Null() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.YesNo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYesNo1Null()
            Me(Me.tableDeliveryNotes.YesNo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYesNo2Null() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.YesNo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYesNo2Null()
            Me(Me.tableDeliveryNotes.YesNo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrMemoMNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.strMemoMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrMemoMNull()
            Me(Me.tableDeliveryNotes.strMemoMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrMemoTextNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.strMemoTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrMemoTextNull()
            Me(Me.tableDeliveryNotes.strMemoTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceDateNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.InvoiceDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceDateNull()
            Me(Me.tableDeliveryNotes.InvoiceDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoicedNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.InvoicedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoicedNull()
            Me(Me.tableDeliveryNotes.InvoicedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoicedByCompUserNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.InvoicedByCompUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoicedByCompUserNull()
            Me(Me.tableDeliveryNotes.InvoicedByCompUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrInvoiceNoNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.strInvoiceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrInvoiceNoNull()
            Me(Me.tableDeliveryNotes.strInvoiceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDFInvoiceIDNull() As Boolean
            Return Me.IsNull(Me.tableDeliveryNotes.PDFInvoiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDFInvoiceIDNull()
            Me(Me.tableDeliveryNotes.PDFInvoiceIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DeliveryNotesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DeliveryNotesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DeliveryNotesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DeliveryNotesRow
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
