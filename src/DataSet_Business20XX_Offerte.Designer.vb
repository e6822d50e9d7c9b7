'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_Business20XX_Offerte"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DataSet_Business20XX_Offerte
    Inherits Global.System.Data.DataSet
    
    Private tableOfferte As OfferteDataTable
    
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
            If (Not (ds.Tables("Offerte")) Is Nothing) Then
                MyBase.Tables.Add(New OfferteDataTable(ds.Tables("Offerte")))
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
    Public ReadOnly Property Offerte() As OfferteDataTable
        Get
            Return Me.tableOfferte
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
        Dim cln As DataSet_Business20XX_Offerte = CType(MyBase.Clone,DataSet_Business20XX_Offerte)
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
            If (Not (ds.Tables("Offerte")) Is Nothing) Then
                MyBase.Tables.Add(New OfferteDataTable(ds.Tables("Offerte")))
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
        Me.tableOfferte = CType(MyBase.Tables("Offerte"),OfferteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOfferte) Is Nothing) Then
                Me.tableOfferte.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_Business20XX_Offerte"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_Business20XX_Offerte.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOfferte = New OfferteDataTable()
        MyBase.Tables.Add(Me.tableOfferte)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOfferte() As Boolean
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
        Dim ds As DataSet_Business20XX_Offerte = New DataSet_Business20XX_Offerte()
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
    
    Public Delegate Sub OfferteRowChangeEventHandler(ByVal sender As Object, ByVal e As OfferteRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class OfferteDataTable
        Inherits Global.System.Data.TypedTableBase(Of OfferteRow)
        
        Private columnAutoID As Global.System.Data.DataColumn
        
        Private columnintOffertID As Global.System.Data.DataColumn
        
        Private columnstrOffertNo As Global.System.Data.DataColumn
        
        Private columnOffertDate As Global.System.Data.DataColumn
        
        Private columnPDFOffertID As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnCustomerNo As Global.System.Data.DataColumn
        
        Private columnOffertTotalNet As Global.System.Data.DataColumn
        
        Private columnTaxAmount As Global.System.Data.DataColumn
        
        Private columnOffertTotalGross As Global.System.Data.DataColumn
        
        Private columntax0 As Global.System.Data.DataColumn
        
        Private columnTaxAmount0 As Global.System.Data.DataColumn
        
        Private columntax1 As Global.System.Data.DataColumn
        
        Private columnTaxAmount1 As Global.System.Data.DataColumn
        
        Private columntax2 As Global.System.Data.DataColumn
        
        Private columnTaxAmount2 As Global.System.Data.DataColumn
        
        Private columntax3 As Global.System.Data.DataColumn
        
        Private columnTaxAmount3 As Global.System.Data.DataColumn
        
        Private columnIssuedByCompUser As Global.System.Data.DataColumn
        
        Private columnIssuedByName As Global.System.Data.DataColumn
        
        Private columnstrMemoM As Global.System.Data.DataColumn
        
        Private columnstrMemoText As Global.System.Data.DataColumn
        
        Private columnText1 As Global.System.Data.DataColumn
        
        Private columnText2 As Global.System.Data.DataColumn
        
        Private columnNumber1 As Global.System.Data.DataColumn
        
        Private columnNumber2 As Global.System.Data.DataColumn
        
        Private columnDate1 As Global.System.Data.DataColumn
        
        Private columnDate2 As Global.System.Data.DataColumn
        
        Private columnYesNo1 As Global.System.Data.DataColumn
        
        Private columnYesNo2 As Global.System.Data.DataColumn
        
        Private columnOfferAcceptedYN As Global.System.Data.DataColumn
        
        Private columnOfferAcceptedDate As Global.System.Data.DataColumn
        
        Private columnDelNoteYN As Global.System.Data.DataColumn
        
        Private columnstrDelNoteNo As Global.System.Data.DataColumn
        
        Private columnPDFDelNoteID As Global.System.Data.DataColumn
        
        Private columnDelNoteDate As Global.System.Data.DataColumn
        
        Private columnDelNoteByCompUser As Global.System.Data.DataColumn
        
        Private columnDelNoteByName As Global.System.Data.DataColumn
        
        Private columnInvoicedYN As Global.System.Data.DataColumn
        
        Private columnstrInvoiceNo As Global.System.Data.DataColumn
        
        Private columnPDFInvoiceID As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        Private columnInvoicedByCompUser As Global.System.Data.DataColumn
        
        Private columnInvoicedByName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Offerte"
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
        Public ReadOnly Property intOffertIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintOffertID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strOffertNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrOffertNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffertDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffertDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDFOffertIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDFOffertID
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
        Public ReadOnly Property OffertTotalNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffertTotalNet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffertTotalGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffertTotalGross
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
        Public ReadOnly Property OfferAcceptedYNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfferAcceptedYN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OfferAcceptedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfferAcceptedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelNoteYNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelNoteYN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strDelNoteNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrDelNoteNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDFDelNoteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDFDelNoteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelNoteDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelNoteDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelNoteByCompUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelNoteByCompUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelNoteByNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelNoteByName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoicedYNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoicedYN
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoicedByCompUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoicedByCompUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoicedByNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoicedByName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OfferteRow
            Get
                Return CType(Me.Rows(index),OfferteRow)
            End Get
        End Property
        
        Public Event OfferteRowChanging As OfferteRowChangeEventHandler
        
        Public Event OfferteRowChanged As OfferteRowChangeEventHandler
        
        Public Event OfferteRowDeleting As OfferteRowChangeEventHandler
        
        Public Event OfferteRowDeleted As OfferteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOfferteRow(ByVal row As OfferteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOfferteRow( _
                    ByVal intOffertID As Integer,  _
                    ByVal strOffertNo As String,  _
                    ByVal OffertDate As Date,  _
                    ByVal PDFOffertID As String,  _
                    ByVal CustomerName As String,  _
                    ByVal CustomerNo As Integer,  _
                    ByVal OffertTotalNet As Double,  _
                    ByVal TaxAmount As Double,  _
                    ByVal OffertTotalGross As Double,  _
                    ByVal tax0 As Single,  _
                    ByVal TaxAmount0 As Double,  _
                    ByVal tax1 As Single,  _
                    ByVal TaxAmount1 As Double,  _
                    ByVal tax2 As Single,  _
                    ByVal TaxAmount2 As Double,  _
                    ByVal tax3 As Single,  _
                    ByVal TaxAmount3 As Double,  _
                    ByVal IssuedByCompUser As String,  _
                    ByVal IssuedByName As String,  _
                    ByVal strMemoM As String,  _
                    ByVal strMemoText As String,  _
                    ByVal Text1 As String,  _
                    ByVal Text2 As String,  _
                    ByVal Number1 As Double,  _
                    ByVal Number2 As Double,  _
                    ByVal Date1 As Date,  _
                    ByVal Date2 As Date,  _
                    ByVal YesNo1 As Boolean,  _
                    ByVal YesNo2 As Boolean,  _
                    ByVal OfferAcceptedYN As String,  _
                    ByVal OfferAcceptedDate As Date,  _
                    ByVal DelNoteYN As String,  _
                    ByVal strDelNoteNo As String,  _
                    ByVal PDFDelNoteID As String,  _
                    ByVal DelNoteDate As Date,  _
                    ByVal DelNoteByCompUser As String,  _
                    ByVal DelNoteByName As String,  _
                    ByVal InvoicedYN As String,  _
                    ByVal strInvoiceNo As String,  _
                    ByVal PDFInvoiceID As String,  _
                    ByVal InvoiceDate As Date,  _
                    ByVal InvoicedByCompUser As String,  _
                    ByVal InvoicedByName As String) As OfferteRow
            Dim rowOfferteRow As OfferteRow = CType(Me.NewRow,OfferteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, intOffertID, strOffertNo, OffertDate, PDFOffertID, CustomerName, CustomerNo, OffertTotalNet, TaxAmount, OffertTotalGross, tax0, TaxAmount0, tax1, TaxAmount1, tax2, TaxAmount2, tax3, TaxAmount3, IssuedByCompUser, IssuedByName, strMemoM, strMemoText, Text1, Text2, Number1, Number2, Date1, Date2, YesNo1, YesNo2, OfferAcceptedYN, OfferAcceptedDate, DelNoteYN, strDelNoteNo, PDFDelNoteID, DelNoteDate, DelNoteByCompUser, DelNoteByName, InvoicedYN, strInvoiceNo, PDFInvoiceID, InvoiceDate, InvoicedByCompUser, InvoicedByName}
            rowOfferteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOfferteRow)
            Return rowOfferteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPDFOffertID(ByVal PDFOffertID As String) As OfferteRow
            Return CType(Me.Rows.Find(New Object() {PDFOffertID}),OfferteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OfferteDataTable = CType(MyBase.Clone,OfferteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OfferteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAutoID = MyBase.Columns("AutoID")
            Me.columnintOffertID = MyBase.Columns("intOffertID")
            Me.columnstrOffertNo = MyBase.Columns("strOffertNo")
            Me.columnOffertDate = MyBase.Columns("OffertDate")
            Me.columnPDFOffertID = MyBase.Columns("PDFOffertID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerNo = MyBase.Columns("CustomerNo")
            Me.columnOffertTotalNet = MyBase.Columns("OffertTotalNet")
            Me.columnTaxAmount = MyBase.Columns("TaxAmount")
            Me.columnOffertTotalGross = MyBase.Columns("OffertTotalGross")
            Me.columntax0 = MyBase.Columns("tax0")
            Me.columnTaxAmount0 = MyBase.Columns("TaxAmount0")
            Me.columntax1 = MyBase.Columns("tax1")
            Me.columnTaxAmount1 = MyBase.Columns("TaxAmount1")
            Me.columntax2 = MyBase.Columns("tax2")
            Me.columnTaxAmount2 = MyBase.Columns("TaxAmount2")
            Me.columntax3 = MyBase.Columns("tax3")
            Me.columnTaxAmount3 = MyBase.Columns("TaxAmount3")
            Me.columnIssuedByCompUser = MyBase.Columns("IssuedByCompUser")
            Me.columnIssuedByName = MyBase.Columns("IssuedByName")
            Me.columnstrMemoM = MyBase.Columns("strMemoM")
            Me.columnstrMemoText = MyBase.Columns("strMemoText")
            Me.columnText1 = MyBase.Columns("Text1")
            Me.columnText2 = MyBase.Columns("Text2")
            Me.columnNumber1 = MyBase.Columns("Number1")
            Me.columnNumber2 = MyBase.Columns("Number2")
            Me.columnDate1 = MyBase.Columns("Date1")
            Me.columnDate2 = MyBase.Columns("Date2")
            Me.columnYesNo1 = MyBase.Columns("YesNo1")
            Me.columnYesNo2 = MyBase.Columns("YesNo2")
            Me.columnOfferAcceptedYN = MyBase.Columns("OfferAcceptedYN")
            Me.columnOfferAcceptedDate = MyBase.Columns("OfferAcceptedDate")
            Me.columnDelNoteYN = MyBase.Columns("DelNoteYN")
            Me.columnstrDelNoteNo = MyBase.Columns("strDelNoteNo")
            Me.columnPDFDelNoteID = MyBase.Columns("PDFDelNoteID")
            Me.columnDelNoteDate = MyBase.Columns("DelNoteDate")
            Me.columnDelNoteByCompUser = MyBase.Columns("DelNoteByCompUser")
            Me.columnDelNoteByName = MyBase.Columns("DelNoteByName")
            Me.columnInvoicedYN = MyBase.Columns("InvoicedYN")
            Me.columnstrInvoiceNo = MyBase.Columns("strInvoiceNo")
            Me.columnPDFInvoiceID = MyBase.Columns("PDFInvoiceID")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
            Me.columnInvoicedByCompUser = MyBase.Columns("InvoicedByCompUser")
            Me.columnInvoicedByName = MyBase.Columns("InvoicedByName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAutoID = New Global.System.Data.DataColumn("AutoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoID)
            Me.columnintOffertID = New Global.System.Data.DataColumn("intOffertID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintOffertID)
            Me.columnstrOffertNo = New Global.System.Data.DataColumn("strOffertNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrOffertNo)
            Me.columnOffertDate = New Global.System.Data.DataColumn("OffertDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffertDate)
            Me.columnPDFOffertID = New Global.System.Data.DataColumn("PDFOffertID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDFOffertID)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnCustomerNo = New Global.System.Data.DataColumn("CustomerNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerNo)
            Me.columnOffertTotalNet = New Global.System.Data.DataColumn("OffertTotalNet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffertTotalNet)
            Me.columnTaxAmount = New Global.System.Data.DataColumn("TaxAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount)
            Me.columnOffertTotalGross = New Global.System.Data.DataColumn("OffertTotalGross", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffertTotalGross)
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
            Me.columnIssuedByCompUser = New Global.System.Data.DataColumn("IssuedByCompUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedByCompUser)
            Me.columnIssuedByName = New Global.System.Data.DataColumn("IssuedByName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedByName)
            Me.columnstrMemoM = New Global.System.Data.DataColumn("strMemoM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrMemoM)
            Me.columnstrMemoText = New Global.System.Data.DataColumn("strMemoText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrMemoText)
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
            Me.columnOfferAcceptedYN = New Global.System.Data.DataColumn("OfferAcceptedYN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfferAcceptedYN)
            Me.columnOfferAcceptedDate = New Global.System.Data.DataColumn("OfferAcceptedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfferAcceptedDate)
            Me.columnDelNoteYN = New Global.System.Data.DataColumn("DelNoteYN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelNoteYN)
            Me.columnstrDelNoteNo = New Global.System.Data.DataColumn("strDelNoteNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrDelNoteNo)
            Me.columnPDFDelNoteID = New Global.System.Data.DataColumn("PDFDelNoteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDFDelNoteID)
            Me.columnDelNoteDate = New Global.System.Data.DataColumn("DelNoteDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelNoteDate)
            Me.columnDelNoteByCompUser = New Global.System.Data.DataColumn("DelNoteByCompUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelNoteByCompUser)
            Me.columnDelNoteByName = New Global.System.Data.DataColumn("DelNoteByName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelNoteByName)
            Me.columnInvoicedYN = New Global.System.Data.DataColumn("InvoicedYN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoicedYN)
            Me.columnstrInvoiceNo = New Global.System.Data.DataColumn("strInvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrInvoiceNo)
            Me.columnPDFInvoiceID = New Global.System.Data.DataColumn("PDFInvoiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDFInvoiceID)
            Me.columnInvoiceDate = New Global.System.Data.DataColumn("InvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDate)
            Me.columnInvoicedByCompUser = New Global.System.Data.DataColumn("InvoicedByCompUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoicedByCompUser)
            Me.columnInvoicedByName = New Global.System.Data.DataColumn("InvoicedByName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoicedByName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPDFOffertID}, true))
            Me.columnAutoID.AutoIncrement = true
            Me.columnAutoID.AutoIncrementSeed = -1
            Me.columnAutoID.AutoIncrementStep = -1
            Me.columnstrOffertNo.MaxLength = 50
            Me.columnPDFOffertID.AllowDBNull = false
            Me.columnPDFOffertID.Unique = true
            Me.columnPDFOffertID.MaxLength = 50
            Me.columnCustomerName.MaxLength = 50
            Me.columnIssuedByCompUser.MaxLength = 50
            Me.columnIssuedByName.MaxLength = 50
            Me.columnstrMemoM.MaxLength = 5
            Me.columnstrMemoText.MaxLength = 255
            Me.columnText1.MaxLength = 255
            Me.columnText2.MaxLength = 255
            Me.columnOfferAcceptedYN.MaxLength = 5
            Me.columnDelNoteYN.MaxLength = 5
            Me.columnstrDelNoteNo.MaxLength = 50
            Me.columnPDFDelNoteID.MaxLength = 50
            Me.columnDelNoteByCompUser.MaxLength = 50
            Me.columnDelNoteByName.MaxLength = 50
            Me.columnInvoicedYN.MaxLength = 5
            Me.columnstrInvoiceNo.MaxLength = 50
            Me.columnPDFInvoiceID.MaxLength = 50
            Me.columnInvoicedByCompUser.MaxLength = 50
            Me.columnInvoicedByName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOfferteRow() As OfferteRow
            Return CType(Me.NewRow,OfferteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OfferteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OfferteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OfferteRowChanged(Me, New OfferteRowChangeEvent(CType(e.Row,OfferteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OfferteRowChanging(Me, New OfferteRowChangeEvent(CType(e.Row,OfferteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OfferteRowDeleted(Me, New OfferteRowChangeEvent(CType(e.Row,OfferteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OfferteRowDeleting(Me, New OfferteRowChangeEvent(CType(e.Row,OfferteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOfferteRow(ByVal row As OfferteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_Business20XX_Offerte = New DataSet_Business20XX_Offerte()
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
            attribute2.FixedValue = "OfferteDataTable"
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
    Public Class OfferteRow
        Inherits Global.System.Data.DataRow
        
        Private tableOfferte As OfferteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOfferte = CType(Me.Table,OfferteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.AutoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AutoID in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.AutoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intOffertID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.intOffertIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte intOffertID in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.intOffertIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strOffertNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.strOffertNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strOffertNo in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.strOffertNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffertDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.OffertDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OffertDate in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.OffertDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDFOffertID() As String
            Get
                Return CType(Me(Me.tableOfferte.PDFOffertIDColumn),String)
            End Get
            Set
                Me(Me.tableOfferte.PDFOffertIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomerName in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.CustomerNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomerNo in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.CustomerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffertTotalNet() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.OffertTotalNetColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OffertTotalNet in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.OffertTotalNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.TaxAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxAmount in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffertTotalGross() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.OffertTotalGrossColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OffertTotalGross in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.OffertTotalGrossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.tax0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tax0 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.tax0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxAmount0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.TaxAmount0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxAmount0 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.TaxAmount0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.tax1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tax1 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.tax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxAmount1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.TaxAmount1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxAmount1 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.TaxAmount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.tax2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tax2 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.tax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxAmount2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.TaxAmount2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxAmount2 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.TaxAmount2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.tax3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tax3 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.tax3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxAmount3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.TaxAmount3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxAmount3 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.TaxAmount3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssuedByCompUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.IssuedByCompUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IssuedByCompUser in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.IssuedByCompUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssuedByName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.IssuedByNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IssuedByName in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.IssuedByNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strMemoM() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.strMemoMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strMemoM in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.strMemoMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strMemoText() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.strMemoTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strMemoText in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.strMemoTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.Text1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text1 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.Text1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.Text2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text2 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.Text2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.Number1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Number1 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.Number1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.Number2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Number2 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.Number2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.Date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Date1 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.Date2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Date2 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YesNo1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.YesNo1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte YesNo1 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.YesNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YesNo2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.YesNo2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte YesNo2 in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.YesNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OfferAcceptedYN() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.OfferAcceptedYNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OfferAcceptedYN in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.OfferAcceptedYNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OfferAcceptedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.OfferAcceptedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OfferAcceptedDate in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.OfferAcceptedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelNoteYN() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.DelNoteYNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DelNoteYN in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.DelNoteYNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strDelNoteNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.strDelNoteNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strDelNoteNo in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.strDelNoteNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDFDelNoteID() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.PDFDelNoteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PDFDelNoteID in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.PDFDelNoteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelNoteDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.DelNoteDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DelNoteDate in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.DelNoteDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelNoteByCompUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.DelNoteByCompUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DelNoteByCompUser in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.DelNoteByCompUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelNoteByName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.DelNoteByNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DelNoteByName in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.DelNoteByNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoicedYN() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.InvoicedYNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InvoicedYN in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.InvoicedYNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strInvoiceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.strInvoiceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte strInvoiceNo in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.strInvoiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDFInvoiceID() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.PDFInvoiceIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PDFInvoiceID in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.PDFInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.InvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InvoiceDate in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.InvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoicedByCompUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.InvoicedByCompUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InvoicedByCompUser in Tabelle Offerte ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.InvoicedByCompUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoicedByName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOfferte.InvoicedByNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InvoicedByName in Tabelle Offerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOfferte.InvoicedByNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoIDNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.AutoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoIDNull()
            Me(Me.tableOfferte.AutoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintOffertIDNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.intOffertIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintOffertIDNull()
            Me(Me.tableOfferte.intOffertIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrOffertNoNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.strOffertNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrOffertNoNull()
            Me(Me.tableOfferte.strOffertNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffertDateNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.OffertDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffertDateNull()
            Me(Me.tableOfferte.OffertDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableOfferte.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.CustomerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNoNull()
            Me(Me.tableOfferte.CustomerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffertTotalNetNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.OffertTotalNetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffertTotalNetNull()
            Me(Me.tableOfferte.OffertTotalNetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxAmountNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.TaxAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxAmountNull()
            Me(Me.tableOfferte.TaxAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffertTotalGrossNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.OffertTotalGrossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffertTotalGrossNull()
            Me(Me.tableOfferte.OffertTotalGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax0Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.tax0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax0Null()
            Me(Me.tableOfferte.tax0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxAmount0Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.TaxAmount0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxAmount0Null()
            Me(Me.tableOfferte.TaxAmount0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax1Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.tax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax1Null()
            Me(Me.tableOfferte.tax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxAmount1Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.TaxAmount1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxAmount1Null()
            Me(Me.tableOfferte.TaxAmount1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax2Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.tax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax2Null()
            Me(Me.tableOfferte.tax2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxAmount2Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.TaxAmount2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxAmount2Null()
            Me(Me.tableOfferte.TaxAmount2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax3Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.tax3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax3Null()
            Me(Me.tableOfferte.tax3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxAmount3Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.TaxAmount3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxAmount3Null()
            Me(Me.tableOfferte.TaxAmount3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssuedByCompUserNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.IssuedByCompUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssuedByCompUserNull()
            Me(Me.tableOfferte.IssuedByCompUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssuedByNameNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.IssuedByNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssuedByNameNull()
            Me(Me.tableOfferte.IssuedByNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrMemoMNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.strMemoMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrMemoMNull()
            Me(Me.tableOfferte.strMemoMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrMemoTextNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.strMemoTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrMemoTextNull()
            Me(Me.tableOfferte.strMemoTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText1Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.Text1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText1Null()
            Me(Me.tableOfferte.Text1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText2Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.Text2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText2Null()
            Me(Me.tableOfferte.Text2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumber1Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.Number1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumber1Null()
            Me(Me.tableOfferte.Number1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumber2Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.Number2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumber2Null()
            Me(Me.tableOfferte.Number2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate1Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate1Null()
            Me(Me.tableOfferte.Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate2Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate2Null()
            Me(Me.tableOfferte.Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYesNo1Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.YesNo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYesNo1Null()
            Me(Me.tableOfferte.YesNo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYesNo2Null() As Boolean
            Return Me.IsNull(Me.tableOfferte.YesNo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYesNo2Null()
            Me(Me.tableOfferte.YesNo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOfferAcceptedYNNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.OfferAcceptedYNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOfferAcceptedYNNull()
            Me(Me.tableOfferte.OfferAcceptedYNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOfferAcceptedDateNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.OfferAcceptedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOfferAcceptedDateNull()
            Me(Me.tableOfferte.OfferAcceptedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelNoteYNNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.DelNoteYNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelNoteYNNull()
            Me(Me.tableOfferte.DelNoteYNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrDelNoteNoNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.strDelNoteNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrDelNoteNoNull()
            Me(Me.tableOfferte.strDelNoteNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDFDelNoteIDNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.PDFDelNoteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDFDelNoteIDNull()
            Me(Me.tableOfferte.PDFDelNoteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelNoteDateNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.DelNoteDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelNoteDateNull()
            Me(Me.tableOfferte.DelNoteDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelNoteByCompUserNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.DelNoteByCompUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelNoteByCompUserNull()
            Me(Me.tableOfferte.DelNoteByCompUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelNoteByNameNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.DelNoteByNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelNoteByNameNull()
            Me(Me.tableOfferte.DelNoteByNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoicedYNNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.InvoicedYNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoicedYNNull()
            Me(Me.tableOfferte.InvoicedYNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrInvoiceNoNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.strInvoiceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrInvoiceNoNull()
            Me(Me.tableOfferte.strInvoiceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDFInvoiceIDNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.PDFInvoiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDFInvoiceIDNull()
            Me(Me.tableOfferte.PDFInvoiceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceDateNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.InvoiceDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceDateNull()
            Me(Me.tableOfferte.InvoiceDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoicedByCompUserNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.InvoicedByCompUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoicedByCompUserNull()
            Me(Me.tableOfferte.InvoicedByCompUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoicedByNameNull() As Boolean
            Return Me.IsNull(Me.tableOfferte.InvoicedByNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoicedByNameNull()
            Me(Me.tableOfferte.InvoicedByNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OfferteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OfferteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OfferteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OfferteRow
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
