Partial Class FormWriteDeliveryNote
    Inherits System.Windows.Forms.Form

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.  Das Bearbeiten ist mit
    '         dem Windows Form-Designer möglich.  Das Bearbeiten mittels Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormWriteDeliveryNote))
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelPositionen = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelTotal = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonCalc = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonMemo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonDeliveryPreview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControlMain = New System.Windows.Forms.TabControl()
        Me.Positions = New System.Windows.Forms.TabPage()
        Me.DelNoteDetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DelNoteDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Store_DelNoteDetails = New MyBusiness.DataSet_Store_DelNoteDetails()
        Me.ToolStripPositions = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonNewEmptyLine = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonNewArticle = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonDeliveryNote = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelTaxRate = New System.Windows.Forms.ToolStripLabel()
        Me.ComboBoxVATPercent = New System.Windows.Forms.ToolStripComboBox()
        Me.Customer = New System.Windows.Forms.TabPage()
        Me.ToolStripCustomer = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelSearch = New System.Windows.Forms.ToolStripLabel()
        Me.ComboBoxSearch = New System.Windows.Forms.ToolStripTextBox()
        Me.ButtonAccept = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonDeleteCustomer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowCustomerListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideCustomerListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonDeliveryCustomer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckBoxShipAddress = New System.Windows.Forms.CheckBox()
        Me.GroupBoxDeliveryaddress = New System.Windows.Forms.GroupBox()
        Me.LabelShippingComments = New System.Windows.Forms.Label()
        Me.LabelShippingPhone = New System.Windows.Forms.Label()
        Me.LabelShippingCity = New System.Windows.Forms.Label()
        Me.LabelShippingStreet = New System.Windows.Forms.Label()
        Me.LabelShippingHeaderline = New System.Windows.Forms.Label()
        Me.TextBoxShippingComments = New System.Windows.Forms.TextBox()
        Me.TextBoxShippingPhone = New System.Windows.Forms.TextBox()
        Me.TextBoxShippingCity = New System.Windows.Forms.TextBox()
        Me.TextBoxShippingStreet = New System.Windows.Forms.TextBox()
        Me.TextBoxHeaderline = New System.Windows.Forms.TextBox()
        Me.DelNoteDetailsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DelNoteDetailsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.GroupBoxCustomerList = New System.Windows.Forms.GroupBox()
        Me.ButtonNewCustomer = New System.Windows.Forms.Button()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.ButtonTakeOver = New System.Windows.Forms.Button()
        Me.CustomersDataGridView = New System.Windows.Forms.DataGridView()
        Me.CustomerNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustCompName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GivenNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FamilyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StreetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeliveryStreet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeliveryCity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeliveryPhone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetCustomers = New MyBusiness.StoreDataSetCustomers()
        Me.GroupBoxCustomer = New System.Windows.Forms.GroupBox()
        Me.LabelCompany = New System.Windows.Forms.Label()
        Me.LabelPrivate = New System.Windows.Forms.Label()
        Me.CheckBoxCompany = New System.Windows.Forms.CheckBox()
        Me.LabelLastName = New System.Windows.Forms.Label()
        Me.LabelType = New System.Windows.Forms.Label()
        Me.GivenNameLabel = New System.Windows.Forms.Label()
        Me.FamilyNameTextBox = New System.Windows.Forms.TextBox()
        Me.GivenNameTextBox = New System.Windows.Forms.TextBox()
        Me.LabelCity = New System.Windows.Forms.Label()
        Me.TextBoxPostcode = New System.Windows.Forms.TextBox()
        Me.TextBoxCompany = New System.Windows.Forms.TextBox()
        Me.LabelName = New System.Windows.Forms.Label()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.LabelCustomerNo = New System.Windows.Forms.Label()
        Me.TextBoxCustomerNo = New System.Windows.Forms.TextBox()
        Me.TextBoxTitle = New System.Windows.Forms.TextBox()
        Me.TextBoxUID = New System.Windows.Forms.TextBox()
        Me.TextBoxTaxID = New System.Windows.Forms.TextBox()
        Me.LabelTaxID = New System.Windows.Forms.Label()
        Me.TextBoxCountry = New System.Windows.Forms.TextBox()
        Me.LabelCountry = New System.Windows.Forms.Label()
        Me.TextBoxCity = New System.Windows.Forms.TextBox()
        Me.LabelPostcode = New System.Windows.Forms.Label()
        Me.TextBoxStreet = New System.Windows.Forms.TextBox()
        Me.LabelStreet = New System.Windows.Forms.Label()
        Me.LabelAnrede = New System.Windows.Forms.Label()
        Me.ComboBoxAnrede = New System.Windows.Forms.ComboBox()
        Me.StandardText = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckBoxAT2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAT1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIntroduction = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ButtonDeleteText6 = New System.Windows.Forms.Button()
        Me.ButtonAddText6 = New System.Windows.Forms.Button()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.AddText2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DelNoteBodytext5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Store_DelNoteBodyText = New MyBusiness.DataSet_Store_DelNoteBodyText()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.AddText1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DelNoteBodytext4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonAddText5 = New System.Windows.Forms.Button()
        Me.ButtonDeleteText5 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Text3Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DelNoteBodytext3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonAddText4 = New System.Windows.Forms.Button()
        Me.ButtonDeleteText4 = New System.Windows.Forms.Button()
        Me.GroupBoxIntroductionLS = New System.Windows.Forms.GroupBox()
        Me.ButtonDeleteText1 = New System.Windows.Forms.Button()
        Me.ButtonAddText1 = New System.Windows.Forms.Button()
        Me.DataGridViewIntroduction = New System.Windows.Forms.DataGridView()
        Me.ColumnIntroduction = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DelNoteIntroductionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Store_DelNoteIntroduction = New MyBusiness.DataSet_Store_DelNoteIntroduction()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Text1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DelNoteBodytext1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonDeleteText2 = New System.Windows.Forms.Button()
        Me.ButtonAddText2 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Text2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DelNoteBodytext2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonAddText3 = New System.Windows.Forms.Button()
        Me.ButtonDeleteText3 = New System.Windows.Forms.Button()
        Me.ProcessCalculator = New System.Diagnostics.Process()
        Me.CheckBoxText4 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBoxText1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Bodytext1DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Text1Zeile1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonAdd1 = New System.Windows.Forms.Button()
        Me.ButtonDelete1 = New System.Windows.Forms.Button()
        Me.CheckBoxTotalAmount = New System.Windows.Forms.CheckBox()
        Me.GroupBoxTotal = New System.Windows.Forms.GroupBox()
        Me.ButtonDeleteExtra1 = New System.Windows.Forms.Button()
        Me.Extratext1DataGridView = New System.Windows.Forms.DataGridView()
        Me.Extratext1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonAddExtra1 = New System.Windows.Forms.Button()
        Me.CheckBoxIntro = New System.Windows.Forms.CheckBox()
        Me.GroupBoxIntroduction = New System.Windows.Forms.GroupBox()
        Me.ButtonDeleteIntro = New System.Windows.Forms.Button()
        Me.ButtonAddIntro = New System.Windows.Forms.Button()
        Me.IntroductionDataGridView = New System.Windows.Forms.DataGridView()
        Me.Introduction = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBoxText3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxText2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ButtonDelete4 = New System.Windows.Forms.Button()
        Me.ButtonAdd4 = New System.Windows.Forms.Button()
        Me.Bodytext4DataGridView = New System.Windows.Forms.DataGridView()
        Me.Text1Zeile4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Bodytext2DataGridView = New System.Windows.Forms.DataGridView()
        Me.Text1Zeile2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonAdd2 = New System.Windows.Forms.Button()
        Me.ButtonDelete2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Bodytext3DataGridView = New System.Windows.Forms.DataGridView()
        Me.Text1Zeile3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonAdd3 = New System.Windows.Forms.Button()
        Me.ButtonDelete3 = New System.Windows.Forms.Button()
        Me.OleDbConnectionProducts = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommandProducts = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StoreDataSetVAT = New MyBusiness.StoreDataSetVAT()
        Me.VATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VATTableAdapter = New MyBusiness.StoreDataSetVATTableAdapters.VATTableAdapter()
        Me.VATTableAdapterManager = New MyBusiness.StoreDataSetVATTableAdapters.TableAdapterManager()
        Me.DelNoteIntroductionTableAdapter = New MyBusiness.DataSet_Store_DelNoteIntroductionTableAdapters.DelNoteIntroductionTableAdapter()
        Me.TableAdapterManagerDelNoteIntroduction = New MyBusiness.DataSet_Store_DelNoteIntroductionTableAdapters.TableAdapterManager()
        Me.DelNoteBodytext1TableAdapter = New MyBusiness.DataSet_Store_DelNoteBodyTextTableAdapters.DelNoteBodytext1TableAdapter()
        Me.TableAdapterManagerDelNoteBodyText = New MyBusiness.DataSet_Store_DelNoteBodyTextTableAdapters.TableAdapterManager()
        Me.DelNoteBodytext2TableAdapter = New MyBusiness.DataSet_Store_DelNoteBodyTextTableAdapters.DelNoteBodytext2TableAdapter()
        Me.DelNoteBodytext3TableAdapter = New MyBusiness.DataSet_Store_DelNoteBodyTextTableAdapters.DelNoteBodytext3TableAdapter()
        Me.DelNoteBodytext4TableAdapter = New MyBusiness.DataSet_Store_DelNoteBodyTextTableAdapters.DelNoteBodytext4TableAdapter()
        Me.DelNoteBodytext5TableAdapter = New MyBusiness.DataSet_Store_DelNoteBodyTextTableAdapters.DelNoteBodytext5TableAdapter()
        Me.CustomersTableAdapter = New MyBusiness.StoreDataSetCustomersTableAdapters.CustomersTableAdapter()
        Me.TableAdapterManagerCustomers = New MyBusiness.StoreDataSetCustomersTableAdapters.TableAdapterManager()
        Me.DelNoteDetailsTableAdapter = New MyBusiness.DataSet_Store_DelNoteDetailsTableAdapters.DelNoteDetailsTableAdapter()
        Me.TableAdapterManagerNotePositions = New MyBusiness.DataSet_Store_DelNoteDetailsTableAdapters.TableAdapterManager()
        Me.OleDbConnectionBusiness = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommandBusiness = New System.Data.OleDb.OleDbCommand()
        Me.ColumnAutoID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPositionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOrderNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOrderNoText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUnits = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnProductNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUnitWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTotalWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPriceNet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDiscountRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTotalPriceNet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTaxID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTaxRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTaxAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTotalPriceGross = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnEnde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStripMain.SuspendLayout()
        Me.TabControlMain.SuspendLayout()
        Me.Positions.SuspendLayout()
        CType(Me.DelNoteDetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelNoteDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Store_DelNoteDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripPositions.SuspendLayout()
        Me.Customer.SuspendLayout()
        Me.ToolStripCustomer.SuspendLayout()
        Me.GroupBoxDeliveryaddress.SuspendLayout()
        CType(Me.DelNoteDetailsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DelNoteDetailsBindingNavigator.SuspendLayout()
        Me.GroupBoxCustomerList.SuspendLayout()
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCustomer.SuspendLayout()
        Me.StandardText.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelNoteBodytext5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Store_DelNoteBodyText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelNoteBodytext4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelNoteBodytext3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxIntroductionLS.SuspendLayout()
        CType(Me.DataGridViewIntroduction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelNoteIntroductionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Store_DelNoteIntroduction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelNoteBodytext1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelNoteBodytext2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Bodytext1DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTotal.SuspendLayout()
        CType(Me.Extratext1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxIntroduction.SuspendLayout()
        CType(Me.IntroductionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Bodytext4DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Bodytext2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Bodytext3DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripMain
        '
        Me.ToolStripMain.AccessibleDescription = Nothing
        Me.ToolStripMain.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMain, "ToolStripMain")
        Me.ToolStripMain.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStripMain.Font = Nothing
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.LabelPositionen, Me.ToolStripSeparator4, Me.LabelTotal, Me.ToolStripSeparator5, Me.ButtonCalc, Me.ToolStripSeparator6, Me.ButtonMemo, Me.ToolStripSeparator17, Me.ButtonDeliveryPreview, Me.ToolStripSeparator7, Me.ButtonClose, Me.ToolStripSeparator8})
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolTip1.SetToolTip(Me.ToolStripMain, resources.GetString("ToolStripMain.ToolTip"))
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'LabelPositionen
        '
        Me.LabelPositionen.AccessibleDescription = Nothing
        Me.LabelPositionen.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelPositionen, "LabelPositionen")
        Me.LabelPositionen.BackgroundImage = Nothing
        Me.LabelPositionen.ForeColor = System.Drawing.Color.Navy
        Me.LabelPositionen.Name = "LabelPositionen"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AccessibleDescription = Nothing
        Me.ToolStripSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'LabelTotal
        '
        Me.LabelTotal.AccessibleDescription = Nothing
        Me.LabelTotal.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelTotal, "LabelTotal")
        Me.LabelTotal.BackgroundImage = Nothing
        Me.LabelTotal.ForeColor = System.Drawing.Color.Navy
        Me.LabelTotal.Name = "LabelTotal"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AccessibleDescription = Nothing
        Me.ToolStripSeparator5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'ButtonCalc
        '
        Me.ButtonCalc.AccessibleDescription = Nothing
        Me.ButtonCalc.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonCalc, "ButtonCalc")
        Me.ButtonCalc.BackgroundImage = Nothing
        Me.ButtonCalc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonCalc.Image = My.Resources.Resources.Calc32_Mil
        Me.ButtonCalc.Name = "ButtonCalc"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.AccessibleDescription = Nothing
        Me.ToolStripSeparator6.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'ButtonMemo
        '
        Me.ButtonMemo.AccessibleDescription = Nothing
        Me.ButtonMemo.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonMemo, "ButtonMemo")
        Me.ButtonMemo.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMemo.BackgroundImage = Nothing
        Me.ButtonMemo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMemo.Image = My.Resources.Resources.MemoSGrey
        Me.ButtonMemo.Name = "ButtonMemo"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.AccessibleDescription = Nothing
        Me.ToolStripSeparator17.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator17, "ToolStripSeparator17")
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        '
        'ButtonDeliveryPreview
        '
        Me.ButtonDeliveryPreview.AccessibleDescription = Nothing
        Me.ButtonDeliveryPreview.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeliveryPreview, "ButtonDeliveryPreview")
        Me.ButtonDeliveryPreview.BackgroundImage = Nothing
        Me.ButtonDeliveryPreview.Image = My.Resources.Resources.sc_printpreview
        Me.ButtonDeliveryPreview.Name = "ButtonDeliveryPreview"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.AccessibleDescription = Nothing
        Me.ToolStripSeparator7.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'ButtonClose
        '
        Me.ButtonClose.AccessibleDescription = Nothing
        Me.ButtonClose.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.BackgroundImage = Nothing
        Me.ButtonClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ButtonClose.Name = "ButtonClose"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.AccessibleDescription = Nothing
        Me.ToolStripSeparator8.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'TabControlMain
        '
        Me.TabControlMain.AccessibleDescription = Nothing
        Me.TabControlMain.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControlMain, "TabControlMain")
        Me.TabControlMain.BackgroundImage = Nothing
        Me.TabControlMain.Controls.Add(Me.Positions)
        Me.TabControlMain.Controls.Add(Me.Customer)
        Me.TabControlMain.Controls.Add(Me.StandardText)
        Me.TabControlMain.Font = Nothing
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabControlMain.SelectedIndex = 0
        Me.TabControlMain.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlMain.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TabControlMain, resources.GetString("TabControlMain.ToolTip"))
        '
        'Positions
        '
        Me.Positions.AccessibleDescription = Nothing
        Me.Positions.AccessibleName = Nothing
        resources.ApplyResources(Me.Positions, "Positions")
        Me.Positions.BackgroundImage = Nothing
        Me.Positions.Controls.Add(Me.DelNoteDetailsDataGridView)
        Me.Positions.Controls.Add(Me.ToolStripPositions)
        Me.Positions.Font = Nothing
        Me.Positions.Name = "Positions"
        Me.ToolTip1.SetToolTip(Me.Positions, resources.GetString("Positions.ToolTip"))
        Me.Positions.UseVisualStyleBackColor = True
        '
        'DelNoteDetailsDataGridView
        '
        Me.DelNoteDetailsDataGridView.AccessibleDescription = Nothing
        Me.DelNoteDetailsDataGridView.AccessibleName = Nothing
        Me.DelNoteDetailsDataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.DelNoteDetailsDataGridView, "DelNoteDetailsDataGridView")
        Me.DelNoteDetailsDataGridView.AutoGenerateColumns = False
        Me.DelNoteDetailsDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DelNoteDetailsDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DelNoteDetailsDataGridView.BackgroundImage = Nothing
        Me.DelNoteDetailsDataGridView.CausesValidation = False
        Me.DelNoteDetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DelNoteDetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnAutoID, Me.ColumnPositionNo, Me.ColumnOrderNo, Me.ColumnOrderNoText, Me.ColumnQuantity, Me.ColumnUnits, Me.ColumnProductNo, Me.ColumnDescription, Me.ColumnProductID, Me.ColumnUnitWeight, Me.ColumnTotalWeight, Me.ColumnPriceNet, Me.ColumnDiscountRate, Me.ColumnTotalPriceNet, Me.ColumnTaxID, Me.ColumnTaxRate, Me.ColumnTaxAmount, Me.ColumnTotalPriceGross, Me.ColumnEnde})
        Me.DelNoteDetailsDataGridView.DataSource = Me.DelNoteDetailsBindingSource
        Me.DelNoteDetailsDataGridView.Font = Nothing
        Me.DelNoteDetailsDataGridView.MultiSelect = False
        Me.DelNoteDetailsDataGridView.Name = "DelNoteDetailsDataGridView"
        Me.DelNoteDetailsDataGridView.RowHeadersVisible = False
        Me.ToolTip1.SetToolTip(Me.DelNoteDetailsDataGridView, resources.GetString("DelNoteDetailsDataGridView.ToolTip"))
        '
        'DelNoteDetailsBindingSource
        '
        Me.DelNoteDetailsBindingSource.DataMember = "DelNoteDetails"
        Me.DelNoteDetailsBindingSource.DataSource = Me.DataSet_Store_DelNoteDetails
        '
        'DataSet_Store_DelNoteDetails
        '
        Me.DataSet_Store_DelNoteDetails.DataSetName = "DataSet_Store_DelNoteDetails"
        Me.DataSet_Store_DelNoteDetails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripPositions
        '
        Me.ToolStripPositions.AccessibleDescription = Nothing
        Me.ToolStripPositions.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripPositions, "ToolStripPositions")
        Me.ToolStripPositions.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStripPositions.Font = Nothing
        Me.ToolStripPositions.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripPositions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ButtonDelete, Me.ToolStripSeparator2, Me.ButtonNewEmptyLine, Me.ToolStripSeparator9, Me.ButtonNewArticle, Me.ToolStripSeparator10, Me.ButtonDeliveryNote, Me.ToolStripSeparator11, Me.LabelTaxRate, Me.ComboBoxVATPercent})
        Me.ToolStripPositions.Name = "ToolStripPositions"
        Me.ToolTip1.SetToolTip(Me.ToolStripPositions, resources.GetString("ToolStripPositions.ToolTip"))
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.AccessibleDescription = Nothing
        Me.ButtonDelete.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete, "ButtonDelete")
        Me.ButtonDelete.BackgroundImage = Nothing
        Me.ButtonDelete.Name = "ButtonDelete"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ButtonNewEmptyLine
        '
        Me.ButtonNewEmptyLine.AccessibleDescription = Nothing
        Me.ButtonNewEmptyLine.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonNewEmptyLine, "ButtonNewEmptyLine")
        Me.ButtonNewEmptyLine.BackgroundImage = Nothing
        Me.ButtonNewEmptyLine.Name = "ButtonNewEmptyLine"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.AccessibleDescription = Nothing
        Me.ToolStripSeparator9.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'ButtonNewArticle
        '
        Me.ButtonNewArticle.AccessibleDescription = Nothing
        Me.ButtonNewArticle.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonNewArticle, "ButtonNewArticle")
        Me.ButtonNewArticle.BackgroundImage = Nothing
        Me.ButtonNewArticle.Name = "ButtonNewArticle"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.AccessibleDescription = Nothing
        Me.ToolStripSeparator10.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        'ButtonDeliveryNote
        '
        Me.ButtonDeliveryNote.AccessibleDescription = Nothing
        Me.ButtonDeliveryNote.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeliveryNote, "ButtonDeliveryNote")
        Me.ButtonDeliveryNote.BackgroundImage = Nothing
        Me.ButtonDeliveryNote.Image = My.Resources.Resources.sc_printpreview
        Me.ButtonDeliveryNote.Name = "ButtonDeliveryNote"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.AccessibleDescription = Nothing
        Me.ToolStripSeparator11.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        '
        'LabelTaxRate
        '
        Me.LabelTaxRate.AccessibleDescription = Nothing
        Me.LabelTaxRate.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelTaxRate, "LabelTaxRate")
        Me.LabelTaxRate.BackgroundImage = Nothing
        Me.LabelTaxRate.ForeColor = System.Drawing.Color.Navy
        Me.LabelTaxRate.Margin = New System.Windows.Forms.Padding(15, 1, 0, 2)
        Me.LabelTaxRate.Name = "LabelTaxRate"
        '
        'ComboBoxVATPercent
        '
        Me.ComboBoxVATPercent.AccessibleDescription = Nothing
        Me.ComboBoxVATPercent.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxVATPercent, "ComboBoxVATPercent")
        Me.ComboBoxVATPercent.Name = "ComboBoxVATPercent"
        '
        'Customer
        '
        Me.Customer.AccessibleDescription = Nothing
        Me.Customer.AccessibleName = Nothing
        resources.ApplyResources(Me.Customer, "Customer")
        Me.Customer.BackgroundImage = Nothing
        Me.Customer.Controls.Add(Me.ToolStripCustomer)
        Me.Customer.Controls.Add(Me.CheckBoxShipAddress)
        Me.Customer.Controls.Add(Me.GroupBoxDeliveryaddress)
        Me.Customer.Controls.Add(Me.DelNoteDetailsBindingNavigator)
        Me.Customer.Controls.Add(Me.GroupBoxCustomerList)
        Me.Customer.Controls.Add(Me.GroupBoxCustomer)
        Me.Customer.Font = Nothing
        Me.Customer.Name = "Customer"
        Me.ToolTip1.SetToolTip(Me.Customer, resources.GetString("Customer.ToolTip"))
        Me.Customer.UseVisualStyleBackColor = True
        '
        'ToolStripCustomer
        '
        Me.ToolStripCustomer.AccessibleDescription = Nothing
        Me.ToolStripCustomer.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripCustomer, "ToolStripCustomer")
        Me.ToolStripCustomer.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStripCustomer.Font = Nothing
        Me.ToolStripCustomer.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripCustomer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator15, Me.LabelSearch, Me.ComboBoxSearch, Me.ButtonAccept, Me.ToolStripSeparator12, Me.ButtonDeleteCustomer, Me.ToolStripSeparator13, Me.ToolStripDropDownButton1, Me.ToolStripSeparator14, Me.ButtonDeliveryCustomer, Me.ToolStripSeparator16})
        Me.ToolStripCustomer.Name = "ToolStripCustomer"
        Me.ToolTip1.SetToolTip(Me.ToolStripCustomer, resources.GetString("ToolStripCustomer.ToolTip"))
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.AccessibleDescription = Nothing
        Me.ToolStripSeparator15.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        '
        'LabelSearch
        '
        Me.LabelSearch.AccessibleDescription = Nothing
        Me.LabelSearch.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelSearch, "LabelSearch")
        Me.LabelSearch.BackgroundImage = Nothing
        Me.LabelSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LabelSearch.ForeColor = System.Drawing.Color.Navy
        Me.LabelSearch.Image = My.Resources.Resources.search4people
        Me.LabelSearch.Name = "LabelSearch"
        '
        'ComboBoxSearch
        '
        Me.ComboBoxSearch.AccessibleDescription = Nothing
        Me.ComboBoxSearch.AccessibleName = Nothing
        Me.ComboBoxSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxSearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        resources.ApplyResources(Me.ComboBoxSearch, "ComboBoxSearch")
        Me.ComboBoxSearch.Name = "ComboBoxSearch"
        '
        'ButtonAccept
        '
        Me.ButtonAccept.AccessibleDescription = Nothing
        Me.ButtonAccept.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAccept, "ButtonAccept")
        Me.ButtonAccept.BackgroundImage = Nothing
        Me.ButtonAccept.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonAccept.Image = My.Resources.Resources.OK
        Me.ButtonAccept.Name = "ButtonAccept"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.AccessibleDescription = Nothing
        Me.ToolStripSeparator12.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        '
        'ButtonDeleteCustomer
        '
        Me.ButtonDeleteCustomer.AccessibleDescription = Nothing
        Me.ButtonDeleteCustomer.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeleteCustomer, "ButtonDeleteCustomer")
        Me.ButtonDeleteCustomer.BackgroundImage = Nothing
        Me.ButtonDeleteCustomer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonDeleteCustomer.Image = My.Resources.Resources.DeleteHS
        Me.ButtonDeleteCustomer.Name = "ButtonDeleteCustomer"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.AccessibleDescription = Nothing
        Me.ToolStripSeparator13.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.AccessibleDescription = Nothing
        Me.ToolStripDropDownButton1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.BackgroundImage = Nothing
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.ShowCustomerListToolStripMenuItem, Me.HideCustomerListToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.zahnraeder
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.AccessibleDescription = Nothing
        Me.SettingsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SettingsToolStripMenuItem, "SettingsToolStripMenuItem")
        Me.SettingsToolStripMenuItem.BackgroundImage = Nothing
        Me.SettingsToolStripMenuItem.Image = My.Resources.Resources.repair
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ShowCustomerListToolStripMenuItem
        '
        Me.ShowCustomerListToolStripMenuItem.AccessibleDescription = Nothing
        Me.ShowCustomerListToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ShowCustomerListToolStripMenuItem, "ShowCustomerListToolStripMenuItem")
        Me.ShowCustomerListToolStripMenuItem.BackgroundImage = Nothing
        Me.ShowCustomerListToolStripMenuItem.Checked = My.MySettings.Default.ShowLSCustomerList
        Me.ShowCustomerListToolStripMenuItem.CheckOnClick = True
        Me.ShowCustomerListToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowCustomerListToolStripMenuItem.Name = "ShowCustomerListToolStripMenuItem"
        Me.ShowCustomerListToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'HideCustomerListToolStripMenuItem
        '
        Me.HideCustomerListToolStripMenuItem.AccessibleDescription = Nothing
        Me.HideCustomerListToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HideCustomerListToolStripMenuItem, "HideCustomerListToolStripMenuItem")
        Me.HideCustomerListToolStripMenuItem.BackgroundImage = Nothing
        Me.HideCustomerListToolStripMenuItem.CheckOnClick = True
        Me.HideCustomerListToolStripMenuItem.Name = "HideCustomerListToolStripMenuItem"
        Me.HideCustomerListToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.AccessibleDescription = Nothing
        Me.ToolStripSeparator14.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        '
        'ButtonDeliveryCustomer
        '
        Me.ButtonDeliveryCustomer.AccessibleDescription = Nothing
        Me.ButtonDeliveryCustomer.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeliveryCustomer, "ButtonDeliveryCustomer")
        Me.ButtonDeliveryCustomer.BackgroundImage = Nothing
        Me.ButtonDeliveryCustomer.Image = My.Resources.Resources.sc_printpreview
        Me.ButtonDeliveryCustomer.Name = "ButtonDeliveryCustomer"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.AccessibleDescription = Nothing
        Me.ToolStripSeparator16.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        '
        'CheckBoxShipAddress
        '
        Me.CheckBoxShipAddress.AccessibleDescription = Nothing
        Me.CheckBoxShipAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxShipAddress, "CheckBoxShipAddress")
        Me.CheckBoxShipAddress.BackgroundImage = Nothing
        Me.CheckBoxShipAddress.Checked = My.MySettings.Default.ShowShippingAddress
        Me.CheckBoxShipAddress.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxShipAddress.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowShippingAddress", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxShipAddress.Font = Nothing
        Me.CheckBoxShipAddress.Name = "CheckBoxShipAddress"
        Me.ToolTip1.SetToolTip(Me.CheckBoxShipAddress, resources.GetString("CheckBoxShipAddress.ToolTip"))
        Me.CheckBoxShipAddress.UseVisualStyleBackColor = True
        '
        'GroupBoxDeliveryaddress
        '
        Me.GroupBoxDeliveryaddress.AccessibleDescription = Nothing
        Me.GroupBoxDeliveryaddress.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxDeliveryaddress, "GroupBoxDeliveryaddress")
        Me.GroupBoxDeliveryaddress.BackgroundImage = Nothing
        Me.GroupBoxDeliveryaddress.Controls.Add(Me.LabelShippingComments)
        Me.GroupBoxDeliveryaddress.Controls.Add(Me.LabelShippingPhone)
        Me.GroupBoxDeliveryaddress.Controls.Add(Me.LabelShippingCity)
        Me.GroupBoxDeliveryaddress.Controls.Add(Me.LabelShippingStreet)
        Me.GroupBoxDeliveryaddress.Controls.Add(Me.LabelShippingHeaderline)
        Me.GroupBoxDeliveryaddress.Controls.Add(Me.TextBoxShippingComments)
        Me.GroupBoxDeliveryaddress.Controls.Add(Me.TextBoxShippingPhone)
        Me.GroupBoxDeliveryaddress.Controls.Add(Me.TextBoxShippingCity)
        Me.GroupBoxDeliveryaddress.Controls.Add(Me.TextBoxShippingStreet)
        Me.GroupBoxDeliveryaddress.Controls.Add(Me.TextBoxHeaderline)
        Me.GroupBoxDeliveryaddress.Font = Nothing
        Me.GroupBoxDeliveryaddress.Name = "GroupBoxDeliveryaddress"
        Me.GroupBoxDeliveryaddress.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxDeliveryaddress, resources.GetString("GroupBoxDeliveryaddress.ToolTip"))
        '
        'LabelShippingComments
        '
        Me.LabelShippingComments.AccessibleDescription = Nothing
        Me.LabelShippingComments.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelShippingComments, "LabelShippingComments")
        Me.LabelShippingComments.Font = Nothing
        Me.LabelShippingComments.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelShippingComments.Name = "LabelShippingComments"
        Me.ToolTip1.SetToolTip(Me.LabelShippingComments, resources.GetString("LabelShippingComments.ToolTip"))
        '
        'LabelShippingPhone
        '
        Me.LabelShippingPhone.AccessibleDescription = Nothing
        Me.LabelShippingPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelShippingPhone, "LabelShippingPhone")
        Me.LabelShippingPhone.Font = Nothing
        Me.LabelShippingPhone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelShippingPhone.Name = "LabelShippingPhone"
        Me.ToolTip1.SetToolTip(Me.LabelShippingPhone, resources.GetString("LabelShippingPhone.ToolTip"))
        '
        'LabelShippingCity
        '
        Me.LabelShippingCity.AccessibleDescription = Nothing
        Me.LabelShippingCity.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelShippingCity, "LabelShippingCity")
        Me.LabelShippingCity.Font = Nothing
        Me.LabelShippingCity.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelShippingCity.Name = "LabelShippingCity"
        Me.ToolTip1.SetToolTip(Me.LabelShippingCity, resources.GetString("LabelShippingCity.ToolTip"))
        '
        'LabelShippingStreet
        '
        Me.LabelShippingStreet.AccessibleDescription = Nothing
        Me.LabelShippingStreet.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelShippingStreet, "LabelShippingStreet")
        Me.LabelShippingStreet.Font = Nothing
        Me.LabelShippingStreet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelShippingStreet.Name = "LabelShippingStreet"
        Me.ToolTip1.SetToolTip(Me.LabelShippingStreet, resources.GetString("LabelShippingStreet.ToolTip"))
        '
        'LabelShippingHeaderline
        '
        Me.LabelShippingHeaderline.AccessibleDescription = Nothing
        Me.LabelShippingHeaderline.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelShippingHeaderline, "LabelShippingHeaderline")
        Me.LabelShippingHeaderline.Font = Nothing
        Me.LabelShippingHeaderline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelShippingHeaderline.Name = "LabelShippingHeaderline"
        Me.ToolTip1.SetToolTip(Me.LabelShippingHeaderline, resources.GetString("LabelShippingHeaderline.ToolTip"))
        '
        'TextBoxShippingComments
        '
        Me.TextBoxShippingComments.AccessibleDescription = Nothing
        Me.TextBoxShippingComments.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxShippingComments, "TextBoxShippingComments")
        Me.TextBoxShippingComments.BackgroundImage = Nothing
        Me.TextBoxShippingComments.Font = Nothing
        Me.TextBoxShippingComments.Name = "TextBoxShippingComments"
        Me.ToolTip1.SetToolTip(Me.TextBoxShippingComments, resources.GetString("TextBoxShippingComments.ToolTip"))
        '
        'TextBoxShippingPhone
        '
        Me.TextBoxShippingPhone.AccessibleDescription = Nothing
        Me.TextBoxShippingPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxShippingPhone, "TextBoxShippingPhone")
        Me.TextBoxShippingPhone.BackgroundImage = Nothing
        Me.TextBoxShippingPhone.Font = Nothing
        Me.TextBoxShippingPhone.Name = "TextBoxShippingPhone"
        Me.ToolTip1.SetToolTip(Me.TextBoxShippingPhone, resources.GetString("TextBoxShippingPhone.ToolTip"))
        '
        'TextBoxShippingCity
        '
        Me.TextBoxShippingCity.AccessibleDescription = Nothing
        Me.TextBoxShippingCity.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxShippingCity, "TextBoxShippingCity")
        Me.TextBoxShippingCity.BackgroundImage = Nothing
        Me.TextBoxShippingCity.Font = Nothing
        Me.TextBoxShippingCity.Name = "TextBoxShippingCity"
        Me.ToolTip1.SetToolTip(Me.TextBoxShippingCity, resources.GetString("TextBoxShippingCity.ToolTip"))
        '
        'TextBoxShippingStreet
        '
        Me.TextBoxShippingStreet.AccessibleDescription = Nothing
        Me.TextBoxShippingStreet.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxShippingStreet, "TextBoxShippingStreet")
        Me.TextBoxShippingStreet.BackgroundImage = Nothing
        Me.TextBoxShippingStreet.Font = Nothing
        Me.TextBoxShippingStreet.Name = "TextBoxShippingStreet"
        Me.ToolTip1.SetToolTip(Me.TextBoxShippingStreet, resources.GetString("TextBoxShippingStreet.ToolTip"))
        '
        'TextBoxHeaderline
        '
        Me.TextBoxHeaderline.AccessibleDescription = Nothing
        Me.TextBoxHeaderline.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxHeaderline, "TextBoxHeaderline")
        Me.TextBoxHeaderline.BackgroundImage = Nothing
        Me.TextBoxHeaderline.Font = Nothing
        Me.TextBoxHeaderline.Name = "TextBoxHeaderline"
        Me.ToolTip1.SetToolTip(Me.TextBoxHeaderline, resources.GetString("TextBoxHeaderline.ToolTip"))
        '
        'DelNoteDetailsBindingNavigator
        '
        Me.DelNoteDetailsBindingNavigator.AccessibleDescription = Nothing
        Me.DelNoteDetailsBindingNavigator.AccessibleName = Nothing
        Me.DelNoteDetailsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.DelNoteDetailsBindingNavigator, "DelNoteDetailsBindingNavigator")
        Me.DelNoteDetailsBindingNavigator.BackgroundImage = Nothing
        Me.DelNoteDetailsBindingNavigator.BindingSource = Me.DelNoteDetailsBindingSource
        Me.DelNoteDetailsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DelNoteDetailsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DelNoteDetailsBindingNavigator.Font = Nothing
        Me.DelNoteDetailsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DelNoteDetailsBindingNavigatorSaveItem})
        Me.DelNoteDetailsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DelNoteDetailsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DelNoteDetailsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DelNoteDetailsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DelNoteDetailsBindingNavigator.Name = "DelNoteDetailsBindingNavigator"
        Me.DelNoteDetailsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ToolTip1.SetToolTip(Me.DelNoteDetailsBindingNavigator, resources.GetString("DelNoteDetailsBindingNavigator.ToolTip"))
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.AccessibleDescription = Nothing
        Me.BindingNavigatorAddNewItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.BackgroundImage = Nothing
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.AccessibleDescription = Nothing
        Me.BindingNavigatorCountItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        Me.BindingNavigatorCountItem.BackgroundImage = Nothing
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.AccessibleDescription = Nothing
        Me.BindingNavigatorDeleteItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.BackgroundImage = Nothing
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveFirstItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMovePreviousItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.BackgroundImage = Nothing
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleDescription = Nothing
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveNextItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveLastItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'DelNoteDetailsBindingNavigatorSaveItem
        '
        Me.DelNoteDetailsBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.DelNoteDetailsBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DelNoteDetailsBindingNavigatorSaveItem, "DelNoteDetailsBindingNavigatorSaveItem")
        Me.DelNoteDetailsBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.DelNoteDetailsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DelNoteDetailsBindingNavigatorSaveItem.Name = "DelNoteDetailsBindingNavigatorSaveItem"
        '
        'GroupBoxCustomerList
        '
        Me.GroupBoxCustomerList.AccessibleDescription = Nothing
        Me.GroupBoxCustomerList.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxCustomerList, "GroupBoxCustomerList")
        Me.GroupBoxCustomerList.BackgroundImage = Nothing
        Me.GroupBoxCustomerList.Controls.Add(Me.ButtonNewCustomer)
        Me.GroupBoxCustomerList.Controls.Add(Me.ButtonClear)
        Me.GroupBoxCustomerList.Controls.Add(Me.ButtonTakeOver)
        Me.GroupBoxCustomerList.Controls.Add(Me.CustomersDataGridView)
        Me.GroupBoxCustomerList.Font = Nothing
        Me.GroupBoxCustomerList.Name = "GroupBoxCustomerList"
        Me.GroupBoxCustomerList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxCustomerList, resources.GetString("GroupBoxCustomerList.ToolTip"))
        '
        'ButtonNewCustomer
        '
        Me.ButtonNewCustomer.AccessibleDescription = Nothing
        Me.ButtonNewCustomer.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonNewCustomer, "ButtonNewCustomer")
        Me.ButtonNewCustomer.BackgroundImage = Nothing
        Me.ButtonNewCustomer.Font = Nothing
        Me.ButtonNewCustomer.Name = "ButtonNewCustomer"
        Me.ButtonNewCustomer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ButtonNewCustomer, resources.GetString("ButtonNewCustomer.ToolTip"))
        Me.ButtonNewCustomer.UseCompatibleTextRendering = True
        Me.ButtonNewCustomer.UseVisualStyleBackColor = True
        '
        'ButtonClear
        '
        Me.ButtonClear.AccessibleDescription = Nothing
        Me.ButtonClear.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonClear, "ButtonClear")
        Me.ButtonClear.BackgroundImage = My.Resources.Resources.DeleteHS
        Me.ButtonClear.Font = Nothing
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ButtonClear, resources.GetString("ButtonClear.ToolTip"))
        Me.ButtonClear.UseVisualStyleBackColor = True
        '
        'ButtonTakeOver
        '
        Me.ButtonTakeOver.AccessibleDescription = Nothing
        Me.ButtonTakeOver.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonTakeOver, "ButtonTakeOver")
        Me.ButtonTakeOver.BackgroundImage = My.Resources.Resources.customerok
        Me.ButtonTakeOver.Font = Nothing
        Me.ButtonTakeOver.Name = "ButtonTakeOver"
        Me.ButtonTakeOver.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ButtonTakeOver, resources.GetString("ButtonTakeOver.ToolTip"))
        Me.ButtonTakeOver.UseVisualStyleBackColor = True
        '
        'CustomersDataGridView
        '
        Me.CustomersDataGridView.AccessibleDescription = Nothing
        Me.CustomersDataGridView.AccessibleName = Nothing
        Me.CustomersDataGridView.AllowUserToAddRows = False
        Me.CustomersDataGridView.AllowUserToDeleteRows = False
        Me.CustomersDataGridView.AllowUserToResizeRows = False
        resources.ApplyResources(Me.CustomersDataGridView, "CustomersDataGridView")
        Me.CustomersDataGridView.AutoGenerateColumns = False
        Me.CustomersDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.CustomersDataGridView.BackgroundImage = Nothing
        Me.CustomersDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CustomersDataGridView.CausesValidation = False
        Me.CustomersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.CustomersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerNo, Me.CustCompName, Me.GivenNameDataGridViewTextBoxColumn, Me.FamilyNameDataGridViewTextBoxColumn, Me.StreetDataGridViewTextBoxColumn, Me.PostCodeDataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.CountryDataGridViewTextBoxColumn, Me.DeliveryStreet, Me.DeliveryCity, Me.DeliveryPhone})
        Me.CustomersDataGridView.DataSource = Me.CustomersBindingSource
        Me.CustomersDataGridView.Font = Nothing
        Me.CustomersDataGridView.MultiSelect = False
        Me.CustomersDataGridView.Name = "CustomersDataGridView"
        Me.CustomersDataGridView.ReadOnly = True
        Me.CustomersDataGridView.RowHeadersVisible = False
        Me.CustomersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomersDataGridView.ShowCellErrors = False
        Me.CustomersDataGridView.ShowRowErrors = False
        Me.CustomersDataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CustomersDataGridView, resources.GetString("CustomersDataGridView.ToolTip"))
        '
        'CustomerNo
        '
        Me.CustomerNo.DataPropertyName = "CustomerNo"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CustomerNo.DefaultCellStyle = DataGridViewCellStyle48
        resources.ApplyResources(Me.CustomerNo, "CustomerNo")
        Me.CustomerNo.Name = "CustomerNo"
        Me.CustomerNo.ReadOnly = True
        '
        'CustCompName
        '
        Me.CustCompName.DataPropertyName = "CompanyName"
        resources.ApplyResources(Me.CustCompName, "CustCompName")
        Me.CustCompName.Name = "CustCompName"
        Me.CustCompName.ReadOnly = True
        '
        'GivenNameDataGridViewTextBoxColumn
        '
        Me.GivenNameDataGridViewTextBoxColumn.DataPropertyName = "GivenName"
        resources.ApplyResources(Me.GivenNameDataGridViewTextBoxColumn, "GivenNameDataGridViewTextBoxColumn")
        Me.GivenNameDataGridViewTextBoxColumn.Name = "GivenNameDataGridViewTextBoxColumn"
        Me.GivenNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FamilyNameDataGridViewTextBoxColumn
        '
        Me.FamilyNameDataGridViewTextBoxColumn.DataPropertyName = "FamilyName"
        resources.ApplyResources(Me.FamilyNameDataGridViewTextBoxColumn, "FamilyNameDataGridViewTextBoxColumn")
        Me.FamilyNameDataGridViewTextBoxColumn.Name = "FamilyNameDataGridViewTextBoxColumn"
        Me.FamilyNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StreetDataGridViewTextBoxColumn
        '
        Me.StreetDataGridViewTextBoxColumn.DataPropertyName = "Street"
        resources.ApplyResources(Me.StreetDataGridViewTextBoxColumn, "StreetDataGridViewTextBoxColumn")
        Me.StreetDataGridViewTextBoxColumn.Name = "StreetDataGridViewTextBoxColumn"
        Me.StreetDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostCodeDataGridViewTextBoxColumn
        '
        Me.PostCodeDataGridViewTextBoxColumn.DataPropertyName = "PostCode"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PostCodeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle49
        resources.ApplyResources(Me.PostCodeDataGridViewTextBoxColumn, "PostCodeDataGridViewTextBoxColumn")
        Me.PostCodeDataGridViewTextBoxColumn.Name = "PostCodeDataGridViewTextBoxColumn"
        Me.PostCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        resources.ApplyResources(Me.CityDataGridViewTextBoxColumn, "CityDataGridViewTextBoxColumn")
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        Me.CityDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CountryDataGridViewTextBoxColumn
        '
        Me.CountryDataGridViewTextBoxColumn.DataPropertyName = "Country"
        resources.ApplyResources(Me.CountryDataGridViewTextBoxColumn, "CountryDataGridViewTextBoxColumn")
        Me.CountryDataGridViewTextBoxColumn.Name = "CountryDataGridViewTextBoxColumn"
        Me.CountryDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DeliveryStreet
        '
        Me.DeliveryStreet.DataPropertyName = "DeliveryStreet"
        resources.ApplyResources(Me.DeliveryStreet, "DeliveryStreet")
        Me.DeliveryStreet.Name = "DeliveryStreet"
        Me.DeliveryStreet.ReadOnly = True
        '
        'DeliveryCity
        '
        Me.DeliveryCity.DataPropertyName = "DeliveryCity"
        resources.ApplyResources(Me.DeliveryCity, "DeliveryCity")
        Me.DeliveryCity.Name = "DeliveryCity"
        Me.DeliveryCity.ReadOnly = True
        '
        'DeliveryPhone
        '
        Me.DeliveryPhone.DataPropertyName = "DeliveryPhone"
        resources.ApplyResources(Me.DeliveryPhone, "DeliveryPhone")
        Me.DeliveryPhone.Name = "DeliveryPhone"
        Me.DeliveryPhone.ReadOnly = True
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.StoreDataSetCustomers
        '
        'StoreDataSetCustomers
        '
        Me.StoreDataSetCustomers.DataSetName = "StoreDataSetCustomers"
        Me.StoreDataSetCustomers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBoxCustomer
        '
        Me.GroupBoxCustomer.AccessibleDescription = Nothing
        Me.GroupBoxCustomer.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxCustomer, "GroupBoxCustomer")
        Me.GroupBoxCustomer.BackgroundImage = Nothing
        Me.GroupBoxCustomer.Controls.Add(Me.LabelCompany)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelPrivate)
        Me.GroupBoxCustomer.Controls.Add(Me.CheckBoxCompany)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelLastName)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelType)
        Me.GroupBoxCustomer.Controls.Add(Me.GivenNameLabel)
        Me.GroupBoxCustomer.Controls.Add(Me.FamilyNameTextBox)
        Me.GroupBoxCustomer.Controls.Add(Me.GivenNameTextBox)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelCity)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxPostcode)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxCompany)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelName)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelTitle)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelCustomerNo)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxCustomerNo)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxTitle)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxUID)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxTaxID)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelTaxID)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxCountry)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelCountry)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxCity)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelPostcode)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxStreet)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelStreet)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelAnrede)
        Me.GroupBoxCustomer.Controls.Add(Me.ComboBoxAnrede)
        Me.GroupBoxCustomer.Font = Nothing
        Me.GroupBoxCustomer.Name = "GroupBoxCustomer"
        Me.GroupBoxCustomer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxCustomer, resources.GetString("GroupBoxCustomer.ToolTip"))
        '
        'LabelCompany
        '
        Me.LabelCompany.AccessibleDescription = Nothing
        Me.LabelCompany.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelCompany, "LabelCompany")
        Me.LabelCompany.Font = Nothing
        Me.LabelCompany.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelCompany.Name = "LabelCompany"
        Me.ToolTip1.SetToolTip(Me.LabelCompany, resources.GetString("LabelCompany.ToolTip"))
        '
        'LabelPrivate
        '
        Me.LabelPrivate.AccessibleDescription = Nothing
        Me.LabelPrivate.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelPrivate, "LabelPrivate")
        Me.LabelPrivate.ForeColor = System.Drawing.Color.Teal
        Me.LabelPrivate.Name = "LabelPrivate"
        Me.ToolTip1.SetToolTip(Me.LabelPrivate, resources.GetString("LabelPrivate.ToolTip"))
        '
        'CheckBoxCompany
        '
        Me.CheckBoxCompany.AccessibleDescription = Nothing
        Me.CheckBoxCompany.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxCompany, "CheckBoxCompany")
        Me.CheckBoxCompany.BackgroundImage = Nothing
        Me.CheckBoxCompany.Font = Nothing
        Me.CheckBoxCompany.Name = "CheckBoxCompany"
        Me.CheckBoxCompany.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CheckBoxCompany, resources.GetString("CheckBoxCompany.ToolTip"))
        Me.CheckBoxCompany.UseVisualStyleBackColor = True
        '
        'LabelLastName
        '
        Me.LabelLastName.AccessibleDescription = Nothing
        Me.LabelLastName.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelLastName, "LabelLastName")
        Me.LabelLastName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelLastName.ForeColor = System.Drawing.Color.Teal
        Me.LabelLastName.Name = "LabelLastName"
        Me.ToolTip1.SetToolTip(Me.LabelLastName, resources.GetString("LabelLastName.ToolTip"))
        '
        'LabelType
        '
        Me.LabelType.AccessibleDescription = Nothing
        Me.LabelType.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelType, "LabelType")
        Me.LabelType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelType.Name = "LabelType"
        Me.ToolTip1.SetToolTip(Me.LabelType, resources.GetString("LabelType.ToolTip"))
        '
        'GivenNameLabel
        '
        Me.GivenNameLabel.AccessibleDescription = Nothing
        Me.GivenNameLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.GivenNameLabel, "GivenNameLabel")
        Me.GivenNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.GivenNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GivenNameLabel.Name = "GivenNameLabel"
        Me.ToolTip1.SetToolTip(Me.GivenNameLabel, resources.GetString("GivenNameLabel.ToolTip"))
        '
        'FamilyNameTextBox
        '
        Me.FamilyNameTextBox.AccessibleDescription = Nothing
        Me.FamilyNameTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FamilyNameTextBox, "FamilyNameTextBox")
        Me.FamilyNameTextBox.BackgroundImage = Nothing
        Me.FamilyNameTextBox.Font = Nothing
        Me.FamilyNameTextBox.Name = "FamilyNameTextBox"
        Me.ToolTip1.SetToolTip(Me.FamilyNameTextBox, resources.GetString("FamilyNameTextBox.ToolTip"))
        '
        'GivenNameTextBox
        '
        Me.GivenNameTextBox.AccessibleDescription = Nothing
        Me.GivenNameTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.GivenNameTextBox, "GivenNameTextBox")
        Me.GivenNameTextBox.BackgroundImage = Nothing
        Me.GivenNameTextBox.Font = Nothing
        Me.GivenNameTextBox.Name = "GivenNameTextBox"
        Me.ToolTip1.SetToolTip(Me.GivenNameTextBox, resources.GetString("GivenNameTextBox.ToolTip"))
        '
        'LabelCity
        '
        Me.LabelCity.AccessibleDescription = Nothing
        Me.LabelCity.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelCity, "LabelCity")
        Me.LabelCity.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelCity.Name = "LabelCity"
        Me.ToolTip1.SetToolTip(Me.LabelCity, resources.GetString("LabelCity.ToolTip"))
        '
        'TextBoxPostcode
        '
        Me.TextBoxPostcode.AccessibleDescription = Nothing
        Me.TextBoxPostcode.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxPostcode, "TextBoxPostcode")
        Me.TextBoxPostcode.BackgroundImage = Nothing
        Me.TextBoxPostcode.Font = Nothing
        Me.TextBoxPostcode.Name = "TextBoxPostcode"
        Me.ToolTip1.SetToolTip(Me.TextBoxPostcode, resources.GetString("TextBoxPostcode.ToolTip"))
        '
        'TextBoxCompany
        '
        Me.TextBoxCompany.AccessibleDescription = Nothing
        Me.TextBoxCompany.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxCompany, "TextBoxCompany")
        Me.TextBoxCompany.BackgroundImage = Nothing
        Me.TextBoxCompany.Font = Nothing
        Me.TextBoxCompany.Name = "TextBoxCompany"
        Me.ToolTip1.SetToolTip(Me.TextBoxCompany, resources.GetString("TextBoxCompany.ToolTip"))
        '
        'LabelName
        '
        Me.LabelName.AccessibleDescription = Nothing
        Me.LabelName.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelName, "LabelName")
        Me.LabelName.ForeColor = System.Drawing.Color.Teal
        Me.LabelName.Name = "LabelName"
        Me.ToolTip1.SetToolTip(Me.LabelName, resources.GetString("LabelName.ToolTip"))
        '
        'LabelTitle
        '
        Me.LabelTitle.AccessibleDescription = Nothing
        Me.LabelTitle.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelTitle, "LabelTitle")
        Me.LabelTitle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTitle.Name = "LabelTitle"
        Me.ToolTip1.SetToolTip(Me.LabelTitle, resources.GetString("LabelTitle.ToolTip"))
        '
        'LabelCustomerNo
        '
        Me.LabelCustomerNo.AccessibleDescription = Nothing
        Me.LabelCustomerNo.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelCustomerNo, "LabelCustomerNo")
        Me.LabelCustomerNo.ForeColor = System.Drawing.Color.Teal
        Me.LabelCustomerNo.Name = "LabelCustomerNo"
        Me.ToolTip1.SetToolTip(Me.LabelCustomerNo, resources.GetString("LabelCustomerNo.ToolTip"))
        '
        'TextBoxCustomerNo
        '
        Me.TextBoxCustomerNo.AccessibleDescription = Nothing
        Me.TextBoxCustomerNo.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxCustomerNo, "TextBoxCustomerNo")
        Me.TextBoxCustomerNo.BackgroundImage = Nothing
        Me.TextBoxCustomerNo.Font = Nothing
        Me.TextBoxCustomerNo.Name = "TextBoxCustomerNo"
        Me.ToolTip1.SetToolTip(Me.TextBoxCustomerNo, resources.GetString("TextBoxCustomerNo.ToolTip"))
        '
        'TextBoxTitle
        '
        Me.TextBoxTitle.AccessibleDescription = Nothing
        Me.TextBoxTitle.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxTitle, "TextBoxTitle")
        Me.TextBoxTitle.BackgroundImage = Nothing
        Me.TextBoxTitle.Font = Nothing
        Me.TextBoxTitle.Name = "TextBoxTitle"
        Me.ToolTip1.SetToolTip(Me.TextBoxTitle, resources.GetString("TextBoxTitle.ToolTip"))
        '
        'TextBoxUID
        '
        Me.TextBoxUID.AccessibleDescription = Nothing
        Me.TextBoxUID.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxUID, "TextBoxUID")
        Me.TextBoxUID.BackgroundImage = Nothing
        Me.TextBoxUID.Font = Nothing
        Me.TextBoxUID.Name = "TextBoxUID"
        Me.TextBoxUID.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TextBoxUID, resources.GetString("TextBoxUID.ToolTip"))
        '
        'TextBoxTaxID
        '
        Me.TextBoxTaxID.AccessibleDescription = Nothing
        Me.TextBoxTaxID.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxTaxID, "TextBoxTaxID")
        Me.TextBoxTaxID.BackgroundImage = Nothing
        Me.TextBoxTaxID.Font = Nothing
        Me.TextBoxTaxID.Name = "TextBoxTaxID"
        Me.ToolTip1.SetToolTip(Me.TextBoxTaxID, resources.GetString("TextBoxTaxID.ToolTip"))
        '
        'LabelTaxID
        '
        Me.LabelTaxID.AccessibleDescription = Nothing
        Me.LabelTaxID.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelTaxID, "LabelTaxID")
        Me.LabelTaxID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTaxID.Name = "LabelTaxID"
        Me.ToolTip1.SetToolTip(Me.LabelTaxID, resources.GetString("LabelTaxID.ToolTip"))
        '
        'TextBoxCountry
        '
        Me.TextBoxCountry.AccessibleDescription = Nothing
        Me.TextBoxCountry.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxCountry, "TextBoxCountry")
        Me.TextBoxCountry.BackgroundImage = Nothing
        Me.TextBoxCountry.Font = Nothing
        Me.TextBoxCountry.Name = "TextBoxCountry"
        Me.ToolTip1.SetToolTip(Me.TextBoxCountry, resources.GetString("TextBoxCountry.ToolTip"))
        '
        'LabelCountry
        '
        Me.LabelCountry.AccessibleDescription = Nothing
        Me.LabelCountry.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelCountry, "LabelCountry")
        Me.LabelCountry.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelCountry.Name = "LabelCountry"
        Me.ToolTip1.SetToolTip(Me.LabelCountry, resources.GetString("LabelCountry.ToolTip"))
        '
        'TextBoxCity
        '
        Me.TextBoxCity.AccessibleDescription = Nothing
        Me.TextBoxCity.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxCity, "TextBoxCity")
        Me.TextBoxCity.BackgroundImage = Nothing
        Me.TextBoxCity.Font = Nothing
        Me.TextBoxCity.Name = "TextBoxCity"
        Me.ToolTip1.SetToolTip(Me.TextBoxCity, resources.GetString("TextBoxCity.ToolTip"))
        '
        'LabelPostcode
        '
        Me.LabelPostcode.AccessibleDescription = Nothing
        Me.LabelPostcode.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelPostcode, "LabelPostcode")
        Me.LabelPostcode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelPostcode.Name = "LabelPostcode"
        Me.ToolTip1.SetToolTip(Me.LabelPostcode, resources.GetString("LabelPostcode.ToolTip"))
        '
        'TextBoxStreet
        '
        Me.TextBoxStreet.AccessibleDescription = Nothing
        Me.TextBoxStreet.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxStreet, "TextBoxStreet")
        Me.TextBoxStreet.BackgroundImage = Nothing
        Me.TextBoxStreet.Font = Nothing
        Me.TextBoxStreet.Name = "TextBoxStreet"
        Me.ToolTip1.SetToolTip(Me.TextBoxStreet, resources.GetString("TextBoxStreet.ToolTip"))
        '
        'LabelStreet
        '
        Me.LabelStreet.AccessibleDescription = Nothing
        Me.LabelStreet.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelStreet, "LabelStreet")
        Me.LabelStreet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelStreet.Name = "LabelStreet"
        Me.ToolTip1.SetToolTip(Me.LabelStreet, resources.GetString("LabelStreet.ToolTip"))
        '
        'LabelAnrede
        '
        Me.LabelAnrede.AccessibleDescription = Nothing
        Me.LabelAnrede.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelAnrede, "LabelAnrede")
        Me.LabelAnrede.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelAnrede.Name = "LabelAnrede"
        Me.ToolTip1.SetToolTip(Me.LabelAnrede, resources.GetString("LabelAnrede.ToolTip"))
        '
        'ComboBoxAnrede
        '
        Me.ComboBoxAnrede.AccessibleDescription = Nothing
        Me.ComboBoxAnrede.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxAnrede, "ComboBoxAnrede")
        Me.ComboBoxAnrede.BackgroundImage = Nothing
        Me.ComboBoxAnrede.Font = Nothing
        Me.ComboBoxAnrede.FormattingEnabled = True
        Me.ComboBoxAnrede.Items.AddRange(New Object() {resources.GetString("ComboBoxAnrede.Items"), resources.GetString("ComboBoxAnrede.Items1"), resources.GetString("ComboBoxAnrede.Items2"), resources.GetString("ComboBoxAnrede.Items3"), resources.GetString("ComboBoxAnrede.Items4"), resources.GetString("ComboBoxAnrede.Items5"), resources.GetString("ComboBoxAnrede.Items6"), resources.GetString("ComboBoxAnrede.Items7"), resources.GetString("ComboBoxAnrede.Items8"), resources.GetString("ComboBoxAnrede.Items9")})
        Me.ComboBoxAnrede.Name = "ComboBoxAnrede"
        Me.ToolTip1.SetToolTip(Me.ComboBoxAnrede, resources.GetString("ComboBoxAnrede.ToolTip"))
        '
        'StandardText
        '
        Me.StandardText.AccessibleDescription = Nothing
        Me.StandardText.AccessibleName = Nothing
        resources.ApplyResources(Me.StandardText, "StandardText")
        Me.StandardText.BackgroundImage = Nothing
        Me.StandardText.Controls.Add(Me.TextBox2)
        Me.StandardText.Controls.Add(Me.CheckBoxAT2)
        Me.StandardText.Controls.Add(Me.CheckBoxAT1)
        Me.StandardText.Controls.Add(Me.CheckBoxT2)
        Me.StandardText.Controls.Add(Me.CheckBoxT4)
        Me.StandardText.Controls.Add(Me.CheckBoxT3)
        Me.StandardText.Controls.Add(Me.CheckBoxIntroduction)
        Me.StandardText.Controls.Add(Me.GroupBox10)
        Me.StandardText.Controls.Add(Me.GroupBox9)
        Me.StandardText.Controls.Add(Me.GroupBox8)
        Me.StandardText.Controls.Add(Me.GroupBoxIntroductionLS)
        Me.StandardText.Controls.Add(Me.GroupBox6)
        Me.StandardText.Controls.Add(Me.GroupBox7)
        Me.StandardText.Font = Nothing
        Me.StandardText.Name = "StandardText"
        Me.ToolTip1.SetToolTip(Me.StandardText, resources.GetString("StandardText.ToolTip"))
        Me.StandardText.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = Nothing
        Me.TextBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.BackgroundImage = Nothing
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = Nothing
        Me.TextBox2.ForeColor = System.Drawing.Color.Teal
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TextBox2, resources.GetString("TextBox2.ToolTip"))
        '
        'CheckBoxAT2
        '
        Me.CheckBoxAT2.AccessibleDescription = Nothing
        Me.CheckBoxAT2.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxAT2, "CheckBoxAT2")
        Me.CheckBoxAT2.BackgroundImage = Nothing
        Me.CheckBoxAT2.Checked = My.MySettings.Default.CheckBoxAT2
        Me.CheckBoxAT2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAT2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxAT2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxAT2.Font = Nothing
        Me.CheckBoxAT2.Name = "CheckBoxAT2"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAT2, resources.GetString("CheckBoxAT2.ToolTip"))
        Me.CheckBoxAT2.UseVisualStyleBackColor = True
        '
        'CheckBoxAT1
        '
        Me.CheckBoxAT1.AccessibleDescription = Nothing
        Me.CheckBoxAT1.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxAT1, "CheckBoxAT1")
        Me.CheckBoxAT1.BackgroundImage = Nothing
        Me.CheckBoxAT1.Checked = My.MySettings.Default.CheckBoxAT1
        Me.CheckBoxAT1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAT1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxAT1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxAT1.Font = Nothing
        Me.CheckBoxAT1.Name = "CheckBoxAT1"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAT1, resources.GetString("CheckBoxAT1.ToolTip"))
        Me.CheckBoxAT1.UseVisualStyleBackColor = True
        '
        'CheckBoxT2
        '
        Me.CheckBoxT2.AccessibleDescription = Nothing
        Me.CheckBoxT2.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxT2, "CheckBoxT2")
        Me.CheckBoxT2.BackgroundImage = Nothing
        Me.CheckBoxT2.Checked = My.MySettings.Default.CheckBoxT2
        Me.CheckBoxT2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxT2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxT2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxT2.Font = Nothing
        Me.CheckBoxT2.Name = "CheckBoxT2"
        Me.ToolTip1.SetToolTip(Me.CheckBoxT2, resources.GetString("CheckBoxT2.ToolTip"))
        Me.CheckBoxT2.UseVisualStyleBackColor = True
        '
        'CheckBoxT4
        '
        Me.CheckBoxT4.AccessibleDescription = Nothing
        Me.CheckBoxT4.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxT4, "CheckBoxT4")
        Me.CheckBoxT4.BackgroundImage = Nothing
        Me.CheckBoxT4.Checked = My.MySettings.Default.CheckBoxT4
        Me.CheckBoxT4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxT4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxT4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxT4.Font = Nothing
        Me.CheckBoxT4.Name = "CheckBoxT4"
        Me.ToolTip1.SetToolTip(Me.CheckBoxT4, resources.GetString("CheckBoxT4.ToolTip"))
        Me.CheckBoxT4.UseVisualStyleBackColor = True
        '
        'CheckBoxT3
        '
        Me.CheckBoxT3.AccessibleDescription = Nothing
        Me.CheckBoxT3.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxT3, "CheckBoxT3")
        Me.CheckBoxT3.BackgroundImage = Nothing
        Me.CheckBoxT3.Checked = My.MySettings.Default.CheckBoxT3
        Me.CheckBoxT3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxT3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxT3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxT3.Font = Nothing
        Me.CheckBoxT3.Name = "CheckBoxT3"
        Me.ToolTip1.SetToolTip(Me.CheckBoxT3, resources.GetString("CheckBoxT3.ToolTip"))
        Me.CheckBoxT3.UseVisualStyleBackColor = True
        '
        'CheckBoxIntroduction
        '
        Me.CheckBoxIntroduction.AccessibleDescription = Nothing
        Me.CheckBoxIntroduction.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxIntroduction, "CheckBoxIntroduction")
        Me.CheckBoxIntroduction.BackgroundImage = Nothing
        Me.CheckBoxIntroduction.Checked = My.MySettings.Default.IntroductionLS
        Me.CheckBoxIntroduction.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIntroduction.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "IntroductionLS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxIntroduction.Font = Nothing
        Me.CheckBoxIntroduction.Name = "CheckBoxIntroduction"
        Me.ToolTip1.SetToolTip(Me.CheckBoxIntroduction, resources.GetString("CheckBoxIntroduction.ToolTip"))
        Me.CheckBoxIntroduction.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.AccessibleDescription = Nothing
        Me.GroupBox10.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.BackgroundImage = Nothing
        Me.GroupBox10.Controls.Add(Me.ButtonDeleteText6)
        Me.GroupBox10.Controls.Add(Me.ButtonAddText6)
        Me.GroupBox10.Controls.Add(Me.DataGridView6)
        Me.GroupBox10.Font = Nothing
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox10, resources.GetString("GroupBox10.ToolTip"))
        '
        'ButtonDeleteText6
        '
        Me.ButtonDeleteText6.AccessibleDescription = Nothing
        Me.ButtonDeleteText6.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeleteText6, "ButtonDeleteText6")
        Me.ButtonDeleteText6.BackgroundImage = Nothing
        Me.ButtonDeleteText6.Font = Nothing
        Me.ButtonDeleteText6.Name = "ButtonDeleteText6"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteText6, resources.GetString("ButtonDeleteText6.ToolTip"))
        Me.ButtonDeleteText6.UseVisualStyleBackColor = True
        '
        'ButtonAddText6
        '
        Me.ButtonAddText6.AccessibleDescription = Nothing
        Me.ButtonAddText6.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAddText6, "ButtonAddText6")
        Me.ButtonAddText6.BackgroundImage = Nothing
        Me.ButtonAddText6.Font = Nothing
        Me.ButtonAddText6.Name = "ButtonAddText6"
        Me.ToolTip1.SetToolTip(Me.ButtonAddText6, resources.GetString("ButtonAddText6.ToolTip"))
        Me.ButtonAddText6.UseVisualStyleBackColor = True
        '
        'DataGridView6
        '
        Me.DataGridView6.AccessibleDescription = Nothing
        Me.DataGridView6.AccessibleName = Nothing
        Me.DataGridView6.AllowUserToAddRows = False
        resources.ApplyResources(Me.DataGridView6, "DataGridView6")
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView6.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView6.BackgroundImage = Nothing
        Me.DataGridView6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.ColumnHeadersVisible = False
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AddText2Column})
        Me.DataGridView6.DataSource = Me.DelNoteBodytext5BindingSource
        Me.DataGridView6.Font = Nothing
        Me.DataGridView6.MultiSelect = False
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.RowHeadersVisible = False
        Me.DataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView6.ShowRowErrors = False
        Me.DataGridView6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DataGridView6, resources.GetString("DataGridView6.ToolTip"))
        '
        'AddText2Column
        '
        Me.AddText2Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AddText2Column.DataPropertyName = "Text1"
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AddText2Column.DefaultCellStyle = DataGridViewCellStyle50
        resources.ApplyResources(Me.AddText2Column, "AddText2Column")
        Me.AddText2Column.MaxInputLength = 250
        Me.AddText2Column.Name = "AddText2Column"
        Me.AddText2Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DelNoteBodytext5BindingSource
        '
        Me.DelNoteBodytext5BindingSource.DataMember = "DelNoteBodytext5"
        Me.DelNoteBodytext5BindingSource.DataSource = Me.DataSet_Store_DelNoteBodyText
        '
        'DataSet_Store_DelNoteBodyText
        '
        Me.DataSet_Store_DelNoteBodyText.DataSetName = "DataSet_Store_DelNoteBodyText"
        Me.DataSet_Store_DelNoteBodyText.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox9
        '
        Me.GroupBox9.AccessibleDescription = Nothing
        Me.GroupBox9.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.BackgroundImage = Nothing
        Me.GroupBox9.Controls.Add(Me.DataGridView5)
        Me.GroupBox9.Controls.Add(Me.ButtonAddText5)
        Me.GroupBox9.Controls.Add(Me.ButtonDeleteText5)
        Me.GroupBox9.Font = Nothing
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox9, resources.GetString("GroupBox9.ToolTip"))
        '
        'DataGridView5
        '
        Me.DataGridView5.AccessibleDescription = Nothing
        Me.DataGridView5.AccessibleName = Nothing
        Me.DataGridView5.AllowUserToAddRows = False
        resources.ApplyResources(Me.DataGridView5, "DataGridView5")
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView5.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView5.BackgroundImage = Nothing
        Me.DataGridView5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.ColumnHeadersVisible = False
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AddText1Column})
        Me.DataGridView5.DataSource = Me.DelNoteBodytext4BindingSource
        Me.DataGridView5.Font = Nothing
        Me.DataGridView5.MultiSelect = False
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.ShowRowErrors = False
        Me.DataGridView5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DataGridView5, resources.GetString("DataGridView5.ToolTip"))
        '
        'AddText1Column
        '
        Me.AddText1Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AddText1Column.DataPropertyName = "Text1"
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AddText1Column.DefaultCellStyle = DataGridViewCellStyle51
        resources.ApplyResources(Me.AddText1Column, "AddText1Column")
        Me.AddText1Column.MaxInputLength = 250
        Me.AddText1Column.Name = "AddText1Column"
        Me.AddText1Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DelNoteBodytext4BindingSource
        '
        Me.DelNoteBodytext4BindingSource.DataMember = "DelNoteBodytext4"
        Me.DelNoteBodytext4BindingSource.DataSource = Me.DataSet_Store_DelNoteBodyText
        '
        'ButtonAddText5
        '
        Me.ButtonAddText5.AccessibleDescription = Nothing
        Me.ButtonAddText5.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAddText5, "ButtonAddText5")
        Me.ButtonAddText5.BackgroundImage = Nothing
        Me.ButtonAddText5.Font = Nothing
        Me.ButtonAddText5.Name = "ButtonAddText5"
        Me.ToolTip1.SetToolTip(Me.ButtonAddText5, resources.GetString("ButtonAddText5.ToolTip"))
        Me.ButtonAddText5.UseVisualStyleBackColor = True
        '
        'ButtonDeleteText5
        '
        Me.ButtonDeleteText5.AccessibleDescription = Nothing
        Me.ButtonDeleteText5.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeleteText5, "ButtonDeleteText5")
        Me.ButtonDeleteText5.BackgroundImage = Nothing
        Me.ButtonDeleteText5.Font = Nothing
        Me.ButtonDeleteText5.Name = "ButtonDeleteText5"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteText5, resources.GetString("ButtonDeleteText5.ToolTip"))
        Me.ButtonDeleteText5.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.AccessibleDescription = Nothing
        Me.GroupBox8.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.BackgroundImage = Nothing
        Me.GroupBox8.Controls.Add(Me.DataGridView4)
        Me.GroupBox8.Controls.Add(Me.ButtonAddText4)
        Me.GroupBox8.Controls.Add(Me.ButtonDeleteText4)
        Me.GroupBox8.Font = Nothing
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        '
        'DataGridView4
        '
        Me.DataGridView4.AccessibleDescription = Nothing
        Me.DataGridView4.AccessibleName = Nothing
        Me.DataGridView4.AllowUserToAddRows = False
        resources.ApplyResources(Me.DataGridView4, "DataGridView4")
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView4.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView4.BackgroundImage = Nothing
        Me.DataGridView4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.ColumnHeadersVisible = False
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Text3Column})
        Me.DataGridView4.DataSource = Me.DelNoteBodytext3BindingSource
        Me.DataGridView4.Font = Nothing
        Me.DataGridView4.MultiSelect = False
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.ShowRowErrors = False
        Me.DataGridView4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DataGridView4, resources.GetString("DataGridView4.ToolTip"))
        '
        'Text3Column
        '
        Me.Text3Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Text3Column.DataPropertyName = "Text1"
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text3Column.DefaultCellStyle = DataGridViewCellStyle52
        resources.ApplyResources(Me.Text3Column, "Text3Column")
        Me.Text3Column.MaxInputLength = 250
        Me.Text3Column.Name = "Text3Column"
        Me.Text3Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DelNoteBodytext3BindingSource
        '
        Me.DelNoteBodytext3BindingSource.DataMember = "DelNoteBodytext3"
        Me.DelNoteBodytext3BindingSource.DataSource = Me.DataSet_Store_DelNoteBodyText
        '
        'ButtonAddText4
        '
        Me.ButtonAddText4.AccessibleDescription = Nothing
        Me.ButtonAddText4.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAddText4, "ButtonAddText4")
        Me.ButtonAddText4.BackgroundImage = Nothing
        Me.ButtonAddText4.Font = Nothing
        Me.ButtonAddText4.Name = "ButtonAddText4"
        Me.ToolTip1.SetToolTip(Me.ButtonAddText4, resources.GetString("ButtonAddText4.ToolTip"))
        Me.ButtonAddText4.UseVisualStyleBackColor = True
        '
        'ButtonDeleteText4
        '
        Me.ButtonDeleteText4.AccessibleDescription = Nothing
        Me.ButtonDeleteText4.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeleteText4, "ButtonDeleteText4")
        Me.ButtonDeleteText4.BackgroundImage = Nothing
        Me.ButtonDeleteText4.Font = Nothing
        Me.ButtonDeleteText4.Name = "ButtonDeleteText4"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteText4, resources.GetString("ButtonDeleteText4.ToolTip"))
        Me.ButtonDeleteText4.UseVisualStyleBackColor = True
        '
        'GroupBoxIntroductionLS
        '
        Me.GroupBoxIntroductionLS.AccessibleDescription = Nothing
        Me.GroupBoxIntroductionLS.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxIntroductionLS, "GroupBoxIntroductionLS")
        Me.GroupBoxIntroductionLS.BackgroundImage = Nothing
        Me.GroupBoxIntroductionLS.Controls.Add(Me.ButtonDeleteText1)
        Me.GroupBoxIntroductionLS.Controls.Add(Me.ButtonAddText1)
        Me.GroupBoxIntroductionLS.Controls.Add(Me.DataGridViewIntroduction)
        Me.GroupBoxIntroductionLS.Font = Nothing
        Me.GroupBoxIntroductionLS.Name = "GroupBoxIntroductionLS"
        Me.GroupBoxIntroductionLS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxIntroductionLS, resources.GetString("GroupBoxIntroductionLS.ToolTip"))
        '
        'ButtonDeleteText1
        '
        Me.ButtonDeleteText1.AccessibleDescription = Nothing
        Me.ButtonDeleteText1.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeleteText1, "ButtonDeleteText1")
        Me.ButtonDeleteText1.BackgroundImage = Nothing
        Me.ButtonDeleteText1.Font = Nothing
        Me.ButtonDeleteText1.Name = "ButtonDeleteText1"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteText1, resources.GetString("ButtonDeleteText1.ToolTip"))
        Me.ButtonDeleteText1.UseVisualStyleBackColor = True
        '
        'ButtonAddText1
        '
        Me.ButtonAddText1.AccessibleDescription = Nothing
        Me.ButtonAddText1.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAddText1, "ButtonAddText1")
        Me.ButtonAddText1.BackgroundImage = Nothing
        Me.ButtonAddText1.Font = Nothing
        Me.ButtonAddText1.Name = "ButtonAddText1"
        Me.ToolTip1.SetToolTip(Me.ButtonAddText1, resources.GetString("ButtonAddText1.ToolTip"))
        Me.ButtonAddText1.UseVisualStyleBackColor = True
        '
        'DataGridViewIntroduction
        '
        Me.DataGridViewIntroduction.AccessibleDescription = Nothing
        Me.DataGridViewIntroduction.AccessibleName = Nothing
        Me.DataGridViewIntroduction.AllowUserToAddRows = False
        resources.ApplyResources(Me.DataGridViewIntroduction, "DataGridViewIntroduction")
        Me.DataGridViewIntroduction.AutoGenerateColumns = False
        Me.DataGridViewIntroduction.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridViewIntroduction.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridViewIntroduction.BackgroundImage = Nothing
        Me.DataGridViewIntroduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewIntroduction.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewIntroduction.ColumnHeadersVisible = False
        Me.DataGridViewIntroduction.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnIntroduction})
        Me.DataGridViewIntroduction.DataSource = Me.DelNoteIntroductionBindingSource
        Me.DataGridViewIntroduction.Font = Nothing
        Me.DataGridViewIntroduction.MultiSelect = False
        Me.DataGridViewIntroduction.Name = "DataGridViewIntroduction"
        Me.DataGridViewIntroduction.RowHeadersVisible = False
        Me.DataGridViewIntroduction.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewIntroduction.ShowRowErrors = False
        Me.DataGridViewIntroduction.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DataGridViewIntroduction, resources.GetString("DataGridViewIntroduction.ToolTip"))
        '
        'ColumnIntroduction
        '
        Me.ColumnIntroduction.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnIntroduction.DataPropertyName = "Text1"
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnIntroduction.DefaultCellStyle = DataGridViewCellStyle47
        resources.ApplyResources(Me.ColumnIntroduction, "ColumnIntroduction")
        Me.ColumnIntroduction.MaxInputLength = 250
        Me.ColumnIntroduction.Name = "ColumnIntroduction"
        Me.ColumnIntroduction.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DelNoteIntroductionBindingSource
        '
        Me.DelNoteIntroductionBindingSource.DataMember = "DelNoteIntroduction"
        Me.DelNoteIntroductionBindingSource.DataSource = Me.DataSet_Store_DelNoteIntroduction
        '
        'DataSet_Store_DelNoteIntroduction
        '
        Me.DataSet_Store_DelNoteIntroduction.DataSetName = "DataSet_Store_DelNoteIntroduction"
        Me.DataSet_Store_DelNoteIntroduction.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox6
        '
        Me.GroupBox6.AccessibleDescription = Nothing
        Me.GroupBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.BackgroundImage = Nothing
        Me.GroupBox6.Controls.Add(Me.DataGridView2)
        Me.GroupBox6.Controls.Add(Me.ButtonDeleteText2)
        Me.GroupBox6.Controls.Add(Me.ButtonAddText2)
        Me.GroupBox6.Font = Nothing
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        '
        'DataGridView2
        '
        Me.DataGridView2.AccessibleDescription = Nothing
        Me.DataGridView2.AccessibleName = Nothing
        Me.DataGridView2.AllowUserToAddRows = False
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.BackgroundImage = Nothing
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Text1Column})
        Me.DataGridView2.DataSource = Me.DelNoteBodytext1BindingSource
        Me.DataGridView2.Font = Nothing
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.ShowRowErrors = False
        Me.DataGridView2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DataGridView2, resources.GetString("DataGridView2.ToolTip"))
        '
        'Text1Column
        '
        Me.Text1Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Text1Column.DataPropertyName = "Text1"
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text1Column.DefaultCellStyle = DataGridViewCellStyle54
        resources.ApplyResources(Me.Text1Column, "Text1Column")
        Me.Text1Column.MaxInputLength = 250
        Me.Text1Column.Name = "Text1Column"
        Me.Text1Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DelNoteBodytext1BindingSource
        '
        Me.DelNoteBodytext1BindingSource.DataMember = "DelNoteBodytext1"
        Me.DelNoteBodytext1BindingSource.DataSource = Me.DataSet_Store_DelNoteBodyText
        '
        'ButtonDeleteText2
        '
        Me.ButtonDeleteText2.AccessibleDescription = Nothing
        Me.ButtonDeleteText2.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeleteText2, "ButtonDeleteText2")
        Me.ButtonDeleteText2.BackgroundImage = Nothing
        Me.ButtonDeleteText2.Font = Nothing
        Me.ButtonDeleteText2.Name = "ButtonDeleteText2"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteText2, resources.GetString("ButtonDeleteText2.ToolTip"))
        Me.ButtonDeleteText2.UseVisualStyleBackColor = True
        '
        'ButtonAddText2
        '
        Me.ButtonAddText2.AccessibleDescription = Nothing
        Me.ButtonAddText2.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAddText2, "ButtonAddText2")
        Me.ButtonAddText2.BackgroundImage = Nothing
        Me.ButtonAddText2.Font = Nothing
        Me.ButtonAddText2.Name = "ButtonAddText2"
        Me.ToolTip1.SetToolTip(Me.ButtonAddText2, resources.GetString("ButtonAddText2.ToolTip"))
        Me.ButtonAddText2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.AccessibleDescription = Nothing
        Me.GroupBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.BackgroundImage = Nothing
        Me.GroupBox7.Controls.Add(Me.DataGridView3)
        Me.GroupBox7.Controls.Add(Me.ButtonAddText3)
        Me.GroupBox7.Controls.Add(Me.ButtonDeleteText3)
        Me.GroupBox7.Font = Nothing
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox7, resources.GetString("GroupBox7.ToolTip"))
        '
        'DataGridView3
        '
        Me.DataGridView3.AccessibleDescription = Nothing
        Me.DataGridView3.AccessibleName = Nothing
        Me.DataGridView3.AllowUserToAddRows = False
        resources.ApplyResources(Me.DataGridView3, "DataGridView3")
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView3.BackgroundImage = Nothing
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.ColumnHeadersVisible = False
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Text2Column})
        Me.DataGridView3.DataSource = Me.DelNoteBodytext2BindingSource
        Me.DataGridView3.Font = Nothing
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.ShowRowErrors = False
        Me.DataGridView3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DataGridView3, resources.GetString("DataGridView3.ToolTip"))
        '
        'Text2Column
        '
        Me.Text2Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Text2Column.DataPropertyName = "Text1"
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text2Column.DefaultCellStyle = DataGridViewCellStyle55
        resources.ApplyResources(Me.Text2Column, "Text2Column")
        Me.Text2Column.MaxInputLength = 250
        Me.Text2Column.Name = "Text2Column"
        Me.Text2Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DelNoteBodytext2BindingSource
        '
        Me.DelNoteBodytext2BindingSource.DataMember = "DelNoteBodytext2"
        Me.DelNoteBodytext2BindingSource.DataSource = Me.DataSet_Store_DelNoteBodyText
        '
        'ButtonAddText3
        '
        Me.ButtonAddText3.AccessibleDescription = Nothing
        Me.ButtonAddText3.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAddText3, "ButtonAddText3")
        Me.ButtonAddText3.BackgroundImage = Nothing
        Me.ButtonAddText3.Font = Nothing
        Me.ButtonAddText3.Name = "ButtonAddText3"
        Me.ToolTip1.SetToolTip(Me.ButtonAddText3, resources.GetString("ButtonAddText3.ToolTip"))
        Me.ButtonAddText3.UseVisualStyleBackColor = True
        '
        'ButtonDeleteText3
        '
        Me.ButtonDeleteText3.AccessibleDescription = Nothing
        Me.ButtonDeleteText3.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeleteText3, "ButtonDeleteText3")
        Me.ButtonDeleteText3.BackgroundImage = Nothing
        Me.ButtonDeleteText3.Font = Nothing
        Me.ButtonDeleteText3.Name = "ButtonDeleteText3"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteText3, resources.GetString("ButtonDeleteText3.ToolTip"))
        Me.ButtonDeleteText3.UseVisualStyleBackColor = True
        '
        'ProcessCalculator
        '
        Me.ProcessCalculator.StartInfo.Domain = ""
        Me.ProcessCalculator.StartInfo.FileName = "calc.exe"
        Me.ProcessCalculator.StartInfo.LoadUserProfile = False
        Me.ProcessCalculator.StartInfo.Password = Nothing
        Me.ProcessCalculator.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessCalculator.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessCalculator.StartInfo.UserName = ""
        Me.ProcessCalculator.SynchronizingObject = Me
        '
        'CheckBoxText4
        '
        Me.CheckBoxText4.AccessibleDescription = Nothing
        Me.CheckBoxText4.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxText4, "CheckBoxText4")
        Me.CheckBoxText4.BackgroundImage = Nothing
        Me.CheckBoxText4.Checked = My.MySettings.Default.UseSText4
        Me.CheckBoxText4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxText4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseSText4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxText4.Font = Nothing
        Me.CheckBoxText4.Name = "CheckBoxText4"
        Me.ToolTip1.SetToolTip(Me.CheckBoxText4, resources.GetString("CheckBoxText4.ToolTip"))
        Me.CheckBoxText4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = Nothing
        Me.TextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackgroundImage = Nothing
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = Nothing
        Me.TextBox1.ForeColor = System.Drawing.Color.Teal
        Me.TextBox1.Name = "TextBox1"
        Me.ToolTip1.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip"))
        '
        'CheckBoxText1
        '
        Me.CheckBoxText1.AccessibleDescription = Nothing
        Me.CheckBoxText1.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxText1, "CheckBoxText1")
        Me.CheckBoxText1.BackgroundImage = Nothing
        Me.CheckBoxText1.Checked = My.MySettings.Default.UseSText1
        Me.CheckBoxText1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxText1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseSText1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxText1.Font = Nothing
        Me.CheckBoxText1.Name = "CheckBoxText1"
        Me.ToolTip1.SetToolTip(Me.CheckBoxText1, resources.GetString("CheckBoxText1.ToolTip"))
        Me.CheckBoxText1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.Bodytext1DataGridView1)
        Me.GroupBox1.Controls.Add(Me.ButtonAdd1)
        Me.GroupBox1.Controls.Add(Me.ButtonDelete1)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'Bodytext1DataGridView1
        '
        Me.Bodytext1DataGridView1.AccessibleDescription = Nothing
        Me.Bodytext1DataGridView1.AccessibleName = Nothing
        Me.Bodytext1DataGridView1.AllowUserToAddRows = False
        resources.ApplyResources(Me.Bodytext1DataGridView1, "Bodytext1DataGridView1")
        Me.Bodytext1DataGridView1.AutoGenerateColumns = False
        Me.Bodytext1DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.Bodytext1DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Bodytext1DataGridView1.BackgroundImage = Nothing
        Me.Bodytext1DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Bodytext1DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Bodytext1DataGridView1.ColumnHeadersVisible = False
        Me.Bodytext1DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Text1Zeile1})
        Me.Bodytext1DataGridView1.Font = Nothing
        Me.Bodytext1DataGridView1.MultiSelect = False
        Me.Bodytext1DataGridView1.Name = "Bodytext1DataGridView1"
        Me.Bodytext1DataGridView1.RowHeadersVisible = False
        Me.Bodytext1DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Bodytext1DataGridView1.ShowRowErrors = False
        Me.Bodytext1DataGridView1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Bodytext1DataGridView1, resources.GetString("Bodytext1DataGridView1.ToolTip"))
        '
        'Text1Zeile1
        '
        Me.Text1Zeile1.DataPropertyName = "Text1"
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text1Zeile1.DefaultCellStyle = DataGridViewCellStyle56
        resources.ApplyResources(Me.Text1Zeile1, "Text1Zeile1")
        Me.Text1Zeile1.MaxInputLength = 350
        Me.Text1Zeile1.Name = "Text1Zeile1"
        Me.Text1Zeile1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ButtonAdd1
        '
        Me.ButtonAdd1.AccessibleDescription = Nothing
        Me.ButtonAdd1.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAdd1, "ButtonAdd1")
        Me.ButtonAdd1.BackgroundImage = Nothing
        Me.ButtonAdd1.Font = Nothing
        Me.ButtonAdd1.Name = "ButtonAdd1"
        Me.ToolTip1.SetToolTip(Me.ButtonAdd1, resources.GetString("ButtonAdd1.ToolTip"))
        Me.ButtonAdd1.UseVisualStyleBackColor = True
        '
        'ButtonDelete1
        '
        Me.ButtonDelete1.AccessibleDescription = Nothing
        Me.ButtonDelete1.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete1, "ButtonDelete1")
        Me.ButtonDelete1.BackgroundImage = Nothing
        Me.ButtonDelete1.Font = Nothing
        Me.ButtonDelete1.Name = "ButtonDelete1"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete1, resources.GetString("ButtonDelete1.ToolTip"))
        Me.ButtonDelete1.UseVisualStyleBackColor = True
        '
        'CheckBoxTotalAmount
        '
        Me.CheckBoxTotalAmount.AccessibleDescription = Nothing
        Me.CheckBoxTotalAmount.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxTotalAmount, "CheckBoxTotalAmount")
        Me.CheckBoxTotalAmount.BackgroundImage = Nothing
        Me.CheckBoxTotalAmount.Checked = My.MySettings.Default.TotalAmountLine
        Me.CheckBoxTotalAmount.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxTotalAmount.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TotalAmountLine", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxTotalAmount.Font = Nothing
        Me.CheckBoxTotalAmount.Name = "CheckBoxTotalAmount"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTotalAmount, resources.GetString("CheckBoxTotalAmount.ToolTip"))
        Me.CheckBoxTotalAmount.UseVisualStyleBackColor = True
        '
        'GroupBoxTotal
        '
        Me.GroupBoxTotal.AccessibleDescription = Nothing
        Me.GroupBoxTotal.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxTotal, "GroupBoxTotal")
        Me.GroupBoxTotal.BackgroundImage = Nothing
        Me.GroupBoxTotal.Controls.Add(Me.ButtonDeleteExtra1)
        Me.GroupBoxTotal.Controls.Add(Me.Extratext1DataGridView)
        Me.GroupBoxTotal.Controls.Add(Me.ButtonAddExtra1)
        Me.GroupBoxTotal.Font = Nothing
        Me.GroupBoxTotal.Name = "GroupBoxTotal"
        Me.GroupBoxTotal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxTotal, resources.GetString("GroupBoxTotal.ToolTip"))
        '
        'ButtonDeleteExtra1
        '
        Me.ButtonDeleteExtra1.AccessibleDescription = Nothing
        Me.ButtonDeleteExtra1.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeleteExtra1, "ButtonDeleteExtra1")
        Me.ButtonDeleteExtra1.BackgroundImage = Nothing
        Me.ButtonDeleteExtra1.Font = Nothing
        Me.ButtonDeleteExtra1.Name = "ButtonDeleteExtra1"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteExtra1, resources.GetString("ButtonDeleteExtra1.ToolTip"))
        Me.ButtonDeleteExtra1.UseVisualStyleBackColor = True
        '
        'Extratext1DataGridView
        '
        Me.Extratext1DataGridView.AccessibleDescription = Nothing
        Me.Extratext1DataGridView.AccessibleName = Nothing
        Me.Extratext1DataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.Extratext1DataGridView, "Extratext1DataGridView")
        Me.Extratext1DataGridView.AutoGenerateColumns = False
        Me.Extratext1DataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.Extratext1DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Extratext1DataGridView.BackgroundImage = Nothing
        Me.Extratext1DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Extratext1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Extratext1DataGridView.ColumnHeadersVisible = False
        Me.Extratext1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Extratext1})
        Me.Extratext1DataGridView.Font = Nothing
        Me.Extratext1DataGridView.MultiSelect = False
        Me.Extratext1DataGridView.Name = "Extratext1DataGridView"
        Me.Extratext1DataGridView.RowHeadersVisible = False
        Me.Extratext1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Extratext1DataGridView.ShowRowErrors = False
        Me.Extratext1DataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Extratext1DataGridView, resources.GetString("Extratext1DataGridView.ToolTip"))
        '
        'Extratext1
        '
        Me.Extratext1.DataPropertyName = "Text1"
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Extratext1.DefaultCellStyle = DataGridViewCellStyle53
        resources.ApplyResources(Me.Extratext1, "Extratext1")
        Me.Extratext1.MaxInputLength = 350
        Me.Extratext1.Name = "Extratext1"
        Me.Extratext1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ButtonAddExtra1
        '
        Me.ButtonAddExtra1.AccessibleDescription = Nothing
        Me.ButtonAddExtra1.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAddExtra1, "ButtonAddExtra1")
        Me.ButtonAddExtra1.BackgroundImage = Nothing
        Me.ButtonAddExtra1.Font = Nothing
        Me.ButtonAddExtra1.Name = "ButtonAddExtra1"
        Me.ToolTip1.SetToolTip(Me.ButtonAddExtra1, resources.GetString("ButtonAddExtra1.ToolTip"))
        Me.ButtonAddExtra1.UseVisualStyleBackColor = True
        '
        'CheckBoxIntro
        '
        Me.CheckBoxIntro.AccessibleDescription = Nothing
        Me.CheckBoxIntro.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxIntro, "CheckBoxIntro")
        Me.CheckBoxIntro.BackgroundImage = Nothing
        Me.CheckBoxIntro.Checked = My.MySettings.Default.Introduction
        Me.CheckBoxIntro.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIntro.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Introduction", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxIntro.Font = Nothing
        Me.CheckBoxIntro.Name = "CheckBoxIntro"
        Me.ToolTip1.SetToolTip(Me.CheckBoxIntro, resources.GetString("CheckBoxIntro.ToolTip"))
        Me.CheckBoxIntro.UseVisualStyleBackColor = True
        '
        'GroupBoxIntroduction
        '
        Me.GroupBoxIntroduction.AccessibleDescription = Nothing
        Me.GroupBoxIntroduction.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxIntroduction, "GroupBoxIntroduction")
        Me.GroupBoxIntroduction.BackgroundImage = Nothing
        Me.GroupBoxIntroduction.Controls.Add(Me.ButtonDeleteIntro)
        Me.GroupBoxIntroduction.Controls.Add(Me.ButtonAddIntro)
        Me.GroupBoxIntroduction.Controls.Add(Me.IntroductionDataGridView)
        Me.GroupBoxIntroduction.Font = Nothing
        Me.GroupBoxIntroduction.Name = "GroupBoxIntroduction"
        Me.GroupBoxIntroduction.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxIntroduction, resources.GetString("GroupBoxIntroduction.ToolTip"))
        '
        'ButtonDeleteIntro
        '
        Me.ButtonDeleteIntro.AccessibleDescription = Nothing
        Me.ButtonDeleteIntro.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDeleteIntro, "ButtonDeleteIntro")
        Me.ButtonDeleteIntro.BackgroundImage = Nothing
        Me.ButtonDeleteIntro.Font = Nothing
        Me.ButtonDeleteIntro.Name = "ButtonDeleteIntro"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteIntro, resources.GetString("ButtonDeleteIntro.ToolTip"))
        Me.ButtonDeleteIntro.UseVisualStyleBackColor = True
        '
        'ButtonAddIntro
        '
        Me.ButtonAddIntro.AccessibleDescription = Nothing
        Me.ButtonAddIntro.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAddIntro, "ButtonAddIntro")
        Me.ButtonAddIntro.BackgroundImage = Nothing
        Me.ButtonAddIntro.Font = Nothing
        Me.ButtonAddIntro.Name = "ButtonAddIntro"
        Me.ToolTip1.SetToolTip(Me.ButtonAddIntro, resources.GetString("ButtonAddIntro.ToolTip"))
        Me.ButtonAddIntro.UseVisualStyleBackColor = True
        '
        'IntroductionDataGridView
        '
        Me.IntroductionDataGridView.AccessibleDescription = Nothing
        Me.IntroductionDataGridView.AccessibleName = Nothing
        Me.IntroductionDataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.IntroductionDataGridView, "IntroductionDataGridView")
        Me.IntroductionDataGridView.AutoGenerateColumns = False
        Me.IntroductionDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.IntroductionDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.IntroductionDataGridView.BackgroundImage = Nothing
        Me.IntroductionDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IntroductionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IntroductionDataGridView.ColumnHeadersVisible = False
        Me.IntroductionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Introduction})
        Me.IntroductionDataGridView.Font = Nothing
        Me.IntroductionDataGridView.MultiSelect = False
        Me.IntroductionDataGridView.Name = "IntroductionDataGridView"
        Me.IntroductionDataGridView.RowHeadersVisible = False
        Me.IntroductionDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IntroductionDataGridView.ShowRowErrors = False
        Me.IntroductionDataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.IntroductionDataGridView, resources.GetString("IntroductionDataGridView.ToolTip"))
        '
        'Introduction
        '
        Me.Introduction.DataPropertyName = "Text1"
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Introduction.DefaultCellStyle = DataGridViewCellStyle57
        resources.ApplyResources(Me.Introduction, "Introduction")
        Me.Introduction.MaxInputLength = 350
        Me.Introduction.Name = "Introduction"
        '
        'CheckBoxText3
        '
        Me.CheckBoxText3.AccessibleDescription = Nothing
        Me.CheckBoxText3.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxText3, "CheckBoxText3")
        Me.CheckBoxText3.BackgroundImage = Nothing
        Me.CheckBoxText3.Checked = My.MySettings.Default.UseSText3
        Me.CheckBoxText3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxText3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseSText3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxText3.Font = Nothing
        Me.CheckBoxText3.Name = "CheckBoxText3"
        Me.ToolTip1.SetToolTip(Me.CheckBoxText3, resources.GetString("CheckBoxText3.ToolTip"))
        Me.CheckBoxText3.UseVisualStyleBackColor = True
        '
        'CheckBoxText2
        '
        Me.CheckBoxText2.AccessibleDescription = Nothing
        Me.CheckBoxText2.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxText2, "CheckBoxText2")
        Me.CheckBoxText2.BackgroundImage = Nothing
        Me.CheckBoxText2.Checked = My.MySettings.Default.UseSText2
        Me.CheckBoxText2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxText2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseSText2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxText2.Font = Nothing
        Me.CheckBoxText2.Name = "CheckBoxText2"
        Me.ToolTip1.SetToolTip(Me.CheckBoxText2, resources.GetString("CheckBoxText2.ToolTip"))
        Me.CheckBoxText2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = Nothing
        Me.GroupBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.BackgroundImage = Nothing
        Me.GroupBox4.Controls.Add(Me.ButtonDelete4)
        Me.GroupBox4.Controls.Add(Me.ButtonAdd4)
        Me.GroupBox4.Controls.Add(Me.Bodytext4DataGridView)
        Me.GroupBox4.Font = Nothing
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        '
        'ButtonDelete4
        '
        Me.ButtonDelete4.AccessibleDescription = Nothing
        Me.ButtonDelete4.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete4, "ButtonDelete4")
        Me.ButtonDelete4.BackgroundImage = Nothing
        Me.ButtonDelete4.Font = Nothing
        Me.ButtonDelete4.Name = "ButtonDelete4"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete4, resources.GetString("ButtonDelete4.ToolTip"))
        Me.ButtonDelete4.UseVisualStyleBackColor = True
        '
        'ButtonAdd4
        '
        Me.ButtonAdd4.AccessibleDescription = Nothing
        Me.ButtonAdd4.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAdd4, "ButtonAdd4")
        Me.ButtonAdd4.BackgroundImage = Nothing
        Me.ButtonAdd4.Font = Nothing
        Me.ButtonAdd4.Name = "ButtonAdd4"
        Me.ToolTip1.SetToolTip(Me.ButtonAdd4, resources.GetString("ButtonAdd4.ToolTip"))
        Me.ButtonAdd4.UseVisualStyleBackColor = True
        '
        'Bodytext4DataGridView
        '
        Me.Bodytext4DataGridView.AccessibleDescription = Nothing
        Me.Bodytext4DataGridView.AccessibleName = Nothing
        Me.Bodytext4DataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.Bodytext4DataGridView, "Bodytext4DataGridView")
        Me.Bodytext4DataGridView.AutoGenerateColumns = False
        Me.Bodytext4DataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.Bodytext4DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Bodytext4DataGridView.BackgroundImage = Nothing
        Me.Bodytext4DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Bodytext4DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Bodytext4DataGridView.ColumnHeadersVisible = False
        Me.Bodytext4DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Text1Zeile4})
        Me.Bodytext4DataGridView.Font = Nothing
        Me.Bodytext4DataGridView.MultiSelect = False
        Me.Bodytext4DataGridView.Name = "Bodytext4DataGridView"
        Me.Bodytext4DataGridView.RowHeadersVisible = False
        Me.Bodytext4DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Bodytext4DataGridView.ShowRowErrors = False
        Me.Bodytext4DataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Bodytext4DataGridView, resources.GetString("Bodytext4DataGridView.ToolTip"))
        '
        'Text1Zeile4
        '
        Me.Text1Zeile4.DataPropertyName = "Text1"
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text1Zeile4.DefaultCellStyle = DataGridViewCellStyle59
        resources.ApplyResources(Me.Text1Zeile4, "Text1Zeile4")
        Me.Text1Zeile4.MaxInputLength = 350
        Me.Text1Zeile4.Name = "Text1Zeile4"
        Me.Text1Zeile4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.Bodytext2DataGridView)
        Me.GroupBox2.Controls.Add(Me.ButtonAdd2)
        Me.GroupBox2.Controls.Add(Me.ButtonDelete2)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'Bodytext2DataGridView
        '
        Me.Bodytext2DataGridView.AccessibleDescription = Nothing
        Me.Bodytext2DataGridView.AccessibleName = Nothing
        Me.Bodytext2DataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.Bodytext2DataGridView, "Bodytext2DataGridView")
        Me.Bodytext2DataGridView.AutoGenerateColumns = False
        Me.Bodytext2DataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.Bodytext2DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Bodytext2DataGridView.BackgroundImage = Nothing
        Me.Bodytext2DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Bodytext2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Bodytext2DataGridView.ColumnHeadersVisible = False
        Me.Bodytext2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Text1Zeile2})
        Me.Bodytext2DataGridView.Font = Nothing
        Me.Bodytext2DataGridView.MultiSelect = False
        Me.Bodytext2DataGridView.Name = "Bodytext2DataGridView"
        Me.Bodytext2DataGridView.RowHeadersVisible = False
        Me.Bodytext2DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Bodytext2DataGridView.ShowRowErrors = False
        Me.Bodytext2DataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Bodytext2DataGridView, resources.GetString("Bodytext2DataGridView.ToolTip"))
        '
        'Text1Zeile2
        '
        Me.Text1Zeile2.DataPropertyName = "Text1"
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text1Zeile2.DefaultCellStyle = DataGridViewCellStyle58
        resources.ApplyResources(Me.Text1Zeile2, "Text1Zeile2")
        Me.Text1Zeile2.MaxInputLength = 350
        Me.Text1Zeile2.Name = "Text1Zeile2"
        Me.Text1Zeile2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ButtonAdd2
        '
        Me.ButtonAdd2.AccessibleDescription = Nothing
        Me.ButtonAdd2.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAdd2, "ButtonAdd2")
        Me.ButtonAdd2.BackgroundImage = Nothing
        Me.ButtonAdd2.Font = Nothing
        Me.ButtonAdd2.Name = "ButtonAdd2"
        Me.ToolTip1.SetToolTip(Me.ButtonAdd2, resources.GetString("ButtonAdd2.ToolTip"))
        Me.ButtonAdd2.UseVisualStyleBackColor = True
        '
        'ButtonDelete2
        '
        Me.ButtonDelete2.AccessibleDescription = Nothing
        Me.ButtonDelete2.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete2, "ButtonDelete2")
        Me.ButtonDelete2.BackgroundImage = Nothing
        Me.ButtonDelete2.Font = Nothing
        Me.ButtonDelete2.Name = "ButtonDelete2"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete2, resources.GetString("ButtonDelete2.ToolTip"))
        Me.ButtonDelete2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = Nothing
        Me.GroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.BackgroundImage = Nothing
        Me.GroupBox3.Controls.Add(Me.Bodytext3DataGridView)
        Me.GroupBox3.Controls.Add(Me.ButtonAdd3)
        Me.GroupBox3.Controls.Add(Me.ButtonDelete3)
        Me.GroupBox3.Font = Nothing
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'Bodytext3DataGridView
        '
        Me.Bodytext3DataGridView.AccessibleDescription = Nothing
        Me.Bodytext3DataGridView.AccessibleName = Nothing
        Me.Bodytext3DataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.Bodytext3DataGridView, "Bodytext3DataGridView")
        Me.Bodytext3DataGridView.AutoGenerateColumns = False
        Me.Bodytext3DataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.Bodytext3DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Bodytext3DataGridView.BackgroundImage = Nothing
        Me.Bodytext3DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Bodytext3DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Bodytext3DataGridView.ColumnHeadersVisible = False
        Me.Bodytext3DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Text1Zeile3})
        Me.Bodytext3DataGridView.Font = Nothing
        Me.Bodytext3DataGridView.MultiSelect = False
        Me.Bodytext3DataGridView.Name = "Bodytext3DataGridView"
        Me.Bodytext3DataGridView.RowHeadersVisible = False
        Me.Bodytext3DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Bodytext3DataGridView.ShowRowErrors = False
        Me.Bodytext3DataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Bodytext3DataGridView, resources.GetString("Bodytext3DataGridView.ToolTip"))
        '
        'Text1Zeile3
        '
        Me.Text1Zeile3.DataPropertyName = "Text1"
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text1Zeile3.DefaultCellStyle = DataGridViewCellStyle60
        resources.ApplyResources(Me.Text1Zeile3, "Text1Zeile3")
        Me.Text1Zeile3.MaxInputLength = 350
        Me.Text1Zeile3.Name = "Text1Zeile3"
        Me.Text1Zeile3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ButtonAdd3
        '
        Me.ButtonAdd3.AccessibleDescription = Nothing
        Me.ButtonAdd3.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAdd3, "ButtonAdd3")
        Me.ButtonAdd3.BackgroundImage = Nothing
        Me.ButtonAdd3.Font = Nothing
        Me.ButtonAdd3.Name = "ButtonAdd3"
        Me.ToolTip1.SetToolTip(Me.ButtonAdd3, resources.GetString("ButtonAdd3.ToolTip"))
        Me.ButtonAdd3.UseVisualStyleBackColor = True
        '
        'ButtonDelete3
        '
        Me.ButtonDelete3.AccessibleDescription = Nothing
        Me.ButtonDelete3.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete3, "ButtonDelete3")
        Me.ButtonDelete3.BackgroundImage = Nothing
        Me.ButtonDelete3.Font = Nothing
        Me.ButtonDelete3.Name = "ButtonDelete3"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete3, resources.GetString("ButtonDelete3.ToolTip"))
        Me.ButtonDelete3.UseVisualStyleBackColor = True
        '
        'OleDbCommandProducts
        '
        Me.OleDbCommandProducts.Connection = Me.OleDbConnectionProducts
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'StoreDataSetVAT
        '
        Me.StoreDataSetVAT.DataSetName = "StoreDataSetVAT"
        Me.StoreDataSetVAT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VATBindingSource
        '
        Me.VATBindingSource.DataMember = "VAT"
        Me.VATBindingSource.DataSource = Me.StoreDataSetVAT
        '
        'VATTableAdapter
        '
        Me.VATTableAdapter.ClearBeforeFill = True
        '
        'VATTableAdapterManager
        '
        Me.VATTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.VATTableAdapterManager.UpdateOrder = MyBusiness.StoreDataSetVATTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.VATTableAdapterManager.VATTableAdapter = Me.VATTableAdapter
        '
        'DelNoteIntroductionTableAdapter
        '
        Me.DelNoteIntroductionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerDelNoteIntroduction
        '
        Me.TableAdapterManagerDelNoteIntroduction.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerDelNoteIntroduction.DelNoteIntroductionTableAdapter = Me.DelNoteIntroductionTableAdapter
        Me.TableAdapterManagerDelNoteIntroduction.UpdateOrder = MyBusiness.DataSet_Store_DelNoteIntroductionTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DelNoteBodytext1TableAdapter
        '
        Me.DelNoteBodytext1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerDelNoteBodyText
        '
        Me.TableAdapterManagerDelNoteBodyText.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerDelNoteBodyText.DelNoteBodytext1TableAdapter = Me.DelNoteBodytext1TableAdapter
        Me.TableAdapterManagerDelNoteBodyText.DelNoteBodytext2TableAdapter = Me.DelNoteBodytext2TableAdapter
        Me.TableAdapterManagerDelNoteBodyText.DelNoteBodytext3TableAdapter = Me.DelNoteBodytext3TableAdapter
        Me.TableAdapterManagerDelNoteBodyText.DelNoteBodytext4TableAdapter = Me.DelNoteBodytext4TableAdapter
        Me.TableAdapterManagerDelNoteBodyText.DelNoteBodytext5TableAdapter = Me.DelNoteBodytext5TableAdapter
        Me.TableAdapterManagerDelNoteBodyText.UpdateOrder = MyBusiness.DataSet_Store_DelNoteBodyTextTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DelNoteBodytext2TableAdapter
        '
        Me.DelNoteBodytext2TableAdapter.ClearBeforeFill = True
        '
        'DelNoteBodytext3TableAdapter
        '
        Me.DelNoteBodytext3TableAdapter.ClearBeforeFill = True
        '
        'DelNoteBodytext4TableAdapter
        '
        Me.DelNoteBodytext4TableAdapter.ClearBeforeFill = True
        '
        'DelNoteBodytext5TableAdapter
        '
        Me.DelNoteBodytext5TableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerCustomers
        '
        Me.TableAdapterManagerCustomers.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCustomers.CustomersTableAdapter = Me.CustomersTableAdapter
        Me.TableAdapterManagerCustomers.UpdateOrder = MyBusiness.StoreDataSetCustomersTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DelNoteDetailsTableAdapter
        '
        Me.DelNoteDetailsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerNotePositions
        '
        Me.TableAdapterManagerNotePositions.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerNotePositions.DelNoteDetailsTableAdapter = Me.DelNoteDetailsTableAdapter
        Me.TableAdapterManagerNotePositions.UpdateOrder = MyBusiness.DataSet_Store_DelNoteDetailsTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OleDbCommandBusiness
        '
        Me.OleDbCommandBusiness.Connection = Me.OleDbConnectionBusiness
        '
        'ColumnAutoID
        '
        Me.ColumnAutoID.DataPropertyName = "AutoID"
        resources.ApplyResources(Me.ColumnAutoID, "ColumnAutoID")
        Me.ColumnAutoID.Name = "ColumnAutoID"
        '
        'ColumnPositionNo
        '
        Me.ColumnPositionNo.DataPropertyName = "PositionNo"
        resources.ApplyResources(Me.ColumnPositionNo, "ColumnPositionNo")
        Me.ColumnPositionNo.Name = "ColumnPositionNo"
        '
        'ColumnOrderNo
        '
        Me.ColumnOrderNo.DataPropertyName = "OrderNo"
        resources.ApplyResources(Me.ColumnOrderNo, "ColumnOrderNo")
        Me.ColumnOrderNo.Name = "ColumnOrderNo"
        '
        'ColumnOrderNoText
        '
        Me.ColumnOrderNoText.DataPropertyName = "OrderNoText"
        resources.ApplyResources(Me.ColumnOrderNoText, "ColumnOrderNoText")
        Me.ColumnOrderNoText.Name = "ColumnOrderNoText"
        '
        'ColumnQuantity
        '
        Me.ColumnQuantity.DataPropertyName = "Quantity"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnQuantity.DefaultCellStyle = DataGridViewCellStyle61
        resources.ApplyResources(Me.ColumnQuantity, "ColumnQuantity")
        Me.ColumnQuantity.MaxInputLength = 10
        Me.ColumnQuantity.Name = "ColumnQuantity"
        Me.ColumnQuantity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnUnits
        '
        Me.ColumnUnits.DataPropertyName = "Units"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnUnits.DefaultCellStyle = DataGridViewCellStyle62
        resources.ApplyResources(Me.ColumnUnits, "ColumnUnits")
        Me.ColumnUnits.MaxInputLength = 10
        Me.ColumnUnits.Name = "ColumnUnits"
        Me.ColumnUnits.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnProductNo
        '
        Me.ColumnProductNo.DataPropertyName = "ProductNo"
        resources.ApplyResources(Me.ColumnProductNo, "ColumnProductNo")
        Me.ColumnProductNo.Name = "ColumnProductNo"
        '
        'ColumnDescription
        '
        Me.ColumnDescription.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnDescription.DataPropertyName = "Description"
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle71.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ColumnDescription.DefaultCellStyle = DataGridViewCellStyle71
        resources.ApplyResources(Me.ColumnDescription, "ColumnDescription")
        Me.ColumnDescription.MaxInputLength = 250
        Me.ColumnDescription.Name = "ColumnDescription"
        Me.ColumnDescription.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnProductID
        '
        Me.ColumnProductID.DataPropertyName = "ProductNoText"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle72.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ColumnProductID.DefaultCellStyle = DataGridViewCellStyle72
        resources.ApplyResources(Me.ColumnProductID, "ColumnProductID")
        Me.ColumnProductID.MaxInputLength = 20
        Me.ColumnProductID.Name = "ColumnProductID"
        Me.ColumnProductID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnUnitWeight
        '
        Me.ColumnUnitWeight.DataPropertyName = "UnitWeight"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnUnitWeight.DefaultCellStyle = DataGridViewCellStyle63
        resources.ApplyResources(Me.ColumnUnitWeight, "ColumnUnitWeight")
        Me.ColumnUnitWeight.MaxInputLength = 6
        Me.ColumnUnitWeight.Name = "ColumnUnitWeight"
        Me.ColumnUnitWeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnTotalWeight
        '
        Me.ColumnTotalWeight.DataPropertyName = "TotalWeight"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnTotalWeight.DefaultCellStyle = DataGridViewCellStyle64
        resources.ApplyResources(Me.ColumnTotalWeight, "ColumnTotalWeight")
        Me.ColumnTotalWeight.MaxInputLength = 6
        Me.ColumnTotalWeight.Name = "ColumnTotalWeight"
        Me.ColumnTotalWeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnPriceNet
        '
        Me.ColumnPriceNet.DataPropertyName = "PriceNet"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle65.Format = "N2"
        DataGridViewCellStyle65.NullValue = Nothing
        DataGridViewCellStyle65.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ColumnPriceNet.DefaultCellStyle = DataGridViewCellStyle65
        resources.ApplyResources(Me.ColumnPriceNet, "ColumnPriceNet")
        Me.ColumnPriceNet.MaxInputLength = 15
        Me.ColumnPriceNet.Name = "ColumnPriceNet"
        Me.ColumnPriceNet.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnDiscountRate
        '
        Me.ColumnDiscountRate.DataPropertyName = "DiscountRate"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnDiscountRate.DefaultCellStyle = DataGridViewCellStyle66
        resources.ApplyResources(Me.ColumnDiscountRate, "ColumnDiscountRate")
        Me.ColumnDiscountRate.MaxInputLength = 4
        Me.ColumnDiscountRate.Name = "ColumnDiscountRate"
        Me.ColumnDiscountRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnTotalPriceNet
        '
        Me.ColumnTotalPriceNet.DataPropertyName = "TotalPriceNet"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle67.Format = "N2"
        DataGridViewCellStyle67.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ColumnTotalPriceNet.DefaultCellStyle = DataGridViewCellStyle67
        resources.ApplyResources(Me.ColumnTotalPriceNet, "ColumnTotalPriceNet")
        Me.ColumnTotalPriceNet.MaxInputLength = 15
        Me.ColumnTotalPriceNet.Name = "ColumnTotalPriceNet"
        Me.ColumnTotalPriceNet.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnTaxID
        '
        Me.ColumnTaxID.DataPropertyName = "TaxID"
        resources.ApplyResources(Me.ColumnTaxID, "ColumnTaxID")
        Me.ColumnTaxID.Name = "ColumnTaxID"
        '
        'ColumnTaxRate
        '
        Me.ColumnTaxRate.DataPropertyName = "TaxRate"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnTaxRate.DefaultCellStyle = DataGridViewCellStyle68
        resources.ApplyResources(Me.ColumnTaxRate, "ColumnTaxRate")
        Me.ColumnTaxRate.MaxInputLength = 8
        Me.ColumnTaxRate.Name = "ColumnTaxRate"
        Me.ColumnTaxRate.ReadOnly = True
        Me.ColumnTaxRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnTaxAmount
        '
        Me.ColumnTaxAmount.DataPropertyName = "TaxAmount"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle69.Format = "N2"
        DataGridViewCellStyle69.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ColumnTaxAmount.DefaultCellStyle = DataGridViewCellStyle69
        resources.ApplyResources(Me.ColumnTaxAmount, "ColumnTaxAmount")
        Me.ColumnTaxAmount.MaxInputLength = 15
        Me.ColumnTaxAmount.Name = "ColumnTaxAmount"
        Me.ColumnTaxAmount.ReadOnly = True
        Me.ColumnTaxAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnTotalPriceGross
        '
        Me.ColumnTotalPriceGross.DataPropertyName = "TotalPriceGross"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle70.Format = "N2"
        DataGridViewCellStyle70.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ColumnTotalPriceGross.DefaultCellStyle = DataGridViewCellStyle70
        resources.ApplyResources(Me.ColumnTotalPriceGross, "ColumnTotalPriceGross")
        Me.ColumnTotalPriceGross.MaxInputLength = 15
        Me.ColumnTotalPriceGross.Name = "ColumnTotalPriceGross"
        Me.ColumnTotalPriceGross.ReadOnly = True
        Me.ColumnTotalPriceGross.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnEnde
        '
        resources.ApplyResources(Me.ColumnEnde, "ColumnEnde")
        Me.ColumnEnde.Name = "ColumnEnde"
        Me.ColumnEnde.ReadOnly = True
        '
        'FormWriteDeliveryNote
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TabControlMain)
        Me.Controls.Add(Me.ToolStripMain)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "WriteDeliveryNotePosition", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = Nothing
        Me.Location = My.MySettings.Default.WriteDeliveryNotePosition
        Me.Name = "FormWriteDeliveryNote"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.TabControlMain.ResumeLayout(False)
        Me.Positions.ResumeLayout(False)
        Me.Positions.PerformLayout()
        CType(Me.DelNoteDetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelNoteDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Store_DelNoteDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripPositions.ResumeLayout(False)
        Me.ToolStripPositions.PerformLayout()
        Me.Customer.ResumeLayout(False)
        Me.Customer.PerformLayout()
        Me.ToolStripCustomer.ResumeLayout(False)
        Me.ToolStripCustomer.PerformLayout()
        Me.GroupBoxDeliveryaddress.ResumeLayout(False)
        Me.GroupBoxDeliveryaddress.PerformLayout()
        CType(Me.DelNoteDetailsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DelNoteDetailsBindingNavigator.ResumeLayout(False)
        Me.DelNoteDetailsBindingNavigator.PerformLayout()
        Me.GroupBoxCustomerList.ResumeLayout(False)
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCustomer.ResumeLayout(False)
        Me.GroupBoxCustomer.PerformLayout()
        Me.StandardText.ResumeLayout(False)
        Me.StandardText.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelNoteBodytext5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Store_DelNoteBodyText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelNoteBodytext4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelNoteBodytext3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxIntroductionLS.ResumeLayout(False)
        CType(Me.DataGridViewIntroduction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelNoteIntroductionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Store_DelNoteIntroduction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelNoteBodytext1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelNoteBodytext2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Bodytext1DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTotal.ResumeLayout(False)
        CType(Me.Extratext1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxIntroduction.ResumeLayout(False)
        CType(Me.IntroductionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.Bodytext4DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Bodytext2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Bodytext3DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
