Partial Class DialogProducts
    Inherits System.Windows.Forms.Form

    'NOTE: Das Folgende ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ArticleGroupLabel As System.Windows.Forms.Label
        Dim ArticleNoLabel As System.Windows.Forms.Label
        Dim ArticleOrServiceLabel As System.Windows.Forms.Label
        Dim ArtRegDateLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim LabelUserDate As System.Windows.Forms.Label
        Dim LabelUserText1 As System.Windows.Forms.Label
        Dim LabelUserText2 As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim OnStockLabel As System.Windows.Forms.Label
        Dim PurchasePriceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogProducts))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ButtonInvoice = New System.Windows.Forms.Button()
        Me.GroupBoxReport = New System.Windows.Forms.GroupBox()
        Me.ButtonReport = New System.Windows.Forms.Button()
        Me.GroupBoxFilter = New System.Windows.Forms.GroupBox()
        Me.GroupComboBoxFilter = New System.Windows.Forms.ComboBox()
        Me.ButtonFilter = New System.Windows.Forms.Button()
        Me.ButtonClearFilter = New System.Windows.Forms.Button()
        Me.GroupBoxSearch = New System.Windows.Forms.GroupBox()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.TextBoxSearch = New System.Windows.Forms.TextBox()
        Me.ButtonSearch = New System.Windows.Forms.Button()
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetProducts = New MyBusiness.StoreDataSetProducts()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.LinkLabelImage1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelImage2 = New System.Windows.Forms.LinkLabel()
        Me.GroupBoxPrice = New System.Windows.Forms.GroupBox()
        Me.Number1TextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxEnterNet = New System.Windows.Forms.CheckBox()
        Me.TaxRateComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DiscountPercentTextBox = New System.Windows.Forms.TextBox()
        Me.DiscountYesNoCheckBox = New System.Windows.Forms.CheckBox()
        Me.UnitsComboBox = New System.Windows.Forms.ComboBox()
        Me.SalesPriceMaxTextBox = New System.Windows.Forms.TextBox()
        Me.SalesPriceMinTextBox = New System.Windows.Forms.TextBox()
        Me.PurchasePriceTextBox = New System.Windows.Forms.TextBox()
        Me.SalesPriceNetTextBox = New System.Windows.Forms.TextBox()
        Me.TaxAmountTextBox = New System.Windows.Forms.TextBox()
        Me.SalesPriceGrossTextBox = New System.Windows.Forms.TextBox()
        Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ProductsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TabControlWarehouse = New System.Windows.Forms.TabControl()
        Me.TabPageWarehouse = New System.Windows.Forms.TabPage()
        Me.ButtonDown = New System.Windows.Forms.Button()
        Me.ButtonUp = New System.Windows.Forms.Button()
        Me.LabelOverStocked = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.WarehouseComboBox = New System.Windows.Forms.ComboBox()
        Me.UserDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.UserTextBox2 = New System.Windows.Forms.TextBox()
        Me.StockMaxTextBox = New System.Windows.Forms.TextBox()
        Me.StockMinTextBox = New System.Windows.Forms.TextBox()
        Me.StockTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageSupplier = New System.Windows.Forms.TabPage()
        Me.ButtonShowSupplier = New System.Windows.Forms.Button()
        Me.LinkLabelSupplierEMail = New System.Windows.Forms.LinkLabel()
        Me.EMailTextBox = New System.Windows.Forms.TextBox()
        Me.SupplierNameComboBox = New System.Windows.Forms.ComboBox()
        Me.WebsiteTextBox = New System.Windows.Forms.TextBox()
        Me.SuppliersArticleNoTextBox = New System.Windows.Forms.TextBox()
        Me.SupplierNoTextBox = New System.Windows.Forms.TextBox()
        Me.LinkLabelSupplierWeb = New System.Windows.Forms.LinkLabel()
        Me.LabelMyStore = New System.Windows.Forms.Label()
        Me.TabControlItems = New System.Windows.Forms.TabControl()
        Me.TabPageList = New System.Windows.Forms.TabPage()
        Me.TabPageItems = New System.Windows.Forms.TabPage()
        Me.YesNo1CheckBox = New System.Windows.Forms.CheckBox()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.GroupComboBox = New System.Windows.Forms.ComboBox()
        Me.LinkLabelAccountServer = New System.Windows.Forms.LinkLabel()
        Me.UserTextBox1 = New System.Windows.Forms.TextBox()
        Me.DisplayWarehouseCheckBox = New System.Windows.Forms.CheckBox()
        Me.RadioButtonImg2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImg1 = New System.Windows.Forms.RadioButton()
        Me.SerialNoTextBox = New System.Windows.Forms.TextBox()
        Me.RegDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.CommentsTextBox = New System.Windows.Forms.TextBox()
        Me.ArtOrServComboBox = New System.Windows.Forms.ComboBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.NoTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBoxLarge = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStripPicBox = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangePictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemovePictureToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialogImage = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonFirst = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonPrevious = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TextBoxPosition = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonNext = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonMoveLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonCalc = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProcessCalculator = New System.Diagnostics.Process()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ProductsTableAdapter = New MyBusiness.StoreDataSetProductsTableAdapters.ProductsTableAdapter()
        Me.TableAdapterManager = New MyBusiness.StoreDataSetProductsTableAdapters.TableAdapterManager()
        Me.SupplierTableAdapter = New MyBusiness.StoreDataSetProductsTableAdapters.SupplierTableAdapter()
        Me.SupplierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetVAT = New MyBusiness.StoreDataSetVAT()
        Me.VATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VATTableAdapter = New MyBusiness.StoreDataSetVATTableAdapters.VATTableAdapter()
        Me.TableAdapterManager1 = New MyBusiness.StoreDataSetVATTableAdapters.TableAdapterManager()
        Me.ImagePreview = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ArticleNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArticleDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxRateArticle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesPriceNet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Image1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Image2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        ArticleNoLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        Dim SalesPriceGrossLabel As System.Windows.Forms.Label
        Dim SalesPriceMaxLabel As System.Windows.Forms.Label
        Dim SalesPriceMinLabel As System.Windows.Forms.Label
        Dim SalesPriceNetLabel As System.Windows.Forms.Label
        Dim SerialNoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        ArtRegDateLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        ArticleOrServiceLabel = New System.Windows.Forms.Label()
        OnStockLabel = New System.Windows.Forms.Label()
        Dim StockMaxLabel As System.Windows.Forms.Label
        Dim StockMinLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        StockMaxLabel = New System.Windows.Forms.Label()
        Dim SupplierNameLabel1 As System.Windows.Forms.Label
        Dim SupplierNoLabel As System.Windows.Forms.Label
        Dim SuppliersArticleNoLabel As System.Windows.Forms.Label
        Dim TaxAmountLabel As System.Windows.Forms.Label
        Dim TaxRateLabel As System.Windows.Forms.Label
        Dim UnitsLabel As System.Windows.Forms.Label
        Dim WarehouseLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        SupplierNoLabel = New System.Windows.Forms.Label()
        SuppliersArticleNoLabel = New System.Windows.Forms.Label()
        ArticleGroupLabel = New System.Windows.Forms.Label()
        SalesPriceGrossLabel = New System.Windows.Forms.Label()
        TaxAmountLabel = New System.Windows.Forms.Label()
        TaxRateLabel = New System.Windows.Forms.Label()
        SalesPriceNetLabel = New System.Windows.Forms.Label()
        PurchasePriceLabel = New System.Windows.Forms.Label()
        SalesPriceMinLabel = New System.Windows.Forms.Label()
        SalesPriceMaxLabel = New System.Windows.Forms.Label()
        UnitsLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        LabelUserText1 = New System.Windows.Forms.Label()
        LabelUserText2 = New System.Windows.Forms.Label()
        LabelUserDate = New System.Windows.Forms.Label()
        SupplierNameLabel1 = New System.Windows.Forms.Label()
        Dim WeightLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBoxReport.SuspendLayout()
        Me.GroupBoxFilter.SuspendLayout()
        Me.GroupBoxSearch.SuspendLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBoxPrice.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        Me.TabControlWarehouse.SuspendLayout()
        Me.TabPageWarehouse.SuspendLayout()
        Me.TabPageSupplier.SuspendLayout()
        Me.TabControlItems.SuspendLayout()
        Me.TabPageList.SuspendLayout()
        Me.TabPageItems.SuspendLayout()
        CType(Me.PictureBoxLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripPicBox.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ArticleNoLabel
        '
        ArticleNoLabel.AccessibleDescription = Nothing
        ArticleNoLabel.AccessibleName = Nothing
        resources.ApplyResources(ArticleNoLabel, "ArticleNoLabel")
        ArticleNoLabel.ForeColor = System.Drawing.Color.Teal
        ArticleNoLabel.Name = "ArticleNoLabel"
        Me.ToolTip1.SetToolTip(ArticleNoLabel, resources.GetString("ArticleNoLabel.ToolTip"))
        '
        'SplitContainer1
        '
        Me.SplitContainer1.AccessibleDescription = Nothing
        Me.SplitContainer1.AccessibleName = Nothing
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.BackgroundImage = Nothing
        Me.SplitContainer1.Font = Nothing
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AccessibleDescription = Nothing
        Me.SplitContainer1.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.SplitContainer1.Panel1, "SplitContainer1.Panel1")
        Me.SplitContainer1.Panel1.BackgroundImage = Nothing
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonInvoice)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxReport)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxFilter)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxSearch)
        Me.SplitContainer1.Panel1.Font = Nothing
        Me.ToolTip1.SetToolTip(Me.SplitContainer1.Panel1, resources.GetString("SplitContainer1.Panel1.ToolTip"))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AccessibleDescription = Nothing
        Me.SplitContainer1.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.SplitContainer1.Panel2, "SplitContainer1.Panel2")
        Me.SplitContainer1.Panel2.BackgroundImage = Nothing
        Me.SplitContainer1.Panel2.Controls.Add(Me.ProductsDataGridView)
        Me.SplitContainer1.Panel2.Font = Nothing
        Me.ToolTip1.SetToolTip(Me.SplitContainer1.Panel2, resources.GetString("SplitContainer1.Panel2.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.SplitContainer1, resources.GetString("SplitContainer1.ToolTip"))
        '
        'ButtonInvoice
        '
        Me.ButtonInvoice.AccessibleDescription = Nothing
        Me.ButtonInvoice.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonInvoice, "ButtonInvoice")
        Me.ButtonInvoice.BackgroundImage = Nothing
        Me.ButtonInvoice.Font = Nothing
        Me.ButtonInvoice.Name = "ButtonInvoice"
        Me.ToolTip1.SetToolTip(Me.ButtonInvoice, resources.GetString("ButtonInvoice.ToolTip"))
        Me.ButtonInvoice.UseVisualStyleBackColor = False
        '
        'GroupBoxReport
        '
        Me.GroupBoxReport.AccessibleDescription = Nothing
        Me.GroupBoxReport.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxReport, "GroupBoxReport")
        Me.GroupBoxReport.BackgroundImage = Nothing
        Me.GroupBoxReport.Controls.Add(Me.ButtonReport)
        Me.GroupBoxReport.Font = Nothing
        Me.GroupBoxReport.Name = "GroupBoxReport"
        Me.GroupBoxReport.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxReport, resources.GetString("GroupBoxReport.ToolTip"))
        '
        'ButtonReport
        '
        Me.ButtonReport.AccessibleDescription = Nothing
        Me.ButtonReport.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonReport, "ButtonReport")
        Me.ButtonReport.BackgroundImage = Nothing
        Me.ButtonReport.Font = Nothing
        Me.ButtonReport.Name = "ButtonReport"
        Me.ToolTip1.SetToolTip(Me.ButtonReport, resources.GetString("ButtonReport.ToolTip"))
        Me.ButtonReport.UseVisualStyleBackColor = True
        '
        'GroupBoxFilter
        '
        Me.GroupBoxFilter.AccessibleDescription = Nothing
        Me.GroupBoxFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxFilter, "GroupBoxFilter")
        Me.GroupBoxFilter.BackgroundImage = Nothing
        Me.GroupBoxFilter.Controls.Add(Me.GroupComboBoxFilter)
        Me.GroupBoxFilter.Controls.Add(Me.ButtonFilter)
        Me.GroupBoxFilter.Controls.Add(Me.ButtonClearFilter)
        Me.GroupBoxFilter.Font = Nothing
        Me.GroupBoxFilter.Name = "GroupBoxFilter"
        Me.GroupBoxFilter.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxFilter, resources.GetString("GroupBoxFilter.ToolTip"))
        '
        'GroupComboBoxFilter
        '
        Me.GroupComboBoxFilter.AccessibleDescription = Nothing
        Me.GroupComboBoxFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupComboBoxFilter, "GroupComboBoxFilter")
        Me.GroupComboBoxFilter.BackgroundImage = Nothing
        Me.GroupComboBoxFilter.Font = Nothing
        Me.GroupComboBoxFilter.FormattingEnabled = True
        Me.GroupComboBoxFilter.Name = "GroupComboBoxFilter"
        Me.ToolTip1.SetToolTip(Me.GroupComboBoxFilter, resources.GetString("GroupComboBoxFilter.ToolTip"))
        '
        'ButtonFilter
        '
        Me.ButtonFilter.AccessibleDescription = Nothing
        Me.ButtonFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonFilter, "ButtonFilter")
        Me.ButtonFilter.BackgroundImage = Nothing
        Me.ButtonFilter.Font = Nothing
        Me.ButtonFilter.Name = "ButtonFilter"
        Me.ToolTip1.SetToolTip(Me.ButtonFilter, resources.GetString("ButtonFilter.ToolTip"))
        Me.ButtonFilter.UseVisualStyleBackColor = True
        '
        'ButtonClearFilter
        '
        Me.ButtonClearFilter.AccessibleDescription = Nothing
        Me.ButtonClearFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonClearFilter, "ButtonClearFilter")
        Me.ButtonClearFilter.BackgroundImage = Nothing
        Me.ButtonClearFilter.Font = Nothing
        Me.ButtonClearFilter.Name = "ButtonClearFilter"
        Me.ToolTip1.SetToolTip(Me.ButtonClearFilter, resources.GetString("ButtonClearFilter.ToolTip"))
        Me.ButtonClearFilter.UseVisualStyleBackColor = True
        '
        'GroupBoxSearch
        '
        Me.GroupBoxSearch.AccessibleDescription = Nothing
        Me.GroupBoxSearch.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxSearch, "GroupBoxSearch")
        Me.GroupBoxSearch.BackgroundImage = Nothing
        Me.GroupBoxSearch.Controls.Add(Me.ButtonClear)
        Me.GroupBoxSearch.Controls.Add(Me.TextBoxSearch)
        Me.GroupBoxSearch.Controls.Add(Me.ButtonSearch)
        Me.GroupBoxSearch.Font = Nothing
        Me.GroupBoxSearch.Name = "GroupBoxSearch"
        Me.GroupBoxSearch.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxSearch, resources.GetString("GroupBoxSearch.ToolTip"))
        '
        'ButtonClear
        '
        Me.ButtonClear.AccessibleDescription = Nothing
        Me.ButtonClear.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonClear, "ButtonClear")
        Me.ButtonClear.BackgroundImage = Nothing
        Me.ButtonClear.Font = Nothing
        Me.ButtonClear.Name = "ButtonClear"
        Me.ToolTip1.SetToolTip(Me.ButtonClear, resources.GetString("ButtonClear.ToolTip"))
        Me.ButtonClear.UseVisualStyleBackColor = True
        '
        'TextBoxSearch
        '
        Me.TextBoxSearch.AccessibleDescription = Nothing
        Me.TextBoxSearch.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxSearch, "TextBoxSearch")
        Me.TextBoxSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxSearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxSearch.BackgroundImage = Nothing
        Me.TextBoxSearch.Font = Nothing
        Me.TextBoxSearch.Name = "TextBoxSearch"
        Me.ToolTip1.SetToolTip(Me.TextBoxSearch, resources.GetString("TextBoxSearch.ToolTip"))
        '
        'ButtonSearch
        '
        Me.ButtonSearch.AccessibleDescription = Nothing
        Me.ButtonSearch.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonSearch, "ButtonSearch")
        Me.ButtonSearch.BackgroundImage = Nothing
        Me.ButtonSearch.Font = Nothing
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ToolTip1.SetToolTip(Me.ButtonSearch, resources.GetString("ButtonSearch.ToolTip"))
        Me.ButtonSearch.UseVisualStyleBackColor = True
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AccessibleDescription = Nothing
        Me.ProductsDataGridView.AccessibleName = Nothing
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToResizeRows = False
        resources.ApplyResources(Me.ProductsDataGridView, "ProductsDataGridView")
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ProductsDataGridView.BackgroundImage = Nothing
        Me.ProductsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ImagePreview, Me.ArticleNumber, Me.ArticleDescription, Me.ProductID, Me.UnitWeight, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn16, Me.TaxRateArticle, Me.DataGridViewTextBoxColumn15, Me.SalesPriceNet, Me.DataGridViewTextBoxColumn20, Me.StockMax, Me.Units, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn23, Me.Image1, Me.Image2})
        Me.ProductsDataGridView.DataSource = Me.ProductsBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductsDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.ProductsDataGridView.Font = Nothing
        Me.ProductsDataGridView.MultiSelect = False
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ToolTip1.SetToolTip(Me.ProductsDataGridView, resources.GetString("ProductsDataGridView.ToolTip"))
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.StoreDataSetProducts
        '
        'StoreDataSetProducts
        '
        Me.StoreDataSetProducts.DataSetName = "StoreDataSetProducts"
        Me.StoreDataSetProducts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DescriptionLabel
        '
        DescriptionLabel.AccessibleDescription = Nothing
        DescriptionLabel.AccessibleName = Nothing
        resources.ApplyResources(DescriptionLabel, "DescriptionLabel")
        DescriptionLabel.Font = Nothing
        DescriptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DescriptionLabel.Name = "DescriptionLabel"
        Me.ToolTip1.SetToolTip(DescriptionLabel, resources.GetString("DescriptionLabel.ToolTip"))
        '
        'SerialNoLabel
        '
        SerialNoLabel.AccessibleDescription = Nothing
        SerialNoLabel.AccessibleName = Nothing
        resources.ApplyResources(SerialNoLabel, "SerialNoLabel")
        SerialNoLabel.Font = Nothing
        SerialNoLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        SerialNoLabel.Name = "SerialNoLabel"
        Me.ToolTip1.SetToolTip(SerialNoLabel, resources.GetString("SerialNoLabel.ToolTip"))
        '
        'ArtRegDateLabel
        '
        ArtRegDateLabel.AccessibleDescription = Nothing
        ArtRegDateLabel.AccessibleName = Nothing
        resources.ApplyResources(ArtRegDateLabel, "ArtRegDateLabel")
        ArtRegDateLabel.Font = Nothing
        ArtRegDateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ArtRegDateLabel.Name = "ArtRegDateLabel"
        Me.ToolTip1.SetToolTip(ArtRegDateLabel, resources.GetString("ArtRegDateLabel.ToolTip"))
        '
        'CommentsLabel
        '
        CommentsLabel.AccessibleDescription = Nothing
        CommentsLabel.AccessibleName = Nothing
        resources.ApplyResources(CommentsLabel, "CommentsLabel")
        CommentsLabel.Font = Nothing
        CommentsLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        CommentsLabel.Name = "CommentsLabel"
        Me.ToolTip1.SetToolTip(CommentsLabel, resources.GetString("CommentsLabel.ToolTip"))
        '
        'ArticleOrServiceLabel
        '
        ArticleOrServiceLabel.AccessibleDescription = Nothing
        ArticleOrServiceLabel.AccessibleName = Nothing
        resources.ApplyResources(ArticleOrServiceLabel, "ArticleOrServiceLabel")
        ArticleOrServiceLabel.Font = Nothing
        ArticleOrServiceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ArticleOrServiceLabel.Name = "ArticleOrServiceLabel"
        Me.ToolTip1.SetToolTip(ArticleOrServiceLabel, resources.GetString("ArticleOrServiceLabel.ToolTip"))
        '
        'OnStockLabel
        '
        OnStockLabel.AccessibleDescription = Nothing
        OnStockLabel.AccessibleName = Nothing
        resources.ApplyResources(OnStockLabel, "OnStockLabel")
        OnStockLabel.Font = Nothing
        OnStockLabel.Name = "OnStockLabel"
        Me.ToolTip1.SetToolTip(OnStockLabel, resources.GetString("OnStockLabel.ToolTip"))
        '
        'StockMinLabel
        '
        StockMinLabel.AccessibleDescription = Nothing
        StockMinLabel.AccessibleName = Nothing
        resources.ApplyResources(StockMinLabel, "StockMinLabel")
        StockMinLabel.Font = Nothing
        StockMinLabel.Name = "StockMinLabel"
        Me.ToolTip1.SetToolTip(StockMinLabel, resources.GetString("StockMinLabel.ToolTip"))
        '
        'StockMaxLabel
        '
        StockMaxLabel.AccessibleDescription = Nothing
        StockMaxLabel.AccessibleName = Nothing
        resources.ApplyResources(StockMaxLabel, "StockMaxLabel")
        StockMaxLabel.Font = Nothing
        StockMaxLabel.Name = "StockMaxLabel"
        Me.ToolTip1.SetToolTip(StockMaxLabel, resources.GetString("StockMaxLabel.ToolTip"))
        '
        'WarehouseLabel
        '
        WarehouseLabel.AccessibleDescription = Nothing
        WarehouseLabel.AccessibleName = Nothing
        resources.ApplyResources(WarehouseLabel, "WarehouseLabel")
        WarehouseLabel.Font = Nothing
        WarehouseLabel.Name = "WarehouseLabel"
        Me.ToolTip1.SetToolTip(WarehouseLabel, resources.GetString("WarehouseLabel.ToolTip"))
        '
        'SupplierNoLabel
        '
        SupplierNoLabel.AccessibleDescription = Nothing
        SupplierNoLabel.AccessibleName = Nothing
        resources.ApplyResources(SupplierNoLabel, "SupplierNoLabel")
        SupplierNoLabel.Font = Nothing
        SupplierNoLabel.Name = "SupplierNoLabel"
        Me.ToolTip1.SetToolTip(SupplierNoLabel, resources.GetString("SupplierNoLabel.ToolTip"))
        '
        'SuppliersArticleNoLabel
        '
        SuppliersArticleNoLabel.AccessibleDescription = Nothing
        SuppliersArticleNoLabel.AccessibleName = Nothing
        resources.ApplyResources(SuppliersArticleNoLabel, "SuppliersArticleNoLabel")
        SuppliersArticleNoLabel.Font = Nothing
        SuppliersArticleNoLabel.Name = "SuppliersArticleNoLabel"
        Me.ToolTip1.SetToolTip(SuppliersArticleNoLabel, resources.GetString("SuppliersArticleNoLabel.ToolTip"))
        '
        'ArticleGroupLabel
        '
        ArticleGroupLabel.AccessibleDescription = Nothing
        ArticleGroupLabel.AccessibleName = Nothing
        resources.ApplyResources(ArticleGroupLabel, "ArticleGroupLabel")
        ArticleGroupLabel.Font = Nothing
        ArticleGroupLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ArticleGroupLabel.Name = "ArticleGroupLabel"
        Me.ToolTip1.SetToolTip(ArticleGroupLabel, resources.GetString("ArticleGroupLabel.ToolTip"))
        '
        'SalesPriceGrossLabel
        '
        SalesPriceGrossLabel.AccessibleDescription = Nothing
        SalesPriceGrossLabel.AccessibleName = Nothing
        resources.ApplyResources(SalesPriceGrossLabel, "SalesPriceGrossLabel")
        SalesPriceGrossLabel.Font = Nothing
        SalesPriceGrossLabel.Name = "SalesPriceGrossLabel"
        Me.ToolTip1.SetToolTip(SalesPriceGrossLabel, resources.GetString("SalesPriceGrossLabel.ToolTip"))
        '
        'TaxAmountLabel
        '
        TaxAmountLabel.AccessibleDescription = Nothing
        TaxAmountLabel.AccessibleName = Nothing
        resources.ApplyResources(TaxAmountLabel, "TaxAmountLabel")
        TaxAmountLabel.Font = Nothing
        TaxAmountLabel.Name = "TaxAmountLabel"
        Me.ToolTip1.SetToolTip(TaxAmountLabel, resources.GetString("TaxAmountLabel.ToolTip"))
        '
        'TaxRateLabel
        '
        TaxRateLabel.AccessibleDescription = Nothing
        TaxRateLabel.AccessibleName = Nothing
        resources.ApplyResources(TaxRateLabel, "TaxRateLabel")
        TaxRateLabel.Font = Nothing
        TaxRateLabel.Name = "TaxRateLabel"
        Me.ToolTip1.SetToolTip(TaxRateLabel, resources.GetString("TaxRateLabel.ToolTip"))
        '
        'SalesPriceNetLabel
        '
        SalesPriceNetLabel.AccessibleDescription = Nothing
        SalesPriceNetLabel.AccessibleName = Nothing
        resources.ApplyResources(SalesPriceNetLabel, "SalesPriceNetLabel")
        SalesPriceNetLabel.Font = Nothing
        SalesPriceNetLabel.Name = "SalesPriceNetLabel"
        Me.ToolTip1.SetToolTip(SalesPriceNetLabel, resources.GetString("SalesPriceNetLabel.ToolTip"))
        '
        'PurchasePriceLabel
        '
        PurchasePriceLabel.AccessibleDescription = Nothing
        PurchasePriceLabel.AccessibleName = Nothing
        resources.ApplyResources(PurchasePriceLabel, "PurchasePriceLabel")
        PurchasePriceLabel.Font = Nothing
        PurchasePriceLabel.Name = "PurchasePriceLabel"
        Me.ToolTip1.SetToolTip(PurchasePriceLabel, resources.GetString("PurchasePriceLabel.ToolTip"))
        '
        'SalesPriceMinLabel
        '
        SalesPriceMinLabel.AccessibleDescription = Nothing
        SalesPriceMinLabel.AccessibleName = Nothing
        resources.ApplyResources(SalesPriceMinLabel, "SalesPriceMinLabel")
        SalesPriceMinLabel.Font = Nothing
        SalesPriceMinLabel.Name = "SalesPriceMinLabel"
        Me.ToolTip1.SetToolTip(SalesPriceMinLabel, resources.GetString("SalesPriceMinLabel.ToolTip"))
        '
        'SalesPriceMaxLabel
        '
        SalesPriceMaxLabel.AccessibleDescription = Nothing
        SalesPriceMaxLabel.AccessibleName = Nothing
        resources.ApplyResources(SalesPriceMaxLabel, "SalesPriceMaxLabel")
        SalesPriceMaxLabel.Font = Nothing
        SalesPriceMaxLabel.Name = "SalesPriceMaxLabel"
        Me.ToolTip1.SetToolTip(SalesPriceMaxLabel, resources.GetString("SalesPriceMaxLabel.ToolTip"))
        '
        'UnitsLabel
        '
        UnitsLabel.AccessibleDescription = Nothing
        UnitsLabel.AccessibleName = Nothing
        resources.ApplyResources(UnitsLabel, "UnitsLabel")
        UnitsLabel.Font = Nothing
        UnitsLabel.Name = "UnitsLabel"
        Me.ToolTip1.SetToolTip(UnitsLabel, resources.GetString("UnitsLabel.ToolTip"))
        '
        'NameLabel
        '
        NameLabel.AccessibleDescription = Nothing
        NameLabel.AccessibleName = Nothing
        resources.ApplyResources(NameLabel, "NameLabel")
        NameLabel.ForeColor = System.Drawing.Color.Teal
        NameLabel.Name = "NameLabel"
        Me.ToolTip1.SetToolTip(NameLabel, resources.GetString("NameLabel.ToolTip"))
        '
        'LabelUserText1
        '
        LabelUserText1.AccessibleDescription = Nothing
        LabelUserText1.AccessibleName = Nothing
        resources.ApplyResources(LabelUserText1, "LabelUserText1")
        LabelUserText1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "LabelUserText1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        LabelUserText1.Font = Nothing
        LabelUserText1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        LabelUserText1.Name = "LabelUserText1"
        LabelUserText1.Text = My.MySettings.Default.LabelUserText1
        Me.ToolTip1.SetToolTip(LabelUserText1, resources.GetString("LabelUserText1.ToolTip"))
        '
        'LabelUserText2
        '
        LabelUserText2.AccessibleDescription = Nothing
        LabelUserText2.AccessibleName = Nothing
        resources.ApplyResources(LabelUserText2, "LabelUserText2")
        LabelUserText2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "LabelUserText2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        LabelUserText2.Font = Nothing
        LabelUserText2.Name = "LabelUserText2"
        LabelUserText2.Text = My.MySettings.Default.LabelUserText2
        Me.ToolTip1.SetToolTip(LabelUserText2, resources.GetString("LabelUserText2.ToolTip"))
        '
        'LabelUserDate
        '
        LabelUserDate.AccessibleDescription = Nothing
        LabelUserDate.AccessibleName = Nothing
        resources.ApplyResources(LabelUserDate, "LabelUserDate")
        LabelUserDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "LabelUserDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        LabelUserDate.Font = Nothing
        LabelUserDate.Name = "LabelUserDate"
        LabelUserDate.Text = My.MySettings.Default.LabelUserDate
        Me.ToolTip1.SetToolTip(LabelUserDate, resources.GetString("LabelUserDate.ToolTip"))
        '
        'SupplierNameLabel1
        '
        SupplierNameLabel1.AccessibleDescription = Nothing
        SupplierNameLabel1.AccessibleName = Nothing
        resources.ApplyResources(SupplierNameLabel1, "SupplierNameLabel1")
        SupplierNameLabel1.Font = Nothing
        SupplierNameLabel1.Name = "SupplierNameLabel1"
        Me.ToolTip1.SetToolTip(SupplierNameLabel1, resources.GetString("SupplierNameLabel1.ToolTip"))
        '
        'WeightLabel
        '
        WeightLabel.AccessibleDescription = Nothing
        WeightLabel.AccessibleName = Nothing
        resources.ApplyResources(WeightLabel, "WeightLabel")
        WeightLabel.Font = Nothing
        WeightLabel.Name = "WeightLabel"
        Me.ToolTip1.SetToolTip(WeightLabel, resources.GetString("WeightLabel.ToolTip"))
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel1, resources.GetString("TableLayoutPanel1.ToolTip"))
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.OK_Button.Font = Nothing
        Me.OK_Button.Name = "OK_Button"
        Me.ToolTip1.SetToolTip(Me.OK_Button, resources.GetString("OK_Button.ToolTip"))
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AccessibleDescription = Nothing
        Me.Cancel_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.BackgroundImage = Nothing
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Font = Nothing
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.ToolTip1.SetToolTip(Me.Cancel_Button, resources.GetString("Cancel_Button.ToolTip"))
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'LinkLabelImage1
        '
        Me.LinkLabelImage1.AccessibleDescription = Nothing
        Me.LinkLabelImage1.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabelImage1, "LinkLabelImage1")
        Me.LinkLabelImage1.Font = Nothing
        Me.LinkLabelImage1.Name = "LinkLabelImage1"
        Me.LinkLabelImage1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelImage1, resources.GetString("LinkLabelImage1.ToolTip"))
        '
        'LinkLabelImage2
        '
        Me.LinkLabelImage2.AccessibleDescription = Nothing
        Me.LinkLabelImage2.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabelImage2, "LinkLabelImage2")
        Me.LinkLabelImage2.Font = Nothing
        Me.LinkLabelImage2.Name = "LinkLabelImage2"
        Me.LinkLabelImage2.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelImage2, resources.GetString("LinkLabelImage2.ToolTip"))
        '
        'GroupBoxPrice
        '
        Me.GroupBoxPrice.AccessibleDescription = Nothing
        Me.GroupBoxPrice.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxPrice, "GroupBoxPrice")
        Me.GroupBoxPrice.BackgroundImage = Nothing
        Me.GroupBoxPrice.Controls.Add(WeightLabel)
        Me.GroupBoxPrice.Controls.Add(Me.Number1TextBox)
        Me.GroupBoxPrice.Controls.Add(Me.CheckBoxEnterNet)
        Me.GroupBoxPrice.Controls.Add(Me.TaxRateComboBox)
        Me.GroupBoxPrice.Controls.Add(Me.GroupBox1)
        Me.GroupBoxPrice.Controls.Add(Me.UnitsComboBox)
        Me.GroupBoxPrice.Controls.Add(UnitsLabel)
        Me.GroupBoxPrice.Controls.Add(SalesPriceMaxLabel)
        Me.GroupBoxPrice.Controls.Add(Me.SalesPriceMaxTextBox)
        Me.GroupBoxPrice.Controls.Add(SalesPriceMinLabel)
        Me.GroupBoxPrice.Controls.Add(Me.SalesPriceMinTextBox)
        Me.GroupBoxPrice.Controls.Add(PurchasePriceLabel)
        Me.GroupBoxPrice.Controls.Add(Me.PurchasePriceTextBox)
        Me.GroupBoxPrice.Controls.Add(SalesPriceNetLabel)
        Me.GroupBoxPrice.Controls.Add(Me.SalesPriceNetTextBox)
        Me.GroupBoxPrice.Controls.Add(TaxRateLabel)
        Me.GroupBoxPrice.Controls.Add(TaxAmountLabel)
        Me.GroupBoxPrice.Controls.Add(Me.TaxAmountTextBox)
        Me.GroupBoxPrice.Controls.Add(SalesPriceGrossLabel)
        Me.GroupBoxPrice.Controls.Add(Me.SalesPriceGrossTextBox)
        Me.GroupBoxPrice.Font = Nothing
        Me.GroupBoxPrice.Name = "GroupBoxPrice"
        Me.GroupBoxPrice.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxPrice, resources.GetString("GroupBoxPrice.ToolTip"))
        '
        'Number1TextBox
        '
        Me.Number1TextBox.AccessibleDescription = Nothing
        Me.Number1TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.Number1TextBox, "Number1TextBox")
        Me.Number1TextBox.BackgroundImage = Nothing
        Me.Number1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitWeight", True))
        Me.Number1TextBox.Font = Nothing
        Me.Number1TextBox.Name = "Number1TextBox"
        Me.ToolTip1.SetToolTip(Me.Number1TextBox, resources.GetString("Number1TextBox.ToolTip"))
        '
        'CheckBoxEnterNet
        '
        Me.CheckBoxEnterNet.AccessibleDescription = Nothing
        Me.CheckBoxEnterNet.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxEnterNet, "CheckBoxEnterNet")
        Me.CheckBoxEnterNet.BackgroundImage = Nothing
        Me.CheckBoxEnterNet.Checked = My.MySettings.Default.CheckBoxEnterNet
        Me.CheckBoxEnterNet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxEnterNet.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxEnterNet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxEnterNet.Font = Nothing
        Me.CheckBoxEnterNet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxEnterNet.Name = "CheckBoxEnterNet"
        Me.ToolTip1.SetToolTip(Me.CheckBoxEnterNet, resources.GetString("CheckBoxEnterNet.ToolTip"))
        Me.CheckBoxEnterNet.UseVisualStyleBackColor = True
        '
        'TaxRateComboBox
        '
        Me.TaxRateComboBox.AccessibleDescription = Nothing
        Me.TaxRateComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TaxRateComboBox, "TaxRateComboBox")
        Me.TaxRateComboBox.BackgroundImage = Nothing
        Me.TaxRateComboBox.CausesValidation = False
        Me.TaxRateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "TaxRate", True))
        Me.TaxRateComboBox.Font = Nothing
        Me.TaxRateComboBox.Name = "TaxRateComboBox"
        Me.TaxRateComboBox.Sorted = True
        Me.ToolTip1.SetToolTip(Me.TaxRateComboBox, resources.GetString("TaxRateComboBox.ToolTip"))
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DiscountPercentTextBox)
        Me.GroupBox1.Controls.Add(Me.DiscountYesNoCheckBox)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'DiscountPercentTextBox
        '
        Me.DiscountPercentTextBox.AccessibleDescription = Nothing
        Me.DiscountPercentTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DiscountPercentTextBox, "DiscountPercentTextBox")
        Me.DiscountPercentTextBox.BackgroundImage = Nothing
        Me.DiscountPercentTextBox.CausesValidation = False
        Me.DiscountPercentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "DiscountPercent", True))
        Me.DiscountPercentTextBox.Font = Nothing
        Me.DiscountPercentTextBox.Name = "DiscountPercentTextBox"
        Me.DiscountPercentTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DiscountPercentTextBox, resources.GetString("DiscountPercentTextBox.ToolTip"))
        '
        'DiscountYesNoCheckBox
        '
        Me.DiscountYesNoCheckBox.AccessibleDescription = Nothing
        Me.DiscountYesNoCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DiscountYesNoCheckBox, "DiscountYesNoCheckBox")
        Me.DiscountYesNoCheckBox.BackgroundImage = Nothing
        Me.DiscountYesNoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProductsBindingSource, "DiscountYesNo", True))
        Me.DiscountYesNoCheckBox.Font = Nothing
        Me.DiscountYesNoCheckBox.Name = "DiscountYesNoCheckBox"
        Me.DiscountYesNoCheckBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DiscountYesNoCheckBox, resources.GetString("DiscountYesNoCheckBox.ToolTip"))
        Me.DiscountYesNoCheckBox.UseVisualStyleBackColor = True
        '
        'UnitsComboBox
        '
        Me.UnitsComboBox.AccessibleDescription = Nothing
        Me.UnitsComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.UnitsComboBox, "UnitsComboBox")
        Me.UnitsComboBox.BackgroundImage = Nothing
        Me.UnitsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Units", True))
        Me.UnitsComboBox.Font = Nothing
        Me.UnitsComboBox.FormattingEnabled = True
        Me.UnitsComboBox.Name = "UnitsComboBox"
        Me.ToolTip1.SetToolTip(Me.UnitsComboBox, resources.GetString("UnitsComboBox.ToolTip"))
        '
        'SalesPriceMaxTextBox
        '
        Me.SalesPriceMaxTextBox.AccessibleDescription = Nothing
        Me.SalesPriceMaxTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SalesPriceMaxTextBox, "SalesPriceMaxTextBox")
        Me.SalesPriceMaxTextBox.BackgroundImage = Nothing
        Me.SalesPriceMaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "SalesPriceMax", True))
        Me.SalesPriceMaxTextBox.Font = Nothing
        Me.SalesPriceMaxTextBox.Name = "SalesPriceMaxTextBox"
        Me.ToolTip1.SetToolTip(Me.SalesPriceMaxTextBox, resources.GetString("SalesPriceMaxTextBox.ToolTip"))
        '
        'SalesPriceMinTextBox
        '
        Me.SalesPriceMinTextBox.AccessibleDescription = Nothing
        Me.SalesPriceMinTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SalesPriceMinTextBox, "SalesPriceMinTextBox")
        Me.SalesPriceMinTextBox.BackgroundImage = Nothing
        Me.SalesPriceMinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "SalesPriceMin", True))
        Me.SalesPriceMinTextBox.Font = Nothing
        Me.SalesPriceMinTextBox.Name = "SalesPriceMinTextBox"
        Me.ToolTip1.SetToolTip(Me.SalesPriceMinTextBox, resources.GetString("SalesPriceMinTextBox.ToolTip"))
        '
        'PurchasePriceTextBox
        '
        Me.PurchasePriceTextBox.AccessibleDescription = Nothing
        Me.PurchasePriceTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.PurchasePriceTextBox, "PurchasePriceTextBox")
        Me.PurchasePriceTextBox.BackgroundImage = Nothing
        Me.PurchasePriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "PurchasePrice", True))
        Me.PurchasePriceTextBox.Font = Nothing
        Me.PurchasePriceTextBox.Name = "PurchasePriceTextBox"
        Me.ToolTip1.SetToolTip(Me.PurchasePriceTextBox, resources.GetString("PurchasePriceTextBox.ToolTip"))
        '
        'SalesPriceNetTextBox
        '
        Me.SalesPriceNetTextBox.AccessibleDescription = Nothing
        Me.SalesPriceNetTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SalesPriceNetTextBox, "SalesPriceNetTextBox")
        Me.SalesPriceNetTextBox.BackgroundImage = Nothing
        Me.SalesPriceNetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "SalesPriceNet", True))
        Me.SalesPriceNetTextBox.Font = Nothing
        Me.SalesPriceNetTextBox.Name = "SalesPriceNetTextBox"
        Me.ToolTip1.SetToolTip(Me.SalesPriceNetTextBox, resources.GetString("SalesPriceNetTextBox.ToolTip"))
        '
        'TaxAmountTextBox
        '
        Me.TaxAmountTextBox.AccessibleDescription = Nothing
        Me.TaxAmountTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TaxAmountTextBox, "TaxAmountTextBox")
        Me.TaxAmountTextBox.BackgroundImage = Nothing
        Me.TaxAmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "TaxAmount", True))
        Me.TaxAmountTextBox.Font = Nothing
        Me.TaxAmountTextBox.Name = "TaxAmountTextBox"
        Me.ToolTip1.SetToolTip(Me.TaxAmountTextBox, resources.GetString("TaxAmountTextBox.ToolTip"))
        '
        'SalesPriceGrossTextBox
        '
        Me.SalesPriceGrossTextBox.AccessibleDescription = Nothing
        Me.SalesPriceGrossTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SalesPriceGrossTextBox, "SalesPriceGrossTextBox")
        Me.SalesPriceGrossTextBox.BackgroundImage = Nothing
        Me.SalesPriceGrossTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "SalesPriceGross", True))
        Me.SalesPriceGrossTextBox.Font = Nothing
        Me.SalesPriceGrossTextBox.Name = "SalesPriceGrossTextBox"
        Me.ToolTip1.SetToolTip(Me.SalesPriceGrossTextBox, resources.GetString("SalesPriceGrossTextBox.ToolTip"))
        '
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AccessibleDescription = Nothing
        Me.ProductsBindingNavigator.AccessibleName = Nothing
        Me.ProductsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.ProductsBindingNavigator, "ProductsBindingNavigator")
        Me.ProductsBindingNavigator.BackgroundImage = Nothing
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ProductsBindingNavigator.Font = Nothing
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ProductsBindingNavigatorSaveItem})
        Me.ProductsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ToolTip1.SetToolTip(Me.ProductsBindingNavigator, resources.GetString("ProductsBindingNavigator.ToolTip"))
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
        'ProductsBindingNavigatorSaveItem
        '
        Me.ProductsBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.ProductsBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ProductsBindingNavigatorSaveItem, "ProductsBindingNavigatorSaveItem")
        Me.ProductsBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.ProductsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ProductsBindingNavigatorSaveItem.Name = "ProductsBindingNavigatorSaveItem"
        '
        'TabControlWarehouse
        '
        Me.TabControlWarehouse.AccessibleDescription = Nothing
        Me.TabControlWarehouse.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControlWarehouse, "TabControlWarehouse")
        Me.TabControlWarehouse.BackgroundImage = Nothing
        Me.TabControlWarehouse.Controls.Add(Me.TabPageWarehouse)
        Me.TabControlWarehouse.Controls.Add(Me.TabPageSupplier)
        Me.TabControlWarehouse.Font = Nothing
        Me.TabControlWarehouse.Name = "TabControlWarehouse"
        Me.TabControlWarehouse.SelectedIndex = 0
        Me.TabControlWarehouse.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlWarehouse.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TabControlWarehouse, resources.GetString("TabControlWarehouse.ToolTip"))
        '
        'TabPageWarehouse
        '
        Me.TabPageWarehouse.AccessibleDescription = Nothing
        Me.TabPageWarehouse.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPageWarehouse, "TabPageWarehouse")
        Me.TabPageWarehouse.BackgroundImage = Nothing
        Me.TabPageWarehouse.Controls.Add(Me.ButtonDown)
        Me.TabPageWarehouse.Controls.Add(Me.ButtonUp)
        Me.TabPageWarehouse.Controls.Add(Me.LabelOverStocked)
        Me.TabPageWarehouse.Controls.Add(Me.ProgressBar1)
        Me.TabPageWarehouse.Controls.Add(Me.WarehouseComboBox)
        Me.TabPageWarehouse.Controls.Add(LabelUserDate)
        Me.TabPageWarehouse.Controls.Add(Me.UserDateTimePicker)
        Me.TabPageWarehouse.Controls.Add(LabelUserText2)
        Me.TabPageWarehouse.Controls.Add(Me.UserTextBox2)
        Me.TabPageWarehouse.Controls.Add(Me.StockMaxTextBox)
        Me.TabPageWarehouse.Controls.Add(Me.StockMinTextBox)
        Me.TabPageWarehouse.Controls.Add(OnStockLabel)
        Me.TabPageWarehouse.Controls.Add(WarehouseLabel)
        Me.TabPageWarehouse.Controls.Add(StockMinLabel)
        Me.TabPageWarehouse.Controls.Add(StockMaxLabel)
        Me.TabPageWarehouse.Controls.Add(Me.StockTextBox)
        Me.TabPageWarehouse.Font = Nothing
        Me.TabPageWarehouse.Name = "TabPageWarehouse"
        Me.ToolTip1.SetToolTip(Me.TabPageWarehouse, resources.GetString("TabPageWarehouse.ToolTip"))
        Me.TabPageWarehouse.UseVisualStyleBackColor = True
        '
        'ButtonDown
        '
        Me.ButtonDown.AccessibleDescription = Nothing
        Me.ButtonDown.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDown, "ButtonDown")
        Me.ButtonDown.BackgroundImage = My.Resources.Down1
        Me.ButtonDown.Font = Nothing
        Me.ButtonDown.Name = "ButtonDown"
        Me.ButtonDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ButtonDown, resources.GetString("ButtonDown.ToolTip"))
        Me.ButtonDown.UseVisualStyleBackColor = True
        '
        'ButtonUp
        '
        Me.ButtonUp.AccessibleDescription = Nothing
        Me.ButtonUp.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonUp, "ButtonUp")
        Me.ButtonUp.BackgroundImage = My.Resources.Up
        Me.ButtonUp.Font = Nothing
        Me.ButtonUp.Name = "ButtonUp"
        Me.ButtonUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ButtonUp, resources.GetString("ButtonUp.ToolTip"))
        Me.ButtonUp.UseVisualStyleBackColor = True
        '
        'LabelOverStocked
        '
        Me.LabelOverStocked.AccessibleDescription = Nothing
        Me.LabelOverStocked.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelOverStocked, "LabelOverStocked")
        Me.LabelOverStocked.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelOverStocked.Name = "LabelOverStocked"
        Me.ToolTip1.SetToolTip(Me.LabelOverStocked, resources.GetString("LabelOverStocked.ToolTip"))
        '
        'ProgressBar1
        '
        Me.ProgressBar1.AccessibleDescription = Nothing
        Me.ProgressBar1.AccessibleName = Nothing
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.BackColor = System.Drawing.SystemColors.Control
        Me.ProgressBar1.BackgroundImage = Nothing
        Me.ProgressBar1.Font = Nothing
        Me.ProgressBar1.MarqueeAnimationSpeed = 0
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Step = 1
        Me.ToolTip1.SetToolTip(Me.ProgressBar1, resources.GetString("ProgressBar1.ToolTip"))
        '
        'WarehouseComboBox
        '
        Me.WarehouseComboBox.AccessibleDescription = Nothing
        Me.WarehouseComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WarehouseComboBox, "WarehouseComboBox")
        Me.WarehouseComboBox.BackgroundImage = Nothing
        Me.WarehouseComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Warehouse", True))
        Me.WarehouseComboBox.Font = Nothing
        Me.WarehouseComboBox.FormattingEnabled = True
        Me.WarehouseComboBox.Name = "WarehouseComboBox"
        Me.ToolTip1.SetToolTip(Me.WarehouseComboBox, resources.GetString("WarehouseComboBox.ToolTip"))
        '
        'UserDateTimePicker
        '
        Me.UserDateTimePicker.AccessibleDescription = Nothing
        Me.UserDateTimePicker.AccessibleName = Nothing
        resources.ApplyResources(Me.UserDateTimePicker, "UserDateTimePicker")
        Me.UserDateTimePicker.BackgroundImage = Nothing
        Me.UserDateTimePicker.CalendarFont = Nothing
        Me.UserDateTimePicker.CustomFormat = Nothing
        Me.UserDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "Date1", True))
        Me.UserDateTimePicker.Font = Nothing
        Me.UserDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.UserDateTimePicker.Name = "UserDateTimePicker"
        Me.ToolTip1.SetToolTip(Me.UserDateTimePicker, resources.GetString("UserDateTimePicker.ToolTip"))
        '
        'UserTextBox2
        '
        Me.UserTextBox2.AccessibleDescription = Nothing
        Me.UserTextBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.UserTextBox2, "UserTextBox2")
        Me.UserTextBox2.BackgroundImage = Nothing
        Me.UserTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Text2", True))
        Me.UserTextBox2.Font = Nothing
        Me.UserTextBox2.Name = "UserTextBox2"
        Me.ToolTip1.SetToolTip(Me.UserTextBox2, resources.GetString("UserTextBox2.ToolTip"))
        '
        'StockMaxTextBox
        '
        Me.StockMaxTextBox.AccessibleDescription = Nothing
        Me.StockMaxTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.StockMaxTextBox, "StockMaxTextBox")
        Me.StockMaxTextBox.BackgroundImage = Nothing
        Me.StockMaxTextBox.CausesValidation = False
        Me.StockMaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "StockMax", True))
        Me.StockMaxTextBox.Font = Nothing
        Me.StockMaxTextBox.Name = "StockMaxTextBox"
        Me.ToolTip1.SetToolTip(Me.StockMaxTextBox, resources.GetString("StockMaxTextBox.ToolTip"))
        '
        'StockMinTextBox
        '
        Me.StockMinTextBox.AccessibleDescription = Nothing
        Me.StockMinTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.StockMinTextBox, "StockMinTextBox")
        Me.StockMinTextBox.BackgroundImage = Nothing
        Me.StockMinTextBox.CausesValidation = False
        Me.StockMinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "StockMin", True))
        Me.StockMinTextBox.Font = Nothing
        Me.StockMinTextBox.Name = "StockMinTextBox"
        Me.ToolTip1.SetToolTip(Me.StockMinTextBox, resources.GetString("StockMinTextBox.ToolTip"))
        '
        'StockTextBox
        '
        Me.StockTextBox.AccessibleDescription = Nothing
        Me.StockTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.StockTextBox, "StockTextBox")
        Me.StockTextBox.BackgroundImage = Nothing
        Me.StockTextBox.CausesValidation = False
        Me.StockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Stock", True))
        Me.StockTextBox.Font = Nothing
        Me.StockTextBox.Name = "StockTextBox"
        Me.ToolTip1.SetToolTip(Me.StockTextBox, resources.GetString("StockTextBox.ToolTip"))
        '
        'TabPageSupplier
        '
        Me.TabPageSupplier.AccessibleDescription = Nothing
        Me.TabPageSupplier.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPageSupplier, "TabPageSupplier")
        Me.TabPageSupplier.BackgroundImage = Nothing
        Me.TabPageSupplier.Controls.Add(Me.ButtonShowSupplier)
        Me.TabPageSupplier.Controls.Add(Me.LinkLabelSupplierEMail)
        Me.TabPageSupplier.Controls.Add(Me.EMailTextBox)
        Me.TabPageSupplier.Controls.Add(SupplierNameLabel1)
        Me.TabPageSupplier.Controls.Add(Me.SupplierNameComboBox)
        Me.TabPageSupplier.Controls.Add(Me.WebsiteTextBox)
        Me.TabPageSupplier.Controls.Add(Me.SuppliersArticleNoTextBox)
        Me.TabPageSupplier.Controls.Add(Me.SupplierNoTextBox)
        Me.TabPageSupplier.Controls.Add(Me.LinkLabelSupplierWeb)
        Me.TabPageSupplier.Controls.Add(SuppliersArticleNoLabel)
        Me.TabPageSupplier.Controls.Add(SupplierNoLabel)
        Me.TabPageSupplier.Font = Nothing
        Me.TabPageSupplier.Name = "TabPageSupplier"
        Me.ToolTip1.SetToolTip(Me.TabPageSupplier, resources.GetString("TabPageSupplier.ToolTip"))
        Me.TabPageSupplier.UseVisualStyleBackColor = True
        '
        'ButtonShowSupplier
        '
        Me.ButtonShowSupplier.AccessibleDescription = Nothing
        Me.ButtonShowSupplier.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonShowSupplier, "ButtonShowSupplier")
        Me.ButtonShowSupplier.BackgroundImage = Nothing
        Me.ButtonShowSupplier.Font = Nothing
        Me.ButtonShowSupplier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonShowSupplier.Name = "ButtonShowSupplier"
        Me.ButtonShowSupplier.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ButtonShowSupplier, resources.GetString("ButtonShowSupplier.ToolTip"))
        Me.ButtonShowSupplier.UseVisualStyleBackColor = True
        '
        'LinkLabelSupplierEMail
        '
        Me.LinkLabelSupplierEMail.AccessibleDescription = Nothing
        Me.LinkLabelSupplierEMail.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabelSupplierEMail, "LinkLabelSupplierEMail")
        Me.LinkLabelSupplierEMail.Font = Nothing
        Me.LinkLabelSupplierEMail.Name = "LinkLabelSupplierEMail"
        Me.LinkLabelSupplierEMail.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelSupplierEMail, resources.GetString("LinkLabelSupplierEMail.ToolTip"))
        '
        'EMailTextBox
        '
        Me.EMailTextBox.AccessibleDescription = Nothing
        Me.EMailTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.EMailTextBox, "EMailTextBox")
        Me.EMailTextBox.BackgroundImage = Nothing
        Me.EMailTextBox.CausesValidation = False
        Me.EMailTextBox.Font = Nothing
        Me.EMailTextBox.Name = "EMailTextBox"
        Me.ToolTip1.SetToolTip(Me.EMailTextBox, resources.GetString("EMailTextBox.ToolTip"))
        '
        'SupplierNameComboBox
        '
        Me.SupplierNameComboBox.AccessibleDescription = Nothing
        Me.SupplierNameComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SupplierNameComboBox, "SupplierNameComboBox")
        Me.SupplierNameComboBox.BackgroundImage = Nothing
        Me.SupplierNameComboBox.CausesValidation = False
        Me.SupplierNameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "SupplierName", True))
        Me.SupplierNameComboBox.Font = Nothing
        Me.SupplierNameComboBox.FormattingEnabled = True
        Me.SupplierNameComboBox.Name = "SupplierNameComboBox"
        Me.ToolTip1.SetToolTip(Me.SupplierNameComboBox, resources.GetString("SupplierNameComboBox.ToolTip"))
        '
        'WebsiteTextBox
        '
        Me.WebsiteTextBox.AccessibleDescription = Nothing
        Me.WebsiteTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WebsiteTextBox, "WebsiteTextBox")
        Me.WebsiteTextBox.BackgroundImage = Nothing
        Me.WebsiteTextBox.CausesValidation = False
        Me.WebsiteTextBox.Font = Nothing
        Me.WebsiteTextBox.Name = "WebsiteTextBox"
        Me.ToolTip1.SetToolTip(Me.WebsiteTextBox, resources.GetString("WebsiteTextBox.ToolTip"))
        '
        'SuppliersArticleNoTextBox
        '
        Me.SuppliersArticleNoTextBox.AccessibleDescription = Nothing
        Me.SuppliersArticleNoTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SuppliersArticleNoTextBox, "SuppliersArticleNoTextBox")
        Me.SuppliersArticleNoTextBox.BackgroundImage = Nothing
        Me.SuppliersArticleNoTextBox.CausesValidation = False
        Me.SuppliersArticleNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "SuppliersArticleNo", True))
        Me.SuppliersArticleNoTextBox.Font = Nothing
        Me.SuppliersArticleNoTextBox.Name = "SuppliersArticleNoTextBox"
        Me.ToolTip1.SetToolTip(Me.SuppliersArticleNoTextBox, resources.GetString("SuppliersArticleNoTextBox.ToolTip"))
        '
        'SupplierNoTextBox
        '
        Me.SupplierNoTextBox.AccessibleDescription = Nothing
        Me.SupplierNoTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SupplierNoTextBox, "SupplierNoTextBox")
        Me.SupplierNoTextBox.BackgroundImage = Nothing
        Me.SupplierNoTextBox.CausesValidation = False
        Me.SupplierNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "SupplierNo", True))
        Me.SupplierNoTextBox.Font = Nothing
        Me.SupplierNoTextBox.Name = "SupplierNoTextBox"
        Me.SupplierNoTextBox.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.SupplierNoTextBox, resources.GetString("SupplierNoTextBox.ToolTip"))
        '
        'LinkLabelSupplierWeb
        '
        Me.LinkLabelSupplierWeb.AccessibleDescription = Nothing
        Me.LinkLabelSupplierWeb.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabelSupplierWeb, "LinkLabelSupplierWeb")
        Me.LinkLabelSupplierWeb.Font = Nothing
        Me.LinkLabelSupplierWeb.Name = "LinkLabelSupplierWeb"
        Me.LinkLabelSupplierWeb.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelSupplierWeb, resources.GetString("LinkLabelSupplierWeb.ToolTip"))
        '
        'LabelMyStore
        '
        Me.LabelMyStore.AccessibleDescription = Nothing
        Me.LabelMyStore.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelMyStore, "LabelMyStore")
        Me.LabelMyStore.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MyBusiness", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelMyStore.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.LabelMyStore.Name = "LabelMyStore"
        Me.LabelMyStore.Text = My.MySettings.Default.MyBusiness
        Me.ToolTip1.SetToolTip(Me.LabelMyStore, resources.GetString("LabelMyStore.ToolTip"))
        '
        'TabControlItems
        '
        Me.TabControlItems.AccessibleDescription = Nothing
        Me.TabControlItems.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControlItems, "TabControlItems")
        Me.TabControlItems.BackgroundImage = Nothing
        Me.TabControlItems.Controls.Add(Me.TabPageList)
        Me.TabControlItems.Controls.Add(Me.TabPageItems)
        Me.TabControlItems.Font = Nothing
        Me.TabControlItems.Multiline = True
        Me.TabControlItems.Name = "TabControlItems"
        Me.TabControlItems.SelectedIndex = 0
        Me.TabControlItems.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.ToolTip1.SetToolTip(Me.TabControlItems, resources.GetString("TabControlItems.ToolTip"))
        '
        'TabPageList
        '
        Me.TabPageList.AccessibleDescription = Nothing
        Me.TabPageList.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPageList, "TabPageList")
        Me.TabPageList.BackgroundImage = Nothing
        Me.TabPageList.Controls.Add(Me.SplitContainer1)
        Me.TabPageList.Font = Nothing
        Me.TabPageList.Name = "TabPageList"
        Me.ToolTip1.SetToolTip(Me.TabPageList, resources.GetString("TabPageList.ToolTip"))
        Me.TabPageList.UseVisualStyleBackColor = True
        '
        'TabPageItems
        '
        Me.TabPageItems.AccessibleDescription = Nothing
        Me.TabPageItems.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPageItems, "TabPageItems")
        Me.TabPageItems.BackgroundImage = Nothing
        Me.TabPageItems.Controls.Add(Me.YesNo1CheckBox)
        Me.TabPageItems.Controls.Add(Me.ButtonPrint)
        Me.TabPageItems.Controls.Add(Me.LabelMyStore)
        Me.TabPageItems.Controls.Add(Me.GroupComboBox)
        Me.TabPageItems.Controls.Add(Me.LinkLabelAccountServer)
        Me.TabPageItems.Controls.Add(LabelUserText1)
        Me.TabPageItems.Controls.Add(Me.UserTextBox1)
        Me.TabPageItems.Controls.Add(Me.DisplayWarehouseCheckBox)
        Me.TabPageItems.Controls.Add(Me.RadioButtonImg2)
        Me.TabPageItems.Controls.Add(Me.RadioButtonImg1)
        Me.TabPageItems.Controls.Add(Me.SerialNoTextBox)
        Me.TabPageItems.Controls.Add(Me.RegDateDateTimePicker)
        Me.TabPageItems.Controls.Add(NameLabel)
        Me.TabPageItems.Controls.Add(Me.ProductsBindingNavigator)
        Me.TabPageItems.Controls.Add(Me.NameTextBox)
        Me.TabPageItems.Controls.Add(Me.CommentsTextBox)
        Me.TabPageItems.Controls.Add(Me.ArtOrServComboBox)
        Me.TabPageItems.Controls.Add(Me.DescriptionTextBox)
        Me.TabPageItems.Controls.Add(Me.NoTextBox)
        Me.TabPageItems.Controls.Add(ArticleGroupLabel)
        Me.TabPageItems.Controls.Add(SerialNoLabel)
        Me.TabPageItems.Controls.Add(Me.TabControlWarehouse)
        Me.TabPageItems.Controls.Add(ArticleNoLabel)
        Me.TabPageItems.Controls.Add(Me.LinkLabelImage2)
        Me.TabPageItems.Controls.Add(Me.LinkLabelImage1)
        Me.TabPageItems.Controls.Add(ArticleOrServiceLabel)
        Me.TabPageItems.Controls.Add(Me.GroupBoxPrice)
        Me.TabPageItems.Controls.Add(ArtRegDateLabel)
        Me.TabPageItems.Controls.Add(DescriptionLabel)
        Me.TabPageItems.Controls.Add(CommentsLabel)
        Me.TabPageItems.Controls.Add(Me.PictureBoxLarge)
        Me.TabPageItems.Font = Nothing
        Me.TabPageItems.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TabPageItems.Name = "TabPageItems"
        Me.ToolTip1.SetToolTip(Me.TabPageItems, resources.GetString("TabPageItems.ToolTip"))
        Me.TabPageItems.UseVisualStyleBackColor = True
        '
        'YesNo1CheckBox
        '
        Me.YesNo1CheckBox.AccessibleDescription = Nothing
        Me.YesNo1CheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.YesNo1CheckBox, "YesNo1CheckBox")
        Me.YesNo1CheckBox.BackgroundImage = Nothing
        Me.YesNo1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProductsBindingSource, "YesNo1", True))
        Me.YesNo1CheckBox.Font = Nothing
        Me.YesNo1CheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.YesNo1CheckBox.Name = "YesNo1CheckBox"
        Me.ToolTip1.SetToolTip(Me.YesNo1CheckBox, resources.GetString("YesNo1CheckBox.ToolTip"))
        Me.YesNo1CheckBox.UseVisualStyleBackColor = True
        '
        'ButtonPrint
        '
        Me.ButtonPrint.AccessibleDescription = Nothing
        Me.ButtonPrint.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPrint, "ButtonPrint")
        Me.ButtonPrint.BackgroundImage = Nothing
        Me.ButtonPrint.Font = Nothing
        Me.ButtonPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ToolTip1.SetToolTip(Me.ButtonPrint, resources.GetString("ButtonPrint.ToolTip"))
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'GroupComboBox
        '
        Me.GroupComboBox.AccessibleDescription = Nothing
        Me.GroupComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupComboBox, "GroupComboBox")
        Me.GroupComboBox.BackgroundImage = Nothing
        Me.GroupComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Group", True))
        Me.GroupComboBox.Font = Nothing
        Me.GroupComboBox.FormattingEnabled = True
        Me.GroupComboBox.Name = "GroupComboBox"
        Me.ToolTip1.SetToolTip(Me.GroupComboBox, resources.GetString("GroupComboBox.ToolTip"))
        '
        'LinkLabelAccountServer
        '
        Me.LinkLabelAccountServer.AccessibleDescription = Nothing
        Me.LinkLabelAccountServer.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabelAccountServer, "LinkLabelAccountServer")
        Me.LinkLabelAccountServer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MyHomepage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelAccountServer.Font = Nothing
        Me.LinkLabelAccountServer.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.LinkLabelAccountServer.LinkColor = System.Drawing.Color.LightSteelBlue
        Me.LinkLabelAccountServer.Name = "LinkLabelAccountServer"
        Me.LinkLabelAccountServer.TabStop = True
        Me.LinkLabelAccountServer.Text = My.MySettings.Default.MyHomepage
        Me.ToolTip1.SetToolTip(Me.LinkLabelAccountServer, resources.GetString("LinkLabelAccountServer.ToolTip"))
        '
        'UserTextBox1
        '
        Me.UserTextBox1.AccessibleDescription = Nothing
        Me.UserTextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.UserTextBox1, "UserTextBox1")
        Me.UserTextBox1.BackgroundImage = Nothing
        Me.UserTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Text1", True))
        Me.UserTextBox1.Font = Nothing
        Me.UserTextBox1.Name = "UserTextBox1"
        Me.ToolTip1.SetToolTip(Me.UserTextBox1, resources.GetString("UserTextBox1.ToolTip"))
        '
        'DisplayWarehouseCheckBox
        '
        Me.DisplayWarehouseCheckBox.AccessibleDescription = Nothing
        Me.DisplayWarehouseCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DisplayWarehouseCheckBox, "DisplayWarehouseCheckBox")
        Me.DisplayWarehouseCheckBox.BackgroundImage = Nothing
        Me.DisplayWarehouseCheckBox.Checked = True
        Me.DisplayWarehouseCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DisplayWarehouseCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProductsBindingSource, "DisplayWarehouse", True))
        Me.DisplayWarehouseCheckBox.Font = Nothing
        Me.DisplayWarehouseCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisplayWarehouseCheckBox.Name = "DisplayWarehouseCheckBox"
        Me.DisplayWarehouseCheckBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DisplayWarehouseCheckBox, resources.GetString("DisplayWarehouseCheckBox.ToolTip"))
        Me.DisplayWarehouseCheckBox.UseVisualStyleBackColor = True
        '
        'RadioButtonImg2
        '
        Me.RadioButtonImg2.AccessibleDescription = Nothing
        Me.RadioButtonImg2.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonImg2, "RadioButtonImg2")
        Me.RadioButtonImg2.BackgroundImage = Nothing
        Me.RadioButtonImg2.Font = Nothing
        Me.RadioButtonImg2.Name = "RadioButtonImg2"
        Me.ToolTip1.SetToolTip(Me.RadioButtonImg2, resources.GetString("RadioButtonImg2.ToolTip"))
        Me.RadioButtonImg2.UseVisualStyleBackColor = True
        '
        'RadioButtonImg1
        '
        Me.RadioButtonImg1.AccessibleDescription = Nothing
        Me.RadioButtonImg1.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonImg1, "RadioButtonImg1")
        Me.RadioButtonImg1.BackgroundImage = Nothing
        Me.RadioButtonImg1.Font = Nothing
        Me.RadioButtonImg1.Name = "RadioButtonImg1"
        Me.ToolTip1.SetToolTip(Me.RadioButtonImg1, resources.GetString("RadioButtonImg1.ToolTip"))
        Me.RadioButtonImg1.UseVisualStyleBackColor = True
        '
        'SerialNoTextBox
        '
        Me.SerialNoTextBox.AccessibleDescription = Nothing
        Me.SerialNoTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SerialNoTextBox, "SerialNoTextBox")
        Me.SerialNoTextBox.BackgroundImage = Nothing
        Me.SerialNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "SerialNo", True))
        Me.SerialNoTextBox.Font = Nothing
        Me.SerialNoTextBox.Name = "SerialNoTextBox"
        Me.ToolTip1.SetToolTip(Me.SerialNoTextBox, resources.GetString("SerialNoTextBox.ToolTip"))
        '
        'RegDateDateTimePicker
        '
        Me.RegDateDateTimePicker.AccessibleDescription = Nothing
        Me.RegDateDateTimePicker.AccessibleName = Nothing
        resources.ApplyResources(Me.RegDateDateTimePicker, "RegDateDateTimePicker")
        Me.RegDateDateTimePicker.BackgroundImage = Nothing
        Me.RegDateDateTimePicker.CalendarFont = Nothing
        Me.RegDateDateTimePicker.CustomFormat = Nothing
        Me.RegDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "RegDate", True))
        Me.RegDateDateTimePicker.Font = Nothing
        Me.RegDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RegDateDateTimePicker.Name = "RegDateDateTimePicker"
        Me.ToolTip1.SetToolTip(Me.RegDateDateTimePicker, resources.GetString("RegDateDateTimePicker.ToolTip"))
        '
        'NameTextBox
        '
        Me.NameTextBox.AccessibleDescription = Nothing
        Me.NameTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.NameTextBox.BackgroundImage = Nothing
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Name", True))
        Me.NameTextBox.Font = Nothing
        Me.NameTextBox.Name = "NameTextBox"
        Me.ToolTip1.SetToolTip(Me.NameTextBox, resources.GetString("NameTextBox.ToolTip"))
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.AccessibleDescription = Nothing
        Me.CommentsTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CommentsTextBox, "CommentsTextBox")
        Me.CommentsTextBox.BackgroundImage = Nothing
        Me.CommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Comments", True))
        Me.CommentsTextBox.Font = Nothing
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.ToolTip1.SetToolTip(Me.CommentsTextBox, resources.GetString("CommentsTextBox.ToolTip"))
        '
        'ArtOrServComboBox
        '
        Me.ArtOrServComboBox.AccessibleDescription = Nothing
        Me.ArtOrServComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ArtOrServComboBox, "ArtOrServComboBox")
        Me.ArtOrServComboBox.BackgroundImage = Nothing
        Me.ArtOrServComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ArtOrServ", True))
        Me.ArtOrServComboBox.Font = Nothing
        Me.ArtOrServComboBox.FormattingEnabled = True
        Me.ArtOrServComboBox.Items.AddRange(New Object() {resources.GetString("ArtOrServComboBox.Items"), resources.GetString("ArtOrServComboBox.Items1"), resources.GetString("ArtOrServComboBox.Items2"), resources.GetString("ArtOrServComboBox.Items3")})
        Me.ArtOrServComboBox.Name = "ArtOrServComboBox"
        Me.ToolTip1.SetToolTip(Me.ArtOrServComboBox, resources.GetString("ArtOrServComboBox.ToolTip"))
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.AccessibleDescription = Nothing
        Me.DescriptionTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DescriptionTextBox, "DescriptionTextBox")
        Me.DescriptionTextBox.BackgroundImage = Nothing
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Description", True))
        Me.DescriptionTextBox.Font = Nothing
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.ToolTip1.SetToolTip(Me.DescriptionTextBox, resources.GetString("DescriptionTextBox.ToolTip"))
        '
        'NoTextBox
        '
        Me.NoTextBox.AccessibleDescription = Nothing
        Me.NoTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.NoTextBox, "NoTextBox")
        Me.NoTextBox.BackgroundImage = Nothing
        Me.NoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "No", True))
        Me.NoTextBox.Font = Nothing
        Me.NoTextBox.Name = "NoTextBox"
        Me.ToolTip1.SetToolTip(Me.NoTextBox, resources.GetString("NoTextBox.ToolTip"))
        '
        'PictureBoxLarge
        '
        Me.PictureBoxLarge.AccessibleDescription = Nothing
        Me.PictureBoxLarge.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxLarge, "PictureBoxLarge")
        Me.PictureBoxLarge.BackColor = System.Drawing.Color.PapayaWhip
        Me.PictureBoxLarge.BackgroundImage = Nothing
        Me.PictureBoxLarge.ContextMenuStrip = Me.ContextMenuStripPicBox
        Me.PictureBoxLarge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxLarge.Font = Nothing
        Me.PictureBoxLarge.ImageLocation = Nothing
        Me.PictureBoxLarge.Name = "PictureBoxLarge"
        Me.PictureBoxLarge.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxLarge, resources.GetString("PictureBoxLarge.ToolTip"))
        '
        'ContextMenuStripPicBox
        '
        Me.ContextMenuStripPicBox.AccessibleDescription = Nothing
        Me.ContextMenuStripPicBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ContextMenuStripPicBox, "ContextMenuStripPicBox")
        Me.ContextMenuStripPicBox.BackgroundImage = Nothing
        Me.ContextMenuStripPicBox.Font = Nothing
        Me.ContextMenuStripPicBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangePictureToolStripMenuItem, Me.RemovePictureToolStripMenuItem1})
        Me.ContextMenuStripPicBox.Name = "ContextMenuStripPicBox"
        Me.ToolTip1.SetToolTip(Me.ContextMenuStripPicBox, resources.GetString("ContextMenuStripPicBox.ToolTip"))
        '
        'ChangePictureToolStripMenuItem
        '
        Me.ChangePictureToolStripMenuItem.AccessibleDescription = Nothing
        Me.ChangePictureToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ChangePictureToolStripMenuItem, "ChangePictureToolStripMenuItem")
        Me.ChangePictureToolStripMenuItem.BackgroundImage = Nothing
        Me.ChangePictureToolStripMenuItem.Image = My.Resources.sc_gallery
        Me.ChangePictureToolStripMenuItem.Name = "ChangePictureToolStripMenuItem"
        Me.ChangePictureToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'RemovePictureToolStripMenuItem1
        '
        Me.RemovePictureToolStripMenuItem1.AccessibleDescription = Nothing
        Me.RemovePictureToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.RemovePictureToolStripMenuItem1, "RemovePictureToolStripMenuItem1")
        Me.RemovePictureToolStripMenuItem1.BackgroundImage = Nothing
        Me.RemovePictureToolStripMenuItem1.Image = My.Resources.buttonminus
        Me.RemovePictureToolStripMenuItem1.Name = "RemovePictureToolStripMenuItem1"
        Me.RemovePictureToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'OpenFileDialogImage
        '
        Me.OpenFileDialogImage.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.OpenFileDialogImage, "OpenFileDialogImage")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = My.Resources.silverbar
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator6, Me.ButtonFirst, Me.ToolStripSeparator2, Me.ButtonPrevious, Me.ToolStripSeparator7, Me.TextBoxPosition, Me.ToolStripSeparator10, Me.ButtonNext, Me.ToolStripSeparator8, Me.ButtonMoveLast, Me.ToolStripSeparator9, Me.ButtonNewItem, Me.ToolStripSeparator3, Me.ButtonDelete, Me.ToolStripSeparator5, Me.ButtonSave, Me.ToolStripSeparator1, Me.ButtonCalc, Me.ToolStripSeparator11, Me.ButtonClose, Me.ToolStripSeparator4})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolTip1.SetToolTip(Me.ToolStrip1, resources.GetString("ToolStrip1.ToolTip"))
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.AccessibleDescription = Nothing
        Me.ToolStripSeparator6.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'ButtonFirst
        '
        Me.ButtonFirst.AccessibleDescription = Nothing
        Me.ButtonFirst.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonFirst, "ButtonFirst")
        Me.ButtonFirst.BackgroundImage = Nothing
        Me.ButtonFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonFirst.Name = "ButtonFirst"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ButtonPrevious
        '
        Me.ButtonPrevious.AccessibleDescription = Nothing
        Me.ButtonPrevious.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPrevious, "ButtonPrevious")
        Me.ButtonPrevious.BackgroundImage = Nothing
        Me.ButtonPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonPrevious.Name = "ButtonPrevious"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.AccessibleDescription = Nothing
        Me.ToolStripSeparator7.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'TextBoxPosition
        '
        Me.TextBoxPosition.AccessibleDescription = Nothing
        Me.TextBoxPosition.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxPosition, "TextBoxPosition")
        Me.TextBoxPosition.Name = "TextBoxPosition"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.AccessibleDescription = Nothing
        Me.ToolStripSeparator10.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        'ButtonNext
        '
        Me.ButtonNext.AccessibleDescription = Nothing
        Me.ButtonNext.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonNext, "ButtonNext")
        Me.ButtonNext.BackgroundImage = Nothing
        Me.ButtonNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonNext.Name = "ButtonNext"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.AccessibleDescription = Nothing
        Me.ToolStripSeparator8.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'ButtonMoveLast
        '
        Me.ButtonMoveLast.AccessibleDescription = Nothing
        Me.ButtonMoveLast.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonMoveLast, "ButtonMoveLast")
        Me.ButtonMoveLast.BackgroundImage = Nothing
        Me.ButtonMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonMoveLast.Name = "ButtonMoveLast"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.AccessibleDescription = Nothing
        Me.ToolStripSeparator9.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'ButtonNewItem
        '
        Me.ButtonNewItem.AccessibleDescription = Nothing
        Me.ButtonNewItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonNewItem, "ButtonNewItem")
        Me.ButtonNewItem.BackgroundImage = Nothing
        Me.ButtonNewItem.Name = "ButtonNewItem"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.AccessibleDescription = Nothing
        Me.ButtonDelete.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete, "ButtonDelete")
        Me.ButtonDelete.BackgroundImage = Nothing
        Me.ButtonDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ButtonDelete.Name = "ButtonDelete"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AccessibleDescription = Nothing
        Me.ToolStripSeparator5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'ButtonSave
        '
        Me.ButtonSave.AccessibleDescription = Nothing
        Me.ButtonSave.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.BackgroundImage = Nothing
        Me.ButtonSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonSave.Image = My.Resources.Save1632ico
        Me.ButtonSave.Name = "ButtonSave"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ButtonCalc
        '
        Me.ButtonCalc.AccessibleDescription = Nothing
        Me.ButtonCalc.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonCalc, "ButtonCalc")
        Me.ButtonCalc.BackgroundImage = Nothing
        Me.ButtonCalc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ButtonCalc.Image = My.Resources.Calc32_Mil
        Me.ButtonCalc.Name = "ButtonCalc"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.AccessibleDescription = Nothing
        Me.ToolStripSeparator11.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        '
        'ButtonClose
        '
        Me.ButtonClose.AccessibleDescription = Nothing
        Me.ButtonClose.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.BackgroundImage = Nothing
        Me.ButtonClose.Image = My.Resources.Save1632ico
        Me.ButtonClose.Name = "ButtonClose"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AccessibleDescription = Nothing
        Me.ToolStripSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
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
        'DataGridViewImageColumn1
        '
        resources.ApplyResources(Me.DataGridViewImageColumn1, "DataGridViewImageColumn1")
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ProductsTableAdapter = Me.ProductsTableAdapter
        Me.TableAdapterManager.SupplierTableAdapter = Me.SupplierTableAdapter
        Me.TableAdapterManager.UpdateOrder = MyBusiness.StoreDataSetProductsTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SupplierTableAdapter
        '
        Me.SupplierTableAdapter.ClearBeforeFill = True
        '
        'SupplierBindingSource
        '
        Me.SupplierBindingSource.DataMember = "Supplier"
        Me.SupplierBindingSource.DataSource = Me.StoreDataSetProducts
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.UpdateOrder = MyBusiness.StoreDataSetVATTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.VATTableAdapter = Me.VATTableAdapter
        '
        'ImagePreview
        '
        resources.ApplyResources(Me.ImagePreview, "ImagePreview")
        Me.ImagePreview.Image = My.Resources.PixelWhiteTrans
        Me.ImagePreview.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.ImagePreview.Name = "ImagePreview"
        Me.ImagePreview.ReadOnly = True
        '
        'ArticleNumber
        '
        Me.ArticleNumber.DataPropertyName = "No"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ArticleNumber.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.ArticleNumber, "ArticleNumber")
        Me.ArticleNumber.Name = "ArticleNumber"
        Me.ArticleNumber.ReadOnly = True
        '
        'ArticleDescription
        '
        Me.ArticleDescription.DataPropertyName = "Name"
        resources.ApplyResources(Me.ArticleDescription, "ArticleDescription")
        Me.ArticleDescription.Name = "ArticleDescription"
        Me.ArticleDescription.ReadOnly = True
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "SerialNo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ProductID.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        '
        'UnitWeight
        '
        Me.UnitWeight.DataPropertyName = "UnitWeight"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.NullValue = Nothing
        Me.UnitWeight.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.UnitWeight, "UnitWeight")
        Me.UnitWeight.Name = "UnitWeight"
        Me.UnitWeight.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Group"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "SalesPriceGross"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'TaxRateArticle
        '
        Me.TaxRateArticle.DataPropertyName = "TaxRate"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TaxRateArticle.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.TaxRateArticle, "TaxRateArticle")
        Me.TaxRateArticle.Name = "TaxRateArticle"
        Me.TaxRateArticle.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "TaxAmount"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SalesPriceNet
        '
        Me.SalesPriceNet.DataPropertyName = "SalesPriceNet"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.SalesPriceNet.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.SalesPriceNet, "SalesPriceNet")
        Me.SalesPriceNet.Name = "SalesPriceNet"
        Me.SalesPriceNet.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Stock"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = "0"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'StockMax
        '
        Me.StockMax.DataPropertyName = "StockMax"
        resources.ApplyResources(Me.StockMax, "StockMax")
        Me.StockMax.Name = "StockMax"
        Me.StockMax.ReadOnly = True
        '
        'Units
        '
        Me.Units.DataPropertyName = "Units"
        resources.ApplyResources(Me.Units, "Units")
        Me.Units.Name = "Units"
        Me.Units.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Description"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Comments"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PurchasePrice"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SalesPriceMin"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "SalesPriceMax"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "DiscountPercent"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Warehouse"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn23, "DataGridViewTextBoxColumn23")
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'Image1
        '
        Me.Image1.DataPropertyName = "Image1"
        resources.ApplyResources(Me.Image1, "Image1")
        Me.Image1.Name = "Image1"
        Me.Image1.ReadOnly = True
        '
        'Image2
        '
        Me.Image2.DataPropertyName = "Image2"
        resources.ApplyResources(Me.Image2, "Image2")
        Me.Image2.Name = "Image2"
        Me.Image2.ReadOnly = True
        '
        'DialogProducts
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TabControlItems)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "DialogProductsLoc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = My.MySettings.Default.DialogProductsLoc
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogProducts"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBoxReport.ResumeLayout(False)
        Me.GroupBoxFilter.ResumeLayout(False)
        Me.GroupBoxSearch.ResumeLayout(False)
        Me.GroupBoxSearch.PerformLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBoxPrice.ResumeLayout(False)
        Me.GroupBoxPrice.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        Me.TabControlWarehouse.ResumeLayout(False)
        Me.TabPageWarehouse.ResumeLayout(False)
        Me.TabPageWarehouse.PerformLayout()
        Me.TabPageSupplier.ResumeLayout(False)
        Me.TabPageSupplier.PerformLayout()
        Me.TabControlItems.ResumeLayout(False)
        Me.TabPageList.ResumeLayout(False)
        Me.TabPageItems.ResumeLayout(False)
        Me.TabPageItems.PerformLayout()
        CType(Me.PictureBoxLarge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripPicBox.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ButtonInvoice As System.Windows.Forms.Button
    Friend WithEvents GroupBoxReport As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonReport As System.Windows.Forms.Button
    Friend WithEvents GroupBoxFilter As System.Windows.Forms.GroupBox
    Friend WithEvents GroupComboBoxFilter As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonFilter As System.Windows.Forms.Button
    Friend WithEvents ButtonClearFilter As System.Windows.Forms.Button
    Friend WithEvents GroupBoxSearch As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents TextBoxSearch As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StoreDataSetProducts As MyBusiness.StoreDataSetProducts
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents LinkLabelImage1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelImage2 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBoxPrice As System.Windows.Forms.GroupBox
    Friend WithEvents SalesPriceMaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesPriceMinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PurchasePriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesPriceNetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxAmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesPriceGrossTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControlWarehouse As System.Windows.Forms.TabControl
    Friend WithEvents TabPageWarehouse As System.Windows.Forms.TabPage
    Friend WithEvents ButtonDown As System.Windows.Forms.Button
    Friend WithEvents ButtonUp As System.Windows.Forms.Button
    Friend WithEvents LabelOverStocked As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents WarehouseComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents UserTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents StockMaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StockMinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StockTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPageSupplier As System.Windows.Forms.TabPage
    Friend WithEvents ButtonShowSupplier As System.Windows.Forms.Button
    Friend WithEvents LinkLabelSupplierEMail As System.Windows.Forms.LinkLabel
    Friend WithEvents EMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SupplierNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WebsiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SuppliersArticleNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SupplierNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabelSupplierWeb As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelMyStore As System.Windows.Forms.Label
    Friend WithEvents TabControlItems As System.Windows.Forms.TabControl
    Friend WithEvents TabPageItems As System.Windows.Forms.TabPage
    Friend WithEvents YesNo1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents GroupComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LinkLabelAccountServer As System.Windows.Forms.LinkLabel
    Friend WithEvents UserTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DisplayWarehouseCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonImg2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImg1 As System.Windows.Forms.RadioButton
    Friend WithEvents SerialNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArtOrServComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxLarge As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStripPicBox As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChangePictureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemovePictureToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialogImage As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBoxPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonCalc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProcessCalculator As System.Diagnostics.Process
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ProductsTableAdapter As MyBusiness.StoreDataSetProductsTableAdapters.ProductsTableAdapter
    Friend WithEvents TableAdapterManager As MyBusiness.StoreDataSetProductsTableAdapters.TableAdapterManager
    Friend WithEvents SupplierTableAdapter As MyBusiness.StoreDataSetProductsTableAdapters.SupplierTableAdapter
    Friend WithEvents SupplierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoreDataSetVAT As MyBusiness.StoreDataSetVAT
    Friend WithEvents VATBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VATTableAdapter As MyBusiness.StoreDataSetVATTableAdapters.VATTableAdapter
    Friend WithEvents TableAdapterManager1 As MyBusiness.StoreDataSetVATTableAdapters.TableAdapterManager
    Friend WithEvents ImagePreview As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ArticleNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArticleDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxRateArticle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesPriceNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Units As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Number1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Image1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Image2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DiscountPercentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiscountYesNoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEnterNet As System.Windows.Forms.CheckBox

End Class
