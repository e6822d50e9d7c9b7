Partial Class FormWriteInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormWriteInvoice))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Positions = New System.Windows.Forms.TabPage
        Me.InvoiceDetailsDataGridView = New System.Windows.Forms.DataGridView
        Me.InvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetInvoiceDetails = New MyBusiness.StoreDataSetInvoiceDetails
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonNewEmptyLine = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonNewArticle = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonInvoice = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.LabelTaxRate = New System.Windows.Forms.ToolStripLabel
        Me.ComboBoxVATPercent = New System.Windows.Forms.ToolStripComboBox
        Me.InvoiceDetailsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.InvoiceDetailsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.Customer = New System.Windows.Forms.TabPage
        Me.GroupBoxReminder = New System.Windows.Forms.GroupBox
        Me.NumericUpDownReminder = New System.Windows.Forms.NumericUpDown
        Me.NoReminderCheckBox = New System.Windows.Forms.CheckBox
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetCustomers = New MyBusiness.StoreDataSetCustomers
        Me.LabelDaysReminder = New System.Windows.Forms.Label
        Me.GroupBoxCustomer = New System.Windows.Forms.GroupBox
        Me.LabelCompany = New System.Windows.Forms.Label
        Me.LabelPrivate = New System.Windows.Forms.Label
        Me.CheckBoxCompany = New System.Windows.Forms.CheckBox
        Me.LabelLastName = New System.Windows.Forms.Label
        Me.LabelType = New System.Windows.Forms.Label
        Me.GivenNameLabel = New System.Windows.Forms.Label
        Me.FamilyNameTextBox = New System.Windows.Forms.TextBox
        Me.GivenNameTextBox = New System.Windows.Forms.TextBox
        Me.LabelCity = New System.Windows.Forms.Label
        Me.TextBoxPostcode = New System.Windows.Forms.TextBox
        Me.TextBoxCompany = New System.Windows.Forms.TextBox
        Me.LabelName = New System.Windows.Forms.Label
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.LabelCustomerNo = New System.Windows.Forms.Label
        Me.TextBoxCustomerNo = New System.Windows.Forms.TextBox
        Me.TextBoxTitle = New System.Windows.Forms.TextBox
        Me.TextBoxUID = New System.Windows.Forms.TextBox
        Me.TextBoxTaxID = New System.Windows.Forms.TextBox
        Me.LabelTaxID = New System.Windows.Forms.Label
        Me.TextBoxCountry = New System.Windows.Forms.TextBox
        Me.LabelCountry = New System.Windows.Forms.Label
        Me.TextBoxCity = New System.Windows.Forms.TextBox
        Me.LabelPostcode = New System.Windows.Forms.Label
        Me.TextBoxStreet = New System.Windows.Forms.TextBox
        Me.LabelStreet = New System.Windows.Forms.Label
        Me.LabelAnrede = New System.Windows.Forms.Label
        Me.ComboBoxAnrede = New System.Windows.Forms.ComboBox
        Me.ToolStripCustomer = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.LabelSearch = New System.Windows.Forms.ToolStripLabel
        Me.ComboBoxSearch = New System.Windows.Forms.ToolStripTextBox
        Me.ButtonAccept = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonDeleteCustomer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowCustomerListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HideCustomerListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonInvoiceCustomer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.GroupBoxCustomerList = New System.Windows.Forms.GroupBox
        Me.ButtonNewCustomer = New System.Windows.Forms.Button
        Me.ButtonClear = New System.Windows.Forms.Button
        Me.ButtonTakeOver = New System.Windows.Forms.Button
        Me.CustomersDataGridView = New System.Windows.Forms.DataGridView
        Me.CustomerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustCompName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBoxPayment = New System.Windows.Forms.GroupBox
        Me.LabelDeadline = New System.Windows.Forms.Label
        Me.LabelPayable = New System.Windows.Forms.Label
        Me.TextBoxDeadline = New System.Windows.Forms.TextBox
        Me.LabelDueDate = New System.Windows.Forms.Label
        Me.CheckBoxDeadline = New System.Windows.Forms.CheckBox
        Me.ListBoxPayment = New System.Windows.Forms.ListBox
        Me.PayDaysNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.LabelDaysPayable = New System.Windows.Forms.Label
        Me.StandardText = New System.Windows.Forms.TabPage
        Me.CheckBoxText4 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CheckBoxText1 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Bodytext1DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Text1Zeile1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bodytext1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetStandardText = New MyBusiness.StoreDataSetStandardText
        Me.ButtonAdd1 = New System.Windows.Forms.Button
        Me.ButtonDelete1 = New System.Windows.Forms.Button
        Me.CheckBoxTotalAmount = New System.Windows.Forms.CheckBox
        Me.GroupBoxTotal = New System.Windows.Forms.GroupBox
        Me.ButtonDeleteExtra1 = New System.Windows.Forms.Button
        Me.Extratext1DataGridView = New System.Windows.Forms.DataGridView
        Me.Extratext1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Extratext1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetExtratext = New MyBusiness.StoreDataSetExtratext
        Me.ButtonAddExtra1 = New System.Windows.Forms.Button
        Me.CheckBoxIntro = New System.Windows.Forms.CheckBox
        Me.GroupBoxIntroduction = New System.Windows.Forms.GroupBox
        Me.ButtonDeleteIntro = New System.Windows.Forms.Button
        Me.ButtonAddIntro = New System.Windows.Forms.Button
        Me.IntroductionDataGridView = New System.Windows.Forms.DataGridView
        Me.Introduction = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IntroductionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetIntroduction = New MyBusiness.StoreDataSetIntroduction
        Me.CheckBoxText3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxText2 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ButtonDelete4 = New System.Windows.Forms.Button
        Me.ButtonAdd4 = New System.Windows.Forms.Button
        Me.Bodytext4DataGridView = New System.Windows.Forms.DataGridView
        Me.Text1Zeile4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bodytext4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Bodytext2DataGridView = New System.Windows.Forms.DataGridView
        Me.Text1Zeile2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bodytext2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonAdd2 = New System.Windows.Forms.Button
        Me.ButtonDelete2 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Bodytext3DataGridView = New System.Windows.Forms.DataGridView
        Me.Text1Zeile3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bodytext3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonAdd3 = New System.Windows.Forms.Button
        Me.ButtonDelete3 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.LabelPositionen = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.LabelTotal = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonCalc = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonMemo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonInvoicePreview = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.ProcessCalculator = New System.Diagnostics.Process
        Me.OleDbCommandProducts = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnectionProducts = New System.Data.OleDb.OleDbConnection
        Me.StoreDataSetVAT = New MyBusiness.StoreDataSetVAT
        Me.VATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VATTableAdapter = New MyBusiness.StoreDataSetVATTableAdapters.VATTableAdapter
        Me.CustomersTableAdapter = New MyBusiness.StoreDataSetCustomersTableAdapters.CustomersTableAdapter
        Me.TableAdapterManager1 = New MyBusiness.StoreDataSetCustomersTableAdapters.TableAdapterManager
        Me.Bodytext1TableAdapter = New MyBusiness.StoreDataSetStandardTextTableAdapters.Bodytext1TableAdapter
        Me.TableAdapterManager2 = New MyBusiness.StoreDataSetStandardTextTableAdapters.TableAdapterManager
        Me.Bodytext2TableAdapter = New MyBusiness.StoreDataSetStandardTextTableAdapters.Bodytext2TableAdapter
        Me.Bodytext3TableAdapter = New MyBusiness.StoreDataSetStandardTextTableAdapters.Bodytext3TableAdapter
        Me.Bodytext4TableAdapter = New MyBusiness.StoreDataSetStandardTextTableAdapters.Bodytext4TableAdapter
        Me.IntroductionTableAdapter = New MyBusiness.StoreDataSetIntroductionTableAdapters.IntroductionTableAdapter
        Me.TableAdapterManager3 = New MyBusiness.StoreDataSetIntroductionTableAdapters.TableAdapterManager
        Me.Extratext1TableAdapter = New MyBusiness.StoreDataSetExtratextTableAdapters.Extratext1TableAdapter
        Me.TableAdapterManager4 = New MyBusiness.StoreDataSetExtratextTableAdapters.TableAdapterManager
        Me.StoreDataSetPayMethods = New MyBusiness.StoreDataSetPayMethods
        Me.PayMethodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PayMethodsTableAdapter = New MyBusiness.StoreDataSetPayMethodsTableAdapters.PayMethodsTableAdapter
        Me.TableAdapterManager5 = New MyBusiness.StoreDataSetPayMethodsTableAdapters.TableAdapterManager
        Me.InvoiceDetailsTableAdapter = New MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.InvoiceDetailsTableAdapter
        Me.TableAdapterManager = New MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.TableAdapterManager
        Me.OleDbConnectionBusiness = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommandBusiness = New System.Data.OleDb.OleDbCommand
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Units = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductNoText = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DiscountRate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalPriceNet = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxPercent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalPriceGross = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnStockReduced = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColumnStockReducedDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1.SuspendLayout()
        Me.Positions.SuspendLayout()
        CType(Me.InvoiceDetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetInvoiceDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.InvoiceDetailsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoiceDetailsBindingNavigator.SuspendLayout()
        Me.Customer.SuspendLayout()
        Me.GroupBoxReminder.SuspendLayout()
        CType(Me.NumericUpDownReminder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCustomer.SuspendLayout()
        Me.ToolStripCustomer.SuspendLayout()
        Me.GroupBoxCustomerList.SuspendLayout()
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPayment.SuspendLayout()
        CType(Me.PayDaysNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StandardText.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Bodytext1DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bodytext1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetStandardText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTotal.SuspendLayout()
        CType(Me.Extratext1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Extratext1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetExtratext, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxIntroduction.SuspendLayout()
        CType(Me.IntroductionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntroductionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetIntroduction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Bodytext4DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bodytext4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Bodytext2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bodytext2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Bodytext3DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bodytext3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.StoreDataSetVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetPayMethods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayMethodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.Positions)
        Me.TabControl1.Controls.Add(Me.Customer)
        Me.TabControl1.Controls.Add(Me.StandardText)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        '
        'Positions
        '
        Me.Positions.AccessibleDescription = Nothing
        Me.Positions.AccessibleName = Nothing
        resources.ApplyResources(Me.Positions, "Positions")
        Me.Positions.BackgroundImage = Nothing
        Me.Positions.Controls.Add(Me.InvoiceDetailsDataGridView)
        Me.Positions.Controls.Add(Me.ToolStrip2)
        Me.Positions.Controls.Add(Me.InvoiceDetailsBindingNavigator)
        Me.Positions.Font = Nothing
        Me.Positions.Name = "Positions"
        Me.ToolTip1.SetToolTip(Me.Positions, resources.GetString("Positions.ToolTip"))
        Me.Positions.UseVisualStyleBackColor = True
        '
        'InvoiceDetailsDataGridView
        '
        Me.InvoiceDetailsDataGridView.AccessibleDescription = Nothing
        Me.InvoiceDetailsDataGridView.AccessibleName = Nothing
        Me.InvoiceDetailsDataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.InvoiceDetailsDataGridView, "InvoiceDetailsDataGridView")
        Me.InvoiceDetailsDataGridView.AutoGenerateColumns = False
        Me.InvoiceDetailsDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.InvoiceDetailsDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.InvoiceDetailsDataGridView.BackgroundImage = Nothing
        Me.InvoiceDetailsDataGridView.CausesValidation = False
        Me.InvoiceDetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.InvoiceDetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Quantity, Me.Units, Me.ProductNo, Me.Description, Me.ProductNoText, Me.Price, Me.DiscountRate, Me.TotalPriceNet, Me.DataGridViewTextBoxColumn11, Me.TaxPercent, Me.TaxAmount, Me.TotalPriceGross, Me.ColumnStockReduced, Me.ColumnStockReducedDate})
        Me.InvoiceDetailsDataGridView.Cursor = System.Windows.Forms.Cursors.Default
        Me.InvoiceDetailsDataGridView.DataSource = Me.InvoiceDetailsBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.InvoiceDetailsDataGridView.DefaultCellStyle = DataGridViewCellStyle17
        Me.InvoiceDetailsDataGridView.Font = Nothing
        Me.InvoiceDetailsDataGridView.MultiSelect = False
        Me.InvoiceDetailsDataGridView.Name = "InvoiceDetailsDataGridView"
        Me.InvoiceDetailsDataGridView.RowHeadersVisible = False
        Me.ToolTip1.SetToolTip(Me.InvoiceDetailsDataGridView, resources.GetString("InvoiceDetailsDataGridView.ToolTip"))
        '
        'InvoiceDetailsBindingSource
        '
        Me.InvoiceDetailsBindingSource.DataMember = "InvoiceDetails"
        Me.InvoiceDetailsBindingSource.DataSource = Me.StoreDataSetInvoiceDetails
        '
        'StoreDataSetInvoiceDetails
        '
        Me.StoreDataSetInvoiceDetails.DataSetName = "StoreDataSetInvoiceDetails"
        Me.StoreDataSetInvoiceDetails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AccessibleDescription = Nothing
        Me.ToolStrip2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStrip2.Font = Nothing
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator5, Me.ButtonDelete, Me.ToolStripSeparator6, Me.ButtonNewEmptyLine, Me.ToolStripSeparator4, Me.ButtonNewArticle, Me.ToolStripSeparator7, Me.ButtonInvoice, Me.ToolStripSeparator10, Me.LabelTaxRate, Me.ComboBoxVATPercent})
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolTip1.SetToolTip(Me.ToolStrip2, resources.GetString("ToolStrip2.ToolTip"))
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AccessibleDescription = Nothing
        Me.ToolStripSeparator5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.AccessibleDescription = Nothing
        Me.ButtonDelete.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete, "ButtonDelete")
        Me.ButtonDelete.BackgroundImage = Nothing
        Me.ButtonDelete.Name = "ButtonDelete"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.AccessibleDescription = Nothing
        Me.ToolStripSeparator6.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'ButtonNewEmptyLine
        '
        Me.ButtonNewEmptyLine.AccessibleDescription = Nothing
        Me.ButtonNewEmptyLine.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonNewEmptyLine, "ButtonNewEmptyLine")
        Me.ButtonNewEmptyLine.BackgroundImage = Nothing
        Me.ButtonNewEmptyLine.Name = "ButtonNewEmptyLine"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AccessibleDescription = Nothing
        Me.ToolStripSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ButtonNewArticle
        '
        Me.ButtonNewArticle.AccessibleDescription = Nothing
        Me.ButtonNewArticle.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonNewArticle, "ButtonNewArticle")
        Me.ButtonNewArticle.BackgroundImage = Nothing
        Me.ButtonNewArticle.Name = "ButtonNewArticle"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.AccessibleDescription = Nothing
        Me.ToolStripSeparator7.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'ButtonInvoice
        '
        Me.ButtonInvoice.AccessibleDescription = Nothing
        Me.ButtonInvoice.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonInvoice, "ButtonInvoice")
        Me.ButtonInvoice.BackgroundImage = Nothing
        Me.ButtonInvoice.Image = My.Resources.Resources.sc_printpreview
        Me.ButtonInvoice.Name = "ButtonInvoice"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.AccessibleDescription = Nothing
        Me.ToolStripSeparator10.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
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
        'InvoiceDetailsBindingNavigator
        '
        Me.InvoiceDetailsBindingNavigator.AccessibleDescription = Nothing
        Me.InvoiceDetailsBindingNavigator.AccessibleName = Nothing
        Me.InvoiceDetailsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.InvoiceDetailsBindingNavigator, "InvoiceDetailsBindingNavigator")
        Me.InvoiceDetailsBindingNavigator.BackgroundImage = Nothing
        Me.InvoiceDetailsBindingNavigator.BindingSource = Me.InvoiceDetailsBindingSource
        Me.InvoiceDetailsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.InvoiceDetailsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.InvoiceDetailsBindingNavigator.Font = Nothing
        Me.InvoiceDetailsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.InvoiceDetailsBindingNavigatorSaveItem})
        Me.InvoiceDetailsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.InvoiceDetailsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.InvoiceDetailsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.InvoiceDetailsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.InvoiceDetailsBindingNavigator.Name = "InvoiceDetailsBindingNavigator"
        Me.InvoiceDetailsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ToolTip1.SetToolTip(Me.InvoiceDetailsBindingNavigator, resources.GetString("InvoiceDetailsBindingNavigator.ToolTip"))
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
        'InvoiceDetailsBindingNavigatorSaveItem
        '
        Me.InvoiceDetailsBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.InvoiceDetailsBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.InvoiceDetailsBindingNavigatorSaveItem, "InvoiceDetailsBindingNavigatorSaveItem")
        Me.InvoiceDetailsBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.InvoiceDetailsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InvoiceDetailsBindingNavigatorSaveItem.Name = "InvoiceDetailsBindingNavigatorSaveItem"
        '
        'Customer
        '
        Me.Customer.AccessibleDescription = Nothing
        Me.Customer.AccessibleName = Nothing
        resources.ApplyResources(Me.Customer, "Customer")
        Me.Customer.BackgroundImage = Nothing
        Me.Customer.Controls.Add(Me.GroupBoxReminder)
        Me.Customer.Controls.Add(Me.GroupBoxCustomer)
        Me.Customer.Controls.Add(Me.ToolStripCustomer)
        Me.Customer.Controls.Add(Me.GroupBoxCustomerList)
        Me.Customer.Controls.Add(Me.GroupBoxPayment)
        Me.Customer.Font = Nothing
        Me.Customer.Name = "Customer"
        Me.ToolTip1.SetToolTip(Me.Customer, resources.GetString("Customer.ToolTip"))
        Me.Customer.UseVisualStyleBackColor = True
        '
        'GroupBoxReminder
        '
        Me.GroupBoxReminder.AccessibleDescription = Nothing
        Me.GroupBoxReminder.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxReminder, "GroupBoxReminder")
        Me.GroupBoxReminder.BackgroundImage = Nothing
        Me.GroupBoxReminder.Controls.Add(Me.NumericUpDownReminder)
        Me.GroupBoxReminder.Controls.Add(Me.NoReminderCheckBox)
        Me.GroupBoxReminder.Controls.Add(Me.LabelDaysReminder)
        Me.GroupBoxReminder.Font = Nothing
        Me.GroupBoxReminder.Name = "GroupBoxReminder"
        Me.GroupBoxReminder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxReminder, resources.GetString("GroupBoxReminder.ToolTip"))
        '
        'NumericUpDownReminder
        '
        Me.NumericUpDownReminder.AccessibleDescription = Nothing
        Me.NumericUpDownReminder.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownReminder, "NumericUpDownReminder")
        Me.NumericUpDownReminder.Font = Nothing
        Me.NumericUpDownReminder.Name = "NumericUpDownReminder"
        Me.NumericUpDownReminder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.NumericUpDownReminder, resources.GetString("NumericUpDownReminder.ToolTip"))
        Me.NumericUpDownReminder.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NoReminderCheckBox
        '
        Me.NoReminderCheckBox.AccessibleDescription = Nothing
        Me.NoReminderCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.NoReminderCheckBox, "NoReminderCheckBox")
        Me.NoReminderCheckBox.BackgroundImage = Nothing
        Me.NoReminderCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CustomersBindingSource, "NoReminder", True))
        Me.NoReminderCheckBox.Font = Nothing
        Me.NoReminderCheckBox.Name = "NoReminderCheckBox"
        Me.NoReminderCheckBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.NoReminderCheckBox, resources.GetString("NoReminderCheckBox.ToolTip"))
        Me.NoReminderCheckBox.UseVisualStyleBackColor = True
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
        'LabelDaysReminder
        '
        Me.LabelDaysReminder.AccessibleDescription = Nothing
        Me.LabelDaysReminder.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDaysReminder, "LabelDaysReminder")
        Me.LabelDaysReminder.Font = Nothing
        Me.LabelDaysReminder.Name = "LabelDaysReminder"
        Me.ToolTip1.SetToolTip(Me.LabelDaysReminder, resources.GetString("LabelDaysReminder.ToolTip"))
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
        'ToolStripCustomer
        '
        Me.ToolStripCustomer.AccessibleDescription = Nothing
        Me.ToolStripCustomer.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripCustomer, "ToolStripCustomer")
        Me.ToolStripCustomer.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStripCustomer.Font = Nothing
        Me.ToolStripCustomer.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripCustomer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator15, Me.LabelSearch, Me.ComboBoxSearch, Me.ButtonAccept, Me.ToolStripSeparator9, Me.ButtonDeleteCustomer, Me.ToolStripSeparator8, Me.ToolStripDropDownButton1, Me.ToolStripSeparator14, Me.ButtonInvoiceCustomer, Me.ToolStripSeparator16})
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
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.AccessibleDescription = Nothing
        Me.ToolStripSeparator9.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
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
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.AccessibleDescription = Nothing
        Me.ToolStripSeparator8.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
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
        Me.ShowCustomerListToolStripMenuItem.Checked = My.MySettings.Default.ShowCustomerList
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
        'ButtonInvoiceCustomer
        '
        Me.ButtonInvoiceCustomer.AccessibleDescription = Nothing
        Me.ButtonInvoiceCustomer.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonInvoiceCustomer, "ButtonInvoiceCustomer")
        Me.ButtonInvoiceCustomer.BackgroundImage = Nothing
        Me.ButtonInvoiceCustomer.Image = My.Resources.Resources.sc_printpreview
        Me.ButtonInvoiceCustomer.Name = "ButtonInvoiceCustomer"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.AccessibleDescription = Nothing
        Me.ToolStripSeparator16.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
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
        Me.ToolTip1.SetToolTip(Me.ButtonNewCustomer, resources.GetString("ButtonNewCustomer.ToolTip"))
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
        Me.CustomersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerNo, Me.CustCompName, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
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
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CustomerNo.DefaultCellStyle = DataGridViewCellStyle18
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
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "GivenName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "FamilyName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Street"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "PostCode"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "City"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Country"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'GroupBoxPayment
        '
        Me.GroupBoxPayment.AccessibleDescription = Nothing
        Me.GroupBoxPayment.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxPayment, "GroupBoxPayment")
        Me.GroupBoxPayment.BackgroundImage = Nothing
        Me.GroupBoxPayment.Controls.Add(Me.LabelDeadline)
        Me.GroupBoxPayment.Controls.Add(Me.LabelPayable)
        Me.GroupBoxPayment.Controls.Add(Me.TextBoxDeadline)
        Me.GroupBoxPayment.Controls.Add(Me.LabelDueDate)
        Me.GroupBoxPayment.Controls.Add(Me.CheckBoxDeadline)
        Me.GroupBoxPayment.Controls.Add(Me.ListBoxPayment)
        Me.GroupBoxPayment.Controls.Add(Me.PayDaysNumericUpDown)
        Me.GroupBoxPayment.Controls.Add(Me.LabelDaysPayable)
        Me.GroupBoxPayment.Font = Nothing
        Me.GroupBoxPayment.Name = "GroupBoxPayment"
        Me.GroupBoxPayment.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxPayment, resources.GetString("GroupBoxPayment.ToolTip"))
        '
        'LabelDeadline
        '
        Me.LabelDeadline.AccessibleDescription = Nothing
        Me.LabelDeadline.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDeadline, "LabelDeadline")
        Me.LabelDeadline.Font = Nothing
        Me.LabelDeadline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDeadline.Name = "LabelDeadline"
        Me.ToolTip1.SetToolTip(Me.LabelDeadline, resources.GetString("LabelDeadline.ToolTip"))
        '
        'LabelPayable
        '
        Me.LabelPayable.AccessibleDescription = Nothing
        Me.LabelPayable.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelPayable, "LabelPayable")
        Me.LabelPayable.Font = Nothing
        Me.LabelPayable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelPayable.Name = "LabelPayable"
        Me.ToolTip1.SetToolTip(Me.LabelPayable, resources.GetString("LabelPayable.ToolTip"))
        '
        'TextBoxDeadline
        '
        Me.TextBoxDeadline.AccessibleDescription = Nothing
        Me.TextBoxDeadline.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxDeadline, "TextBoxDeadline")
        Me.TextBoxDeadline.BackgroundImage = Nothing
        Me.TextBoxDeadline.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DeadlineText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxDeadline.Font = Nothing
        Me.TextBoxDeadline.Name = "TextBoxDeadline"
        Me.TextBoxDeadline.TabStop = False
        Me.TextBoxDeadline.Text = My.MySettings.Default.DeadlineText
        Me.ToolTip1.SetToolTip(Me.TextBoxDeadline, resources.GetString("TextBoxDeadline.ToolTip"))
        '
        'LabelDueDate
        '
        Me.LabelDueDate.AccessibleDescription = Nothing
        Me.LabelDueDate.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDueDate, "LabelDueDate")
        Me.LabelDueDate.Font = Nothing
        Me.LabelDueDate.ForeColor = System.Drawing.Color.Navy
        Me.LabelDueDate.Name = "LabelDueDate"
        Me.ToolTip1.SetToolTip(Me.LabelDueDate, resources.GetString("LabelDueDate.ToolTip"))
        '
        'CheckBoxDeadline
        '
        Me.CheckBoxDeadline.AccessibleDescription = Nothing
        Me.CheckBoxDeadline.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxDeadline, "CheckBoxDeadline")
        Me.CheckBoxDeadline.BackgroundImage = Nothing
        Me.CheckBoxDeadline.Checked = My.MySettings.Default.CheckBoxDeadline
        Me.CheckBoxDeadline.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CheckBoxDeadline", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDeadline.Font = Nothing
        Me.CheckBoxDeadline.Name = "CheckBoxDeadline"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDeadline, resources.GetString("CheckBoxDeadline.ToolTip"))
        Me.CheckBoxDeadline.UseVisualStyleBackColor = True
        '
        'ListBoxPayment
        '
        Me.ListBoxPayment.AccessibleDescription = Nothing
        Me.ListBoxPayment.AccessibleName = Nothing
        resources.ApplyResources(Me.ListBoxPayment, "ListBoxPayment")
        Me.ListBoxPayment.BackgroundImage = Nothing
        Me.ListBoxPayment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxPayment.DisplayMember = "MethodL1"
        Me.ListBoxPayment.Font = Nothing
        Me.ListBoxPayment.FormattingEnabled = True
        Me.ListBoxPayment.Name = "ListBoxPayment"
        Me.ListBoxPayment.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ListBoxPayment, resources.GetString("ListBoxPayment.ToolTip"))
        Me.ListBoxPayment.ValueMember = "MethodL1"
        '
        'PayDaysNumericUpDown
        '
        Me.PayDaysNumericUpDown.AccessibleDescription = Nothing
        Me.PayDaysNumericUpDown.AccessibleName = Nothing
        resources.ApplyResources(Me.PayDaysNumericUpDown, "PayDaysNumericUpDown")
        Me.PayDaysNumericUpDown.Font = Nothing
        Me.PayDaysNumericUpDown.Name = "PayDaysNumericUpDown"
        Me.PayDaysNumericUpDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PayDaysNumericUpDown, resources.GetString("PayDaysNumericUpDown.ToolTip"))
        '
        'LabelDaysPayable
        '
        Me.LabelDaysPayable.AccessibleDescription = Nothing
        Me.LabelDaysPayable.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDaysPayable, "LabelDaysPayable")
        Me.LabelDaysPayable.Font = Nothing
        Me.LabelDaysPayable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDaysPayable.Name = "LabelDaysPayable"
        Me.ToolTip1.SetToolTip(Me.LabelDaysPayable, resources.GetString("LabelDaysPayable.ToolTip"))
        '
        'StandardText
        '
        Me.StandardText.AccessibleDescription = Nothing
        Me.StandardText.AccessibleName = Nothing
        resources.ApplyResources(Me.StandardText, "StandardText")
        Me.StandardText.BackgroundImage = Nothing
        Me.StandardText.Controls.Add(Me.CheckBoxText4)
        Me.StandardText.Controls.Add(Me.TextBox1)
        Me.StandardText.Controls.Add(Me.CheckBoxText1)
        Me.StandardText.Controls.Add(Me.GroupBox1)
        Me.StandardText.Controls.Add(Me.CheckBoxTotalAmount)
        Me.StandardText.Controls.Add(Me.GroupBoxTotal)
        Me.StandardText.Controls.Add(Me.CheckBoxIntro)
        Me.StandardText.Controls.Add(Me.GroupBoxIntroduction)
        Me.StandardText.Controls.Add(Me.CheckBoxText3)
        Me.StandardText.Controls.Add(Me.CheckBoxText2)
        Me.StandardText.Controls.Add(Me.GroupBox4)
        Me.StandardText.Controls.Add(Me.GroupBox2)
        Me.StandardText.Controls.Add(Me.GroupBox3)
        Me.StandardText.Font = Nothing
        Me.StandardText.Name = "StandardText"
        Me.ToolTip1.SetToolTip(Me.StandardText, resources.GetString("StandardText.ToolTip"))
        Me.StandardText.UseVisualStyleBackColor = True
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
        Me.TextBox1.TabStop = False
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
        Me.Bodytext1DataGridView1.DataSource = Me.Bodytext1BindingSource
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
        Me.Text1Zeile1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Text1Zeile1.DataPropertyName = "Text1"
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text1Zeile1.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.Text1Zeile1, "Text1Zeile1")
        Me.Text1Zeile1.MaxInputLength = 250
        Me.Text1Zeile1.Name = "Text1Zeile1"
        Me.Text1Zeile1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bodytext1BindingSource
        '
        Me.Bodytext1BindingSource.DataMember = "Bodytext1"
        Me.Bodytext1BindingSource.DataSource = Me.StoreDataSetStandardText
        '
        'StoreDataSetStandardText
        '
        Me.StoreDataSetStandardText.DataSetName = "StoreDataSetStandardText"
        Me.StoreDataSetStandardText.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.Extratext1DataGridView.DataSource = Me.Extratext1BindingSource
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
        Me.Extratext1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Extratext1.DataPropertyName = "Text1"
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Extratext1.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.Extratext1, "Extratext1")
        Me.Extratext1.MaxInputLength = 250
        Me.Extratext1.Name = "Extratext1"
        Me.Extratext1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Extratext1BindingSource
        '
        Me.Extratext1BindingSource.DataMember = "Extratext1"
        Me.Extratext1BindingSource.DataSource = Me.StoreDataSetExtratext
        '
        'StoreDataSetExtratext
        '
        Me.StoreDataSetExtratext.DataSetName = "StoreDataSetExtratext"
        Me.StoreDataSetExtratext.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.IntroductionDataGridView.DataSource = Me.IntroductionBindingSource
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
        Me.Introduction.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Introduction.DataPropertyName = "Text1"
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Introduction.DefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.Introduction, "Introduction")
        Me.Introduction.MaxInputLength = 250
        Me.Introduction.Name = "Introduction"
        Me.Introduction.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IntroductionBindingSource
        '
        Me.IntroductionBindingSource.DataMember = "Introduction"
        Me.IntroductionBindingSource.DataSource = Me.StoreDataSetIntroduction
        '
        'StoreDataSetIntroduction
        '
        Me.StoreDataSetIntroduction.DataSetName = "StoreDataSetIntroduction"
        Me.StoreDataSetIntroduction.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.Bodytext4DataGridView.DataSource = Me.Bodytext4BindingSource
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
        Me.Text1Zeile4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Text1Zeile4.DataPropertyName = "Text1"
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text1Zeile4.DefaultCellStyle = DataGridViewCellStyle23
        resources.ApplyResources(Me.Text1Zeile4, "Text1Zeile4")
        Me.Text1Zeile4.MaxInputLength = 250
        Me.Text1Zeile4.Name = "Text1Zeile4"
        Me.Text1Zeile4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bodytext4BindingSource
        '
        Me.Bodytext4BindingSource.DataMember = "Bodytext4"
        Me.Bodytext4BindingSource.DataSource = Me.StoreDataSetStandardText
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
        Me.Bodytext2DataGridView.DataSource = Me.Bodytext2BindingSource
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
        Me.Text1Zeile2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Text1Zeile2.DataPropertyName = "Text1"
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text1Zeile2.DefaultCellStyle = DataGridViewCellStyle24
        resources.ApplyResources(Me.Text1Zeile2, "Text1Zeile2")
        Me.Text1Zeile2.MaxInputLength = 250
        Me.Text1Zeile2.Name = "Text1Zeile2"
        Me.Text1Zeile2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bodytext2BindingSource
        '
        Me.Bodytext2BindingSource.DataMember = "Bodytext2"
        Me.Bodytext2BindingSource.DataSource = Me.StoreDataSetStandardText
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
        Me.Bodytext3DataGridView.DataSource = Me.Bodytext3BindingSource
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
        Me.Text1Zeile3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Text1Zeile3.DataPropertyName = "Text1"
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Text1Zeile3.DefaultCellStyle = DataGridViewCellStyle25
        resources.ApplyResources(Me.Text1Zeile3, "Text1Zeile3")
        Me.Text1Zeile3.MaxInputLength = 250
        Me.Text1Zeile3.Name = "Text1Zeile3"
        Me.Text1Zeile3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bodytext3BindingSource
        '
        Me.Bodytext3BindingSource.DataMember = "Bodytext3"
        Me.Bodytext3BindingSource.DataSource = Me.StoreDataSetStandardText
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
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator11, Me.LabelPositionen, Me.ToolStripSeparator1, Me.LabelTotal, Me.ToolStripSeparator3, Me.ButtonCalc, Me.ToolStripSeparator13, Me.ButtonMemo, Me.ToolStripSeparator17, Me.ButtonInvoicePreview, Me.ToolStripSeparator2, Me.ButtonClose, Me.ToolStripSeparator12})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolTip1.SetToolTip(Me.ToolStrip1, resources.GetString("ToolStrip1.ToolTip"))
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.AccessibleDescription = Nothing
        Me.ToolStripSeparator11.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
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
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.AccessibleDescription = Nothing
        Me.ToolStripSeparator13.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        '
        'ButtonMemo
        '
        Me.ButtonMemo.AccessibleDescription = Nothing
        Me.ButtonMemo.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonMemo, "ButtonMemo")
        Me.ButtonMemo.BackgroundImage = Nothing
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
        'ButtonInvoicePreview
        '
        Me.ButtonInvoicePreview.AccessibleDescription = Nothing
        Me.ButtonInvoicePreview.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonInvoicePreview, "ButtonInvoicePreview")
        Me.ButtonInvoicePreview.BackgroundImage = Nothing
        Me.ButtonInvoicePreview.Image = My.Resources.Resources.sc_printpreview
        Me.ButtonInvoicePreview.Name = "ButtonInvoicePreview"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ButtonClose
        '
        Me.ButtonClose.AccessibleDescription = Nothing
        Me.ButtonClose.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.BackgroundImage = Nothing
        Me.ButtonClose.Name = "ButtonClose"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.AccessibleDescription = Nothing
        Me.ToolStripSeparator12.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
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
        'OleDbCommandProducts
        '
        Me.OleDbCommandProducts.Connection = Me.OleDbConnectionProducts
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
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CustomersTableAdapter = Me.CustomersTableAdapter
        Me.TableAdapterManager1.UpdateOrder = MyBusiness.StoreDataSetCustomersTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Bodytext1TableAdapter
        '
        Me.Bodytext1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.Bodytext1TableAdapter = Me.Bodytext1TableAdapter
        Me.TableAdapterManager2.Bodytext2TableAdapter = Me.Bodytext2TableAdapter
        Me.TableAdapterManager2.Bodytext3TableAdapter = Me.Bodytext3TableAdapter
        Me.TableAdapterManager2.Bodytext4TableAdapter = Me.Bodytext4TableAdapter
        Me.TableAdapterManager2.UpdateOrder = MyBusiness.StoreDataSetStandardTextTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Bodytext2TableAdapter
        '
        Me.Bodytext2TableAdapter.ClearBeforeFill = True
        '
        'Bodytext3TableAdapter
        '
        Me.Bodytext3TableAdapter.ClearBeforeFill = True
        '
        'Bodytext4TableAdapter
        '
        Me.Bodytext4TableAdapter.ClearBeforeFill = True
        '
        'IntroductionTableAdapter
        '
        Me.IntroductionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager3
        '
        Me.TableAdapterManager3.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager3.IntroductionTableAdapter = Me.IntroductionTableAdapter
        Me.TableAdapterManager3.UpdateOrder = MyBusiness.StoreDataSetIntroductionTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Extratext1TableAdapter
        '
        Me.Extratext1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager4
        '
        Me.TableAdapterManager4.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager4.Extratext1TableAdapter = Me.Extratext1TableAdapter
        Me.TableAdapterManager4.Extratext2TableAdapter = Nothing
        Me.TableAdapterManager4.UpdateOrder = MyBusiness.StoreDataSetExtratextTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'StoreDataSetPayMethods
        '
        Me.StoreDataSetPayMethods.DataSetName = "StoreDataSetPayMethods"
        Me.StoreDataSetPayMethods.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PayMethodsBindingSource
        '
        Me.PayMethodsBindingSource.DataMember = "PayMethods"
        Me.PayMethodsBindingSource.DataSource = Me.StoreDataSetPayMethods
        '
        'PayMethodsTableAdapter
        '
        Me.PayMethodsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager5
        '
        Me.TableAdapterManager5.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager5.PayMethodsTableAdapter = Me.PayMethodsTableAdapter
        Me.TableAdapterManager5.UpdateOrder = MyBusiness.StoreDataSetPayMethodsTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'InvoiceDetailsTableAdapter
        '
        Me.InvoiceDetailsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.InvoiceDetailsTableAdapter = Me.InvoiceDetailsTableAdapter
        Me.TableAdapterManager.UpdateOrder = MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OleDbCommandBusiness
        '
        Me.OleDbCommandBusiness.Connection = Me.OleDbConnectionBusiness
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "Quantity"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Quantity.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Quantity, "Quantity")
        Me.Quantity.MaxInputLength = 10
        Me.Quantity.Name = "Quantity"
        Me.Quantity.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Quantity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Units
        '
        Me.Units.DataPropertyName = "Units"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Units.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Units, "Units")
        Me.Units.MaxInputLength = 10
        Me.Units.Name = "Units"
        Me.Units.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductNo
        '
        Me.ProductNo.DataPropertyName = "ProductNo"
        resources.ApplyResources(Me.ProductNo, "ProductNo")
        Me.ProductNo.MaxInputLength = 15
        Me.ProductNo.Name = "ProductNo"
        Me.ProductNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Description
        '
        Me.Description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Description.DataPropertyName = "Description"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Description.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Description, "Description")
        Me.Description.MaxInputLength = 250
        Me.Description.Name = "Description"
        Me.Description.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductNoText
        '
        Me.ProductNoText.DataPropertyName = "ProductNoText"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ProductNoText.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.ProductNoText, "ProductNoText")
        Me.ProductNoText.MaxInputLength = 20
        Me.ProductNoText.Name = "ProductNoText"
        Me.ProductNoText.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Price
        '
        Me.Price.DataPropertyName = "PriceNet"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Price.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.Price, "Price")
        Me.Price.MaxInputLength = 15
        Me.Price.Name = "Price"
        Me.Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DiscountRate
        '
        Me.DiscountRate.DataPropertyName = "DiscountRate"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DiscountRate.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.DiscountRate, "DiscountRate")
        Me.DiscountRate.MaxInputLength = 4
        Me.DiscountRate.Name = "DiscountRate"
        Me.DiscountRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TotalPriceNet
        '
        Me.TotalPriceNet.DataPropertyName = "TotalPriceNet"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.TotalPriceNet.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.TotalPriceNet, "TotalPriceNet")
        Me.TotalPriceNet.MaxInputLength = 15
        Me.TotalPriceNet.Name = "TotalPriceNet"
        Me.TotalPriceNet.ReadOnly = True
        Me.TotalPriceNet.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "TaxID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'TaxPercent
        '
        Me.TaxPercent.DataPropertyName = "TaxRate"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TaxPercent.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.TaxPercent, "TaxPercent")
        Me.TaxPercent.MaxInputLength = 8
        Me.TaxPercent.Name = "TaxPercent"
        Me.TaxPercent.ReadOnly = True
        Me.TaxPercent.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TaxPercent.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TaxAmount
        '
        Me.TaxAmount.DataPropertyName = "TaxAmount"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.TaxAmount.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.TaxAmount, "TaxAmount")
        Me.TaxAmount.MaxInputLength = 15
        Me.TaxAmount.Name = "TaxAmount"
        Me.TaxAmount.ReadOnly = True
        Me.TaxAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TotalPriceGross
        '
        Me.TotalPriceGross.DataPropertyName = "TotalPriceGross"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.TotalPriceGross.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.TotalPriceGross, "TotalPriceGross")
        Me.TotalPriceGross.MaxInputLength = 15
        Me.TotalPriceGross.Name = "TotalPriceGross"
        Me.TotalPriceGross.ReadOnly = True
        Me.TotalPriceGross.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnStockReduced
        '
        Me.ColumnStockReduced.DataPropertyName = "StockReduced"
        resources.ApplyResources(Me.ColumnStockReduced, "ColumnStockReduced")
        Me.ColumnStockReduced.Name = "ColumnStockReduced"
        Me.ColumnStockReduced.ReadOnly = True
        '
        'ColumnStockReducedDate
        '
        Me.ColumnStockReducedDate.DataPropertyName = "StockReducedDate"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnStockReducedDate.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.ColumnStockReducedDate, "ColumnStockReducedDate")
        Me.ColumnStockReducedDate.Name = "ColumnStockReducedDate"
        Me.ColumnStockReducedDate.ReadOnly = True
        '
        'FormWriteInvoice
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "WriteInvoicePosition", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = Nothing
        Me.Location = My.MySettings.Default.WriteInvoicePosition
        Me.Name = "FormWriteInvoice"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TabControl1.ResumeLayout(False)
        Me.Positions.ResumeLayout(False)
        Me.Positions.PerformLayout()
        CType(Me.InvoiceDetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetInvoiceDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.InvoiceDetailsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoiceDetailsBindingNavigator.ResumeLayout(False)
        Me.InvoiceDetailsBindingNavigator.PerformLayout()
        Me.Customer.ResumeLayout(False)
        Me.GroupBoxReminder.ResumeLayout(False)
        Me.GroupBoxReminder.PerformLayout()
        CType(Me.NumericUpDownReminder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCustomer.ResumeLayout(False)
        Me.GroupBoxCustomer.PerformLayout()
        Me.ToolStripCustomer.ResumeLayout(False)
        Me.ToolStripCustomer.PerformLayout()
        Me.GroupBoxCustomerList.ResumeLayout(False)
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxPayment.ResumeLayout(False)
        Me.GroupBoxPayment.PerformLayout()
        CType(Me.PayDaysNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StandardText.ResumeLayout(False)
        Me.StandardText.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Bodytext1DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bodytext1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetStandardText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTotal.ResumeLayout(False)
        CType(Me.Extratext1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Extratext1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetExtratext, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxIntroduction.ResumeLayout(False)
        CType(Me.IntroductionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntroductionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetIntroduction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.Bodytext4DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bodytext4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Bodytext2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bodytext2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Bodytext3DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bodytext3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.StoreDataSetVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetPayMethods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayMethodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
