'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("StoreDataSetCompany"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class StoreDataSetCompany
    Inherits Global.System.Data.DataSet
    
    Private tableCompany As CompanyDataTable
    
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
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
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
    Public ReadOnly Property Company() As CompanyDataTable
        Get
            Return Me.tableCompany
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
        Dim cln As StoreDataSetCompany = CType(MyBase.Clone,StoreDataSetCompany)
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
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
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
        Me.tableCompany = CType(MyBase.Tables("Company"),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany) Is Nothing) Then
                Me.tableCompany.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "StoreDataSetCompany"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StoreDataSetCompany.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCompany = New CompanyDataTable()
        MyBase.Tables.Add(Me.tableCompany)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompany() As Boolean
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
        Dim ds As StoreDataSetCompany = New StoreDataSetCompany()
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
    
    Public Delegate Sub CompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As CompanyRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompanyRow)
        
        Private columnAutoID As Global.System.Data.DataColumn
        
        Private columnCompanyID As Global.System.Data.DataColumn
        
        Private columnCompName1 As Global.System.Data.DataColumn
        
        Private columnCompName2 As Global.System.Data.DataColumn
        
        Private columnCompName3 As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnAddress3 As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnCompanyNo As Global.System.Data.DataColumn
        
        Private columnCourt As Global.System.Data.DataColumn
        
        Private columnDVR As Global.System.Data.DataColumn
        
        Private columnTaxNumber As Global.System.Data.DataColumn
        
        Private columnTaxID As Global.System.Data.DataColumn
        
        Private columnPhone1 As Global.System.Data.DataColumn
        
        Private columnPhone2 As Global.System.Data.DataColumn
        
        Private columnPhone3 As Global.System.Data.DataColumn
        
        Private columnPhone4 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEMail1 As Global.System.Data.DataColumn
        
        Private columnEMail2 As Global.System.Data.DataColumn
        
        Private columnEMail3 As Global.System.Data.DataColumn
        
        Private columnInternet1 As Global.System.Data.DataColumn
        
        Private columnInternet2 As Global.System.Data.DataColumn
        
        Private columnOpenFromTo1 As Global.System.Data.DataColumn
        
        Private columnOpenFromTo2 As Global.System.Data.DataColumn
        
        Private columnClerk1 As Global.System.Data.DataColumn
        
        Private columnClerk2 As Global.System.Data.DataColumn
        
        Private columnClerk3 As Global.System.Data.DataColumn
        
        Private columnClerk4 As Global.System.Data.DataColumn
        
        Private columnBank1 As Global.System.Data.DataColumn
        
        Private columnBank2 As Global.System.Data.DataColumn
        
        Private columnBank3 As Global.System.Data.DataColumn
        
        Private columnBank4 As Global.System.Data.DataColumn
        
        Private columnBank5 As Global.System.Data.DataColumn
        
        Private columnBank6 As Global.System.Data.DataColumn
        
        Private columnBank7 As Global.System.Data.DataColumn
        
        Private columnBank8 As Global.System.Data.DataColumn
        
        Private columnLogo1 As Global.System.Data.DataColumn
        
        Private columnLogo2 As Global.System.Data.DataColumn
        
        Private columnGUI1 As Global.System.Data.DataColumn
        
        Private columnGUI2 As Global.System.Data.DataColumn
        
        Private columnGUI3 As Global.System.Data.DataColumn
        
        Private columnGUI4 As Global.System.Data.DataColumn
        
        Private columnGUI5 As Global.System.Data.DataColumn
        
        Private columnINPrefix As Global.System.Data.DataColumn
        
        Private columnINYearYN As Global.System.Data.DataColumn
        
        Private columnINYear As Global.System.Data.DataColumn
        
        Private columnIND1 As Global.System.Data.DataColumn
        
        Private columnINMonthYN As Global.System.Data.DataColumn
        
        Private columnINMonth As Global.System.Data.DataColumn
        
        Private columnIND2 As Global.System.Data.DataColumn
        
        Private columnINDayYN As Global.System.Data.DataColumn
        
        Private columnINDay As Global.System.Data.DataColumn
        
        Private columnIND3 As Global.System.Data.DataColumn
        
        Private columnINumber As Global.System.Data.DataColumn
        
        Private columnINDigits As Global.System.Data.DataColumn
        
        Private columnSender As Global.System.Data.DataColumn
        
        Private columnFooter1 As Global.System.Data.DataColumn
        
        Private columnFooter2 As Global.System.Data.DataColumn
        
        Private columnFooter3 As Global.System.Data.DataColumn
        
        Private columnText1 As Global.System.Data.DataColumn
        
        Private columnText2 As Global.System.Data.DataColumn
        
        Private columnText3 As Global.System.Data.DataColumn
        
        Private columnText4 As Global.System.Data.DataColumn
        
        Private columnText5 As Global.System.Data.DataColumn
        
        Private columnNumber1 As Global.System.Data.DataColumn
        
        Private columnNumber2 As Global.System.Data.DataColumn
        
        Private columnYesNo1 As Global.System.Data.DataColumn
        
        Private columnYesNo2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Company"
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
        Public ReadOnly Property CompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CourtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DVRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDVR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMail1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMail2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMail3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Internet1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternet1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Internet2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternet2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpenFromTo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenFromTo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpenFromTo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenFromTo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Clerk1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClerk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Clerk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClerk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Clerk3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClerk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Clerk4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClerk4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GUI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUI1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GUI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GUI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GUI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUI4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GUI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INYearYNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINYearYN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IND1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIND1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INMonthYNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINMonthYN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IND2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIND2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INDayYNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDayYN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IND3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIND3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INDigitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDigits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Footer1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFooter1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Footer2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFooter2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Footer3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFooter3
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
        Public ReadOnly Property Text3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText5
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompanyRow
            Get
                Return CType(Me.Rows(index),CompanyRow)
            End Get
        End Property
        
        Public Event CompanyRowChanging As CompanyRowChangeEventHandler
        
        Public Event CompanyRowChanged As CompanyRowChangeEventHandler
        
        Public Event CompanyRowDeleting As CompanyRowChangeEventHandler
        
        Public Event CompanyRowDeleted As CompanyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCompanyRow(ByVal row As CompanyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCompanyRow( _
                    ByVal CompanyID As Single,  _
                    ByVal CompName1 As String,  _
                    ByVal CompName2 As String,  _
                    ByVal CompName3 As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Address3 As String,  _
                    ByVal City As String,  _
                    ByVal Country As String,  _
                    ByVal CompanyNo As String,  _
                    ByVal Court As String,  _
                    ByVal DVR As String,  _
                    ByVal TaxNumber As String,  _
                    ByVal TaxID As String,  _
                    ByVal Phone1 As String,  _
                    ByVal Phone2 As String,  _
                    ByVal Phone3 As String,  _
                    ByVal Phone4 As String,  _
                    ByVal Fax As String,  _
                    ByVal EMail1 As String,  _
                    ByVal EMail2 As String,  _
                    ByVal EMail3 As String,  _
                    ByVal Internet1 As String,  _
                    ByVal Internet2 As String,  _
                    ByVal OpenFromTo1 As String,  _
                    ByVal OpenFromTo2 As String,  _
                    ByVal Clerk1 As String,  _
                    ByVal Clerk2 As String,  _
                    ByVal Clerk3 As String,  _
                    ByVal Clerk4 As String,  _
                    ByVal Bank1 As String,  _
                    ByVal Bank2 As String,  _
                    ByVal Bank3 As String,  _
                    ByVal Bank4 As String,  _
                    ByVal Bank5 As String,  _
                    ByVal Bank6 As String,  _
                    ByVal Bank7 As String,  _
                    ByVal Bank8 As String,  _
                    ByVal Logo1 As String,  _
                    ByVal Logo2 As String,  _
                    ByVal GUI1 As String,  _
                    ByVal GUI2 As String,  _
                    ByVal GUI3 As String,  _
                    ByVal GUI4 As String,  _
                    ByVal GUI5 As String,  _
                    ByVal INPrefix As String,  _
                    ByVal INYearYN As Boolean,  _
                    ByVal INYear As Date,  _
                    ByVal IND1 As String,  _
                    ByVal INMonthYN As Boolean,  _
                    ByVal INMonth As Date,  _
                    ByVal IND2 As String,  _
                    ByVal INDayYN As Boolean,  _
                    ByVal INDay As Date,  _
                    ByVal IND3 As String,  _
                    ByVal INumber As String,  _
                    ByVal INDigits As Short,  _
                    ByVal Sender As String,  _
                    ByVal Footer1 As String,  _
                    ByVal Footer2 As String,  _
                    ByVal Footer3 As String,  _
                    ByVal Text1 As String,  _
                    ByVal Text2 As String,  _
                    ByVal Text3 As String,  _
                    ByVal Text4 As String,  _
                    ByVal Text5 As String,  _
                    ByVal Number1 As Double,  _
                    ByVal Number2 As Double,  _
                    ByVal YesNo1 As Boolean,  _
                    ByVal YesNo2 As Boolean) As CompanyRow
            Dim rowCompanyRow As CompanyRow = CType(Me.NewRow,CompanyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CompanyID, CompName1, CompName2, CompName3, Address1, Address2, Address3, City, Country, CompanyNo, Court, DVR, TaxNumber, TaxID, Phone1, Phone2, Phone3, Phone4, Fax, EMail1, EMail2, EMail3, Internet1, Internet2, OpenFromTo1, OpenFromTo2, Clerk1, Clerk2, Clerk3, Clerk4, Bank1, Bank2, Bank3, Bank4, Bank5, Bank6, Bank7, Bank8, Logo1, Logo2, GUI1, GUI2, GUI3, GUI4, GUI5, INPrefix, INYearYN, INYear, IND1, INMonthYN, INMonth, IND2, INDayYN, INDay, IND3, INumber, INDigits, Sender, Footer1, Footer2, Footer3, Text1, Text2, Text3, Text4, Text5, Number1, Number2, YesNo1, YesNo2}
            rowCompanyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompanyRow)
            Return rowCompanyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAutoID(ByVal AutoID As Integer) As CompanyRow
            Return CType(Me.Rows.Find(New Object() {AutoID}),CompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompanyDataTable = CType(MyBase.Clone,CompanyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompanyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAutoID = MyBase.Columns("AutoID")
            Me.columnCompanyID = MyBase.Columns("CompanyID")
            Me.columnCompName1 = MyBase.Columns("CompName1")
            Me.columnCompName2 = MyBase.Columns("CompName2")
            Me.columnCompName3 = MyBase.Columns("CompName3")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnAddress3 = MyBase.Columns("Address3")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnCompanyNo = MyBase.Columns("CompanyNo")
            Me.columnCourt = MyBase.Columns("Court")
            Me.columnDVR = MyBase.Columns("DVR")
            Me.columnTaxNumber = MyBase.Columns("TaxNumber")
            Me.columnTaxID = MyBase.Columns("TaxID")
            Me.columnPhone1 = MyBase.Columns("Phone1")
            Me.columnPhone2 = MyBase.Columns("Phone2")
            Me.columnPhone3 = MyBase.Columns("Phone3")
            Me.columnPhone4 = MyBase.Columns("Phone4")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEMail1 = MyBase.Columns("EMail1")
            Me.columnEMail2 = MyBase.Columns("EMail2")
            Me.columnEMail3 = MyBase.Columns("EMail3")
            Me.columnInternet1 = MyBase.Columns("Internet1")
            Me.columnInternet2 = MyBase.Columns("Internet2")
            Me.columnOpenFromTo1 = MyBase.Columns("OpenFromTo1")
            Me.columnOpenFromTo2 = MyBase.Columns("OpenFromTo2")
            Me.columnClerk1 = MyBase.Columns("Clerk1")
            Me.columnClerk2 = MyBase.Columns("Clerk2")
            Me.columnClerk3 = MyBase.Columns("Clerk3")
            Me.columnClerk4 = MyBase.Columns("Clerk4")
            Me.columnBank1 = MyBase.Columns("Bank1")
            Me.columnBank2 = MyBase.Columns("Bank2")
            Me.columnBank3 = MyBase.Columns("Bank3")
            Me.columnBank4 = MyBase.Columns("Bank4")
            Me.columnBank5 = MyBase.Columns("Bank5")
            Me.columnBank6 = MyBase.Columns("Bank6")
            Me.columnBank7 = MyBase.Columns("Bank7")
            Me.columnBank8 = MyBase.Columns("Bank8")
            Me.columnLogo1 = MyBase.Columns("Logo1")
            Me.columnLogo2 = MyBase.Columns("Logo2")
            Me.columnGUI1 = MyBase.Columns("GUI1")
            Me.columnGUI2 = MyBase.Columns("GUI2")
            Me.columnGUI3 = MyBase.Columns("GUI3")
            Me.columnGUI4 = MyBase.Columns("GUI4")
            Me.columnGUI5 = MyBase.Columns("GUI5")
            Me.columnINPrefix = MyBase.Columns("INPrefix")
            Me.columnINYearYN = MyBase.Columns("INYearYN")
            Me.columnINYear = MyBase.Columns("INYear")
            Me.columnIND1 = MyBase.Columns("IND1")
            Me.columnINMonthYN = MyBase.Columns("INMonthYN")
            Me.columnINMonth = MyBase.Columns("INMonth")
            Me.columnIND2 = MyBase.Columns("IND2")
            Me.columnINDayYN = MyBase.Columns("INDayYN")
            Me.columnINDay = MyBase.Columns("INDay")
            Me.columnIND3 = MyBase.Columns("IND3")
            Me.columnINumber = MyBase.Columns("INumber")
            Me.columnINDigits = MyBase.Columns("INDigits")
            Me.columnSender = MyBase.Columns("Sender")
            Me.columnFooter1 = MyBase.Columns("Footer1")
            Me.columnFooter2 = MyBase.Columns("Footer2")
            Me.columnFooter3 = MyBase.Columns("Footer3")
            Me.columnText1 = MyBase.Columns("Text1")
            Me.columnText2 = MyBase.Columns("Text2")
            Me.columnText3 = MyBase.Columns("Text3")
            Me.columnText4 = MyBase.Columns("Text4")
            Me.columnText5 = MyBase.Columns("Text5")
            Me.columnNumber1 = MyBase.Columns("Number1")
            Me.columnNumber2 = MyBase.Columns("Number2")
            Me.columnYesNo1 = MyBase.Columns("YesNo1")
            Me.columnYesNo2 = MyBase.Columns("YesNo2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAutoID = New Global.System.Data.DataColumn("AutoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoID)
            Me.columnCompanyID = New Global.System.Data.DataColumn("CompanyID", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyID)
            Me.columnCompName1 = New Global.System.Data.DataColumn("CompName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompName1)
            Me.columnCompName2 = New Global.System.Data.DataColumn("CompName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompName2)
            Me.columnCompName3 = New Global.System.Data.DataColumn("CompName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompName3)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnAddress3 = New Global.System.Data.DataColumn("Address3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress3)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnCompanyNo = New Global.System.Data.DataColumn("CompanyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyNo)
            Me.columnCourt = New Global.System.Data.DataColumn("Court", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourt)
            Me.columnDVR = New Global.System.Data.DataColumn("DVR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVR)
            Me.columnTaxNumber = New Global.System.Data.DataColumn("TaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxNumber)
            Me.columnTaxID = New Global.System.Data.DataColumn("TaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxID)
            Me.columnPhone1 = New Global.System.Data.DataColumn("Phone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone1)
            Me.columnPhone2 = New Global.System.Data.DataColumn("Phone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone2)
            Me.columnPhone3 = New Global.System.Data.DataColumn("Phone3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone3)
            Me.columnPhone4 = New Global.System.Data.DataColumn("Phone4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone4)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEMail1 = New Global.System.Data.DataColumn("EMail1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail1)
            Me.columnEMail2 = New Global.System.Data.DataColumn("EMail2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail2)
            Me.columnEMail3 = New Global.System.Data.DataColumn("EMail3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail3)
            Me.columnInternet1 = New Global.System.Data.DataColumn("Internet1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet1)
            Me.columnInternet2 = New Global.System.Data.DataColumn("Internet2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet2)
            Me.columnOpenFromTo1 = New Global.System.Data.DataColumn("OpenFromTo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenFromTo1)
            Me.columnOpenFromTo2 = New Global.System.Data.DataColumn("OpenFromTo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenFromTo2)
            Me.columnClerk1 = New Global.System.Data.DataColumn("Clerk1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClerk1)
            Me.columnClerk2 = New Global.System.Data.DataColumn("Clerk2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClerk2)
            Me.columnClerk3 = New Global.System.Data.DataColumn("Clerk3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClerk3)
            Me.columnClerk4 = New Global.System.Data.DataColumn("Clerk4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClerk4)
            Me.columnBank1 = New Global.System.Data.DataColumn("Bank1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank1)
            Me.columnBank2 = New Global.System.Data.DataColumn("Bank2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank2)
            Me.columnBank3 = New Global.System.Data.DataColumn("Bank3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank3)
            Me.columnBank4 = New Global.System.Data.DataColumn("Bank4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank4)
            Me.columnBank5 = New Global.System.Data.DataColumn("Bank5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank5)
            Me.columnBank6 = New Global.System.Data.DataColumn("Bank6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank6)
            Me.columnBank7 = New Global.System.Data.DataColumn("Bank7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank7)
            Me.columnBank8 = New Global.System.Data.DataColumn("Bank8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank8)
            Me.columnLogo1 = New Global.System.Data.DataColumn("Logo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo1)
            Me.columnLogo2 = New Global.System.Data.DataColumn("Logo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo2)
            Me.columnGUI1 = New Global.System.Data.DataColumn("GUI1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUI1)
            Me.columnGUI2 = New Global.System.Data.DataColumn("GUI2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUI2)
            Me.columnGUI3 = New Global.System.Data.DataColumn("GUI3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUI3)
            Me.columnGUI4 = New Global.System.Data.DataColumn("GUI4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUI4)
            Me.columnGUI5 = New Global.System.Data.DataColumn("GUI5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUI5)
            Me.columnINPrefix = New Global.System.Data.DataColumn("INPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINPrefix)
            Me.columnINYearYN = New Global.System.Data.DataColumn("INYearYN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINYearYN)
            Me.columnINYear = New Global.System.Data.DataColumn("INYear", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINYear)
            Me.columnIND1 = New Global.System.Data.DataColumn("IND1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIND1)
            Me.columnINMonthYN = New Global.System.Data.DataColumn("INMonthYN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINMonthYN)
            Me.columnINMonth = New Global.System.Data.DataColumn("INMonth", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINMonth)
            Me.columnIND2 = New Global.System.Data.DataColumn("IND2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIND2)
            Me.columnINDayYN = New Global.System.Data.DataColumn("INDayYN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINDayYN)
            Me.columnINDay = New Global.System.Data.DataColumn("INDay", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINDay)
            Me.columnIND3 = New Global.System.Data.DataColumn("IND3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIND3)
            Me.columnINumber = New Global.System.Data.DataColumn("INumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINumber)
            Me.columnINDigits = New Global.System.Data.DataColumn("INDigits", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINDigits)
            Me.columnSender = New Global.System.Data.DataColumn("Sender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSender)
            Me.columnFooter1 = New Global.System.Data.DataColumn("Footer1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFooter1)
            Me.columnFooter2 = New Global.System.Data.DataColumn("Footer2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFooter2)
            Me.columnFooter3 = New Global.System.Data.DataColumn("Footer3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFooter3)
            Me.columnText1 = New Global.System.Data.DataColumn("Text1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText1)
            Me.columnText2 = New Global.System.Data.DataColumn("Text2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText2)
            Me.columnText3 = New Global.System.Data.DataColumn("Text3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText3)
            Me.columnText4 = New Global.System.Data.DataColumn("Text4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText4)
            Me.columnText5 = New Global.System.Data.DataColumn("Text5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText5)
            Me.columnNumber1 = New Global.System.Data.DataColumn("Number1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber1)
            Me.columnNumber2 = New Global.System.Data.DataColumn("Number2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber2)
            Me.columnYesNo1 = New Global.System.Data.DataColumn("YesNo1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYesNo1)
            Me.columnYesNo2 = New Global.System.Data.DataColumn("YesNo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYesNo2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAutoID}, true))
            Me.columnAutoID.AutoIncrement = true
            Me.columnAutoID.AutoIncrementSeed = -1
            Me.columnAutoID.AutoIncrementStep = -1
            Me.columnAutoID.AllowDBNull = false
            Me.columnAutoID.Unique = true
            Me.columnCompName1.MaxLength = 100
            Me.columnCompName2.MaxLength = 100
            Me.columnCompName3.MaxLength = 100
            Me.columnAddress1.MaxLength = 255
            Me.columnAddress2.MaxLength = 255
            Me.columnAddress3.MaxLength = 255
            Me.columnCity.MaxLength = 255
            Me.columnCountry.MaxLength = 255
            Me.columnCompanyNo.MaxLength = 50
            Me.columnCourt.MaxLength = 255
            Me.columnDVR.MaxLength = 255
            Me.columnTaxNumber.MaxLength = 255
            Me.columnTaxID.MaxLength = 255
            Me.columnPhone1.MaxLength = 255
            Me.columnPhone2.MaxLength = 255
            Me.columnPhone3.MaxLength = 255
            Me.columnPhone4.MaxLength = 255
            Me.columnFax.MaxLength = 255
            Me.columnEMail1.MaxLength = 255
            Me.columnEMail2.MaxLength = 255
            Me.columnEMail3.MaxLength = 255
            Me.columnInternet1.MaxLength = 255
            Me.columnInternet2.MaxLength = 255
            Me.columnOpenFromTo1.MaxLength = 255
            Me.columnOpenFromTo2.MaxLength = 255
            Me.columnClerk1.MaxLength = 255
            Me.columnClerk2.MaxLength = 255
            Me.columnClerk3.MaxLength = 255
            Me.columnClerk4.MaxLength = 255
            Me.columnBank1.MaxLength = 255
            Me.columnBank2.MaxLength = 255
            Me.columnBank3.MaxLength = 255
            Me.columnBank4.MaxLength = 255
            Me.columnBank5.MaxLength = 255
            Me.columnBank6.MaxLength = 255
            Me.columnBank7.MaxLength = 255
            Me.columnBank8.MaxLength = 255
            Me.columnLogo1.MaxLength = 255
            Me.columnLogo2.MaxLength = 255
            Me.columnGUI1.MaxLength = 255
            Me.columnGUI2.MaxLength = 255
            Me.columnGUI3.MaxLength = 255
            Me.columnGUI4.MaxLength = 255
            Me.columnGUI5.MaxLength = 255
            Me.columnINPrefix.MaxLength = 10
            Me.columnIND1.MaxLength = 5
            Me.columnIND2.MaxLength = 5
            Me.columnIND3.MaxLength = 5
            Me.columnINumber.MaxLength = 10
            Me.columnSender.MaxLength = 255
            Me.columnFooter1.MaxLength = 255
            Me.columnFooter2.MaxLength = 255
            Me.columnFooter3.MaxLength = 255
            Me.columnText1.MaxLength = 255
            Me.columnText2.MaxLength = 255
            Me.columnText3.MaxLength = 255
            Me.columnText4.MaxLength = 255
            Me.columnText5.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCompanyRow() As CompanyRow
            Return CType(Me.NewRow,CompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompanyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CompanyRowChangedEvent) Is Nothing) Then
                RaiseEvent CompanyRowChanged(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CompanyRowChangingEvent) Is Nothing) Then
                RaiseEvent CompanyRowChanging(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CompanyRowDeletedEvent) Is Nothing) Then
                RaiseEvent CompanyRowDeleted(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CompanyRowDeletingEvent) Is Nothing) Then
                RaiseEvent CompanyRowDeleting(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCompanyRow(ByVal row As CompanyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StoreDataSetCompany = New StoreDataSetCompany()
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
            attribute2.FixedValue = "CompanyDataTable"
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
    Public Class CompanyRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompany As CompanyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompany = CType(Me.Table,CompanyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoID() As Integer
            Get
                Return CType(Me(Me.tableCompany.AutoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCompany.AutoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyID() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCompany.CompanyIDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CompanyID in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.CompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.CompName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CompName1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.CompName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.CompName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CompName2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.CompName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.CompName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CompName3 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.CompName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Address1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Address2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Address3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Address3 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Address3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte City in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Country in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.CompanyNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CompanyNo in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.CompanyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Court() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.CourtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Court in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.CourtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DVR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.DVRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DVR in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.DVRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.TaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxNumber in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.TaxNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.TaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TaxID in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.TaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Phone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Phone1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Phone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Phone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Phone2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Phone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Phone3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Phone3 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Phone3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Phone4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Phone4 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Phone4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fax in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMail1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.EMail1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte EMail1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.EMail1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMail2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.EMail2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte EMail2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.EMail2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMail3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.EMail3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte EMail3 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.EMail3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Internet1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Internet1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Internet1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Internet1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Internet2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Internet2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Internet2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Internet2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpenFromTo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.OpenFromTo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OpenFromTo1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.OpenFromTo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpenFromTo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.OpenFromTo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OpenFromTo2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.OpenFromTo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Clerk1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Clerk1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Clerk1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Clerk1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Clerk2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Clerk2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Clerk2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Clerk2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Clerk3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Clerk3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Clerk3 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Clerk3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Clerk4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Clerk4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Clerk4 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Clerk4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Bank1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bank1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Bank1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Bank2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bank2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Bank2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Bank3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bank3 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Bank3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Bank4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bank4 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Bank4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Bank5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bank5 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Bank5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Bank6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bank6 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Bank6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Bank7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bank7 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Bank7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Bank8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bank8 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Bank8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Logo1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Logo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Logo2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Logo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUI1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.GUI1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GUI1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.GUI1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUI2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.GUI2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GUI2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.GUI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUI3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.GUI3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GUI3 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.GUI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUI4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.GUI4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GUI4 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.GUI4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUI5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.GUI5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GUI5 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.GUI5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.INPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte INPrefix in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.INPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INYearYN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompany.INYearYNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte INYearYN in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.INYearYNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INYear() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCompany.INYearColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte INYear in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.INYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IND1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.IND1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IND1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.IND1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INMonthYN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompany.INMonthYNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte INMonthYN in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.INMonthYNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INMonth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCompany.INMonthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte INMonth in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.INMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IND2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.IND2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IND2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.IND2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDayYN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompany.INDayYNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte INDayYN in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.INDayYNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCompany.INDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte INDay in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.INDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IND3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.IND3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IND3 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.IND3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.INumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte INumber in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.INumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDigits() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCompany.INDigitsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte INDigits in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.INDigitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sender() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.SenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sender in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.SenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Footer1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Footer1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Footer1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Footer1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Footer2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Footer2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Footer2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Footer2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Footer3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Footer3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Footer3 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Footer3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Text1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Text1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Text2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Text2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Text3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text3 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Text3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Text4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text4 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Text4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Text5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text5 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Text5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Number1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Number1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Number1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Number2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Number2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Number2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YesNo1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompany.YesNo1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte YesNo1 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.YesNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YesNo2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompany.YesNo2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte YesNo2 in Tabelle Company ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.YesNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyIDNull() As Boolean
            Return Me.IsNull(Me.tableCompany.CompanyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyIDNull()
            Me(Me.tableCompany.CompanyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompName1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.CompName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompName1Null()
            Me(Me.tableCompany.CompName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompName2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.CompName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompName2Null()
            Me(Me.tableCompany.CompName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompName3Null() As Boolean
            Return Me.IsNull(Me.tableCompany.CompName3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompName3Null()
            Me(Me.tableCompany.CompName3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            Me(Me.tableCompany.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableCompany.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress3Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Address3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress3Null()
            Me(Me.tableCompany.Address3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableCompany.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableCompany.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableCompany.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableCompany.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNoNull() As Boolean
            Return Me.IsNull(Me.tableCompany.CompanyNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNoNull()
            Me(Me.tableCompany.CompanyNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCourtNull() As Boolean
            Return Me.IsNull(Me.tableCompany.CourtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCourtNull()
            Me(Me.tableCompany.CourtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDVRNull() As Boolean
            Return Me.IsNull(Me.tableCompany.DVRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDVRNull()
            Me(Me.tableCompany.DVRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableCompany.TaxNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNumberNull()
            Me(Me.tableCompany.TaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxIDNull() As Boolean
            Return Me.IsNull(Me.tableCompany.TaxIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxIDNull()
            Me(Me.tableCompany.TaxIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Phone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone1Null()
            Me(Me.tableCompany.Phone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Phone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone2Null()
            Me(Me.tableCompany.Phone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone3Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Phone3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone3Null()
            Me(Me.tableCompany.Phone3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone4Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Phone4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone4Null()
            Me(Me.tableCompany.Phone4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableCompany.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableCompany.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMail1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.EMail1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMail1Null()
            Me(Me.tableCompany.EMail1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMail2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.EMail2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMail2Null()
            Me(Me.tableCompany.EMail2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMail3Null() As Boolean
            Return Me.IsNull(Me.tableCompany.EMail3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMail3Null()
            Me(Me.tableCompany.EMail3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInternet1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Internet1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInternet1Null()
            Me(Me.tableCompany.Internet1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInternet2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Internet2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInternet2Null()
            Me(Me.tableCompany.Internet2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpenFromTo1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.OpenFromTo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpenFromTo1Null()
            Me(Me.tableCompany.OpenFromTo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpenFromTo2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.OpenFromTo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpenFromTo2Null()
            Me(Me.tableCompany.OpenFromTo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClerk1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Clerk1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClerk1Null()
            Me(Me.tableCompany.Clerk1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClerk2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Clerk2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClerk2Null()
            Me(Me.tableCompany.Clerk2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClerk3Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Clerk3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClerk3Null()
            Me(Me.tableCompany.Clerk3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClerk4Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Clerk4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClerk4Null()
            Me(Me.tableCompany.Clerk4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Bank1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank1Null()
            Me(Me.tableCompany.Bank1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Bank2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank2Null()
            Me(Me.tableCompany.Bank2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank3Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Bank3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank3Null()
            Me(Me.tableCompany.Bank3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank4Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Bank4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank4Null()
            Me(Me.tableCompany.Bank4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank5Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Bank5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank5Null()
            Me(Me.tableCompany.Bank5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank6Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Bank6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank6Null()
            Me(Me.tableCompany.Bank6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank7Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Bank7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank7Null()
            Me(Me.tableCompany.Bank7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank8Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Bank8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank8Null()
            Me(Me.tableCompany.Bank8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tableCompany.Logo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Logo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo2Null()
            Me(Me.tableCompany.Logo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUI1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.GUI1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUI1Null()
            Me(Me.tableCompany.GUI1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUI2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.GUI2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUI2Null()
            Me(Me.tableCompany.GUI2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUI3Null() As Boolean
            Return Me.IsNull(Me.tableCompany.GUI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUI3Null()
            Me(Me.tableCompany.GUI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUI4Null() As Boolean
            Return Me.IsNull(Me.tableCompany.GUI4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUI4Null()
            Me(Me.tableCompany.GUI4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUI5Null() As Boolean
            Return Me.IsNull(Me.tableCompany.GUI5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUI5Null()
            Me(Me.tableCompany.GUI5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINPrefixNull() As Boolean
            Return Me.IsNull(Me.tableCompany.INPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINPrefixNull()
            Me(Me.tableCompany.INPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINYearYNNull() As Boolean
            Return Me.IsNull(Me.tableCompany.INYearYNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINYearYNNull()
            Me(Me.tableCompany.INYearYNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINYearNull() As Boolean
            Return Me.IsNull(Me.tableCompany.INYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINYearNull()
            Me(Me.tableCompany.INYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIND1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.IND1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIND1Null()
            Me(Me.tableCompany.IND1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINMonthYNNull() As Boolean
            Return Me.IsNull(Me.tableCompany.INMonthYNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINMonthYNNull()
            Me(Me.tableCompany.INMonthYNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINMonthNull() As Boolean
            Return Me.IsNull(Me.tableCompany.INMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINMonthNull()
            Me(Me.tableCompany.INMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIND2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.IND2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIND2Null()
            Me(Me.tableCompany.IND2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDayYNNull() As Boolean
            Return Me.IsNull(Me.tableCompany.INDayYNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDayYNNull()
            Me(Me.tableCompany.INDayYNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDayNull() As Boolean
            Return Me.IsNull(Me.tableCompany.INDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDayNull()
            Me(Me.tableCompany.INDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIND3Null() As Boolean
            Return Me.IsNull(Me.tableCompany.IND3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIND3Null()
            Me(Me.tableCompany.IND3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINumberNull() As Boolean
            Return Me.IsNull(Me.tableCompany.INumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINumberNull()
            Me(Me.tableCompany.INumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDigitsNull() As Boolean
            Return Me.IsNull(Me.tableCompany.INDigitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDigitsNull()
            Me(Me.tableCompany.INDigitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSenderNull() As Boolean
            Return Me.IsNull(Me.tableCompany.SenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSenderNull()
            Me(Me.tableCompany.SenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFooter1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Footer1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFooter1Null()
            Me(Me.tableCompany.Footer1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFooter2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Footer2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFooter2Null()
            Me(Me.tableCompany.Footer2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFooter3Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Footer3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFooter3Null()
            Me(Me.tableCompany.Footer3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Text1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText1Null()
            Me(Me.tableCompany.Text1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Text2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText2Null()
            Me(Me.tableCompany.Text2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText3Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Text3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText3Null()
            Me(Me.tableCompany.Text3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText4Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Text4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText4Null()
            Me(Me.tableCompany.Text4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText5Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Text5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText5Null()
            Me(Me.tableCompany.Text5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumber1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Number1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumber1Null()
            Me(Me.tableCompany.Number1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumber2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.Number2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumber2Null()
            Me(Me.tableCompany.Number2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYesNo1Null() As Boolean
            Return Me.IsNull(Me.tableCompany.YesNo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYesNo1Null()
            Me(Me.tableCompany.YesNo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYesNo2Null() As Boolean
            Return Me.IsNull(Me.tableCompany.YesNo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYesNo2Null()
            Me(Me.tableCompany.YesNo2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CompanyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CompanyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CompanyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CompanyRow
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
