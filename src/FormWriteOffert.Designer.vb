Partial Class FormWriteOffert
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormWriteOffert))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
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
        Me.ButtonOffertPreview = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.TabControlOffert = New System.Windows.Forms.TabControl
        Me.Positions = New System.Windows.Forms.TabPage
        Me.OffertDetailsDataGridView = New System.Windows.Forms.DataGridView
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Units = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PositionNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderNoText = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitWeight = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalWeight = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductNoText = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DiscountRate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DiscountAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DiscountPriceNet = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalPriceNet = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxPercent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalPriceGross = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StockReduced = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.StockReducedDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Store_OffertDetails = New MyBusiness.DataSet_Store_OffertDetails
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonNewEmptyLine = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonNewArticle = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonOffertPreview1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.LabelTaxRate = New System.Windows.Forms.ToolStripLabel
        Me.ComboBoxVATPercent = New System.Windows.Forms.ToolStripComboBox
        Me.Customer = New System.Windows.Forms.TabPage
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
        Me.ButtonOffertCustomer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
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
        Me.GroupBoxCustomerList = New System.Windows.Forms.GroupBox
        Me.ButtonNewCustomer = New System.Windows.Forms.Button
        Me.ButtonClear = New System.Windows.Forms.Button
        Me.ButtonTakeOver = New System.Windows.Forms.Button
        Me.CustomersDataGridView = New System.Windows.Forms.DataGridView
        Me.CustomerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustCompName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GivenNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FamilyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CountryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetCustomers = New MyBusiness.StoreDataSetCustomers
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
        Me.CheckBoxText5 = New System.Windows.Forms.CheckBox
        Me.CheckBoxText4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxText2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxText3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxText1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxText6 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.OffertBodytext2DataGridView = New System.Windows.Forms.DataGridView
        Me.ColumnText3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertBodytext2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Store_OffertStandardText = New MyBusiness.DataSet_Store_OffertStandardText
        Me.ButtonAdd3 = New System.Windows.Forms.Button
        Me.ButtonDelete3 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.OffertBodytext1DataGridView = New System.Windows.Forms.DataGridView
        Me.ColumnText2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertBodytext1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonDelete2 = New System.Windows.Forms.Button
        Me.ButtonAdd2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.OffertIntroductionDataGridView = New System.Windows.Forms.DataGridView
        Me.Introduction = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertIntroductionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonDelete1 = New System.Windows.Forms.Button
        Me.ButtonAdd1 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.OffertBodytext5DataGridView = New System.Windows.Forms.DataGridView
        Me.ColumnText6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertBodytext5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonDelete6 = New System.Windows.Forms.Button
        Me.ButtonAdd6 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.OffertBodytext3DataGridView = New System.Windows.Forms.DataGridView
        Me.ColumnText4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertBodytext3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonAdd4 = New System.Windows.Forms.Button
        Me.ButtonDelete4 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.OffertBodytext4DataGridView = New System.Windows.Forms.DataGridView
        Me.ColumnText5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertBodytext4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonAdd5 = New System.Windows.Forms.Button
        Me.ButtonDelete5 = New System.Windows.Forms.Button
        Me.OffertDetailsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.OffertDetailsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OffertDetailsTableAdapter = New MyBusiness.DataSet_Store_OffertDetailsTableAdapters.OffertDetailsTableAdapter
        Me.OffertTableAdapterManager = New MyBusiness.DataSet_Store_OffertDetailsTableAdapters.TableAdapterManager
        Me.StoreDataSetVAT = New MyBusiness.StoreDataSetVAT
        Me.VATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VATTableAdapter = New MyBusiness.StoreDataSetVATTableAdapters.VATTableAdapter
        Me.VATTableAdapterManager = New MyBusiness.StoreDataSetVATTableAdapters.TableAdapterManager
        Me.CustomersTableAdapter = New MyBusiness.StoreDataSetCustomersTableAdapters.CustomersTableAdapter
        Me.CustomersTableAdapterManager = New MyBusiness.StoreDataSetCustomersTableAdapters.TableAdapterManager
        Me.OffertIntroductionTableAdapter = New MyBusiness.DataSet_Store_OffertStandardTextTableAdapters.OffertIntroductionTableAdapter
        Me.OffertStandardTextTableAdapterManager = New MyBusiness.DataSet_Store_OffertStandardTextTableAdapters.TableAdapterManager
        Me.OffertBodytext1TableAdapter = New MyBusiness.DataSet_Store_OffertStandardTextTableAdapters.OffertBodytext1TableAdapter
        Me.OffertBodytext2TableAdapter = New MyBusiness.DataSet_Store_OffertStandardTextTableAdapters.OffertBodytext2TableAdapter
        Me.OffertBodytext3TableAdapter = New MyBusiness.DataSet_Store_OffertStandardTextTableAdapters.OffertBodytext3TableAdapter
        Me.OffertBodytext4TableAdapter = New MyBusiness.DataSet_Store_OffertStandardTextTableAdapters.OffertBodytext4TableAdapter
        Me.OffertBodytext5TableAdapter = New MyBusiness.DataSet_Store_OffertStandardTextTableAdapters.OffertBodytext5TableAdapter
        Me.ProcessCalculator = New System.Diagnostics.Process
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OleDbConnectionStore = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommandStore = New System.Data.OleDb.OleDbCommand
        Me.ToolStrip1.SuspendLayout()
        Me.TabControlOffert.SuspendLayout()
        Me.Positions.SuspendLayout()
        CType(Me.OffertDetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffertDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Store_OffertDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.Customer.SuspendLayout()
        Me.ToolStripCustomer.SuspendLayout()
        Me.GroupBoxCustomer.SuspendLayout()
        Me.GroupBoxCustomerList.SuspendLayout()
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPayment.SuspendLayout()
        CType(Me.PayDaysNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StandardText.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.OffertBodytext2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffertBodytext2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Store_OffertStandardText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.OffertBodytext1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffertBodytext1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.OffertIntroductionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffertIntroductionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.OffertBodytext5DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffertBodytext5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.OffertBodytext3DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffertBodytext3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.OffertBodytext4DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffertBodytext4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffertDetailsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OffertDetailsBindingNavigator.SuspendLayout()
        CType(Me.StoreDataSetVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator11, Me.LabelPositionen, Me.ToolStripSeparator1, Me.LabelTotal, Me.ToolStripSeparator3, Me.ButtonCalc, Me.ToolStripSeparator13, Me.ButtonMemo, Me.ToolStripSeparator17, Me.ButtonOffertPreview, Me.ToolStripSeparator2, Me.ButtonClose, Me.ToolStripSeparator12})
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
        'ButtonOffertPreview
        '
        Me.ButtonOffertPreview.AccessibleDescription = Nothing
        Me.ButtonOffertPreview.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonOffertPreview, "ButtonOffertPreview")
        Me.ButtonOffertPreview.BackgroundImage = Nothing
        Me.ButtonOffertPreview.Image = My.Resources.Resources.sc_printpreview
        Me.ButtonOffertPreview.Name = "ButtonOffertPreview"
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
        'TabControlOffert
        '
        Me.TabControlOffert.AccessibleDescription = Nothing
        Me.TabControlOffert.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControlOffert, "TabControlOffert")
        Me.TabControlOffert.BackgroundImage = Nothing
        Me.TabControlOffert.Controls.Add(Me.Positions)
        Me.TabControlOffert.Controls.Add(Me.Customer)
        Me.TabControlOffert.Controls.Add(Me.StandardText)
        Me.TabControlOffert.Font = Nothing
        Me.TabControlOffert.Name = "TabControlOffert"
        Me.TabControlOffert.SelectedIndex = 0
        Me.TabControlOffert.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlOffert.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TabControlOffert, resources.GetString("TabControlOffert.ToolTip"))
        '
        'Positions
        '
        Me.Positions.AccessibleDescription = Nothing
        Me.Positions.AccessibleName = Nothing
        resources.ApplyResources(Me.Positions, "Positions")
        Me.Positions.BackgroundImage = Nothing
        Me.Positions.Controls.Add(Me.OffertDetailsDataGridView)
        Me.Positions.Controls.Add(Me.ToolStrip2)
        Me.Positions.Font = Nothing
        Me.Positions.Name = "Positions"
        Me.ToolTip1.SetToolTip(Me.Positions, resources.GetString("Positions.ToolTip"))
        Me.Positions.UseVisualStyleBackColor = True
        '
        'OffertDetailsDataGridView
        '
        Me.OffertDetailsDataGridView.AccessibleDescription = Nothing
        Me.OffertDetailsDataGridView.AccessibleName = Nothing
        Me.OffertDetailsDataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.OffertDetailsDataGridView, "OffertDetailsDataGridView")
        Me.OffertDetailsDataGridView.AutoGenerateColumns = False
        Me.OffertDetailsDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.OffertDetailsDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.OffertDetailsDataGridView.BackgroundImage = Nothing
        Me.OffertDetailsDataGridView.CausesValidation = False
        Me.OffertDetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.OffertDetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Quantity, Me.Units, Me.DataGridViewTextBoxColumn1, Me.PositionNo, Me.OrderNo, Me.OrderNoText, Me.UnitWeight, Me.TotalWeight, Me.ProductNo, Me.Description, Me.ProductNoText, Me.Price, Me.DiscountRate, Me.DiscountAmount, Me.DiscountPriceNet, Me.TotalPriceNet, Me.TaxID, Me.TaxPercent, Me.TaxAmount, Me.TotalPriceGross, Me.StockReduced, Me.StockReducedDate})
        Me.OffertDetailsDataGridView.DataSource = Me.OffertDetailsBindingSource
        Me.OffertDetailsDataGridView.Font = Nothing
        Me.OffertDetailsDataGridView.MultiSelect = False
        Me.OffertDetailsDataGridView.Name = "OffertDetailsDataGridView"
        Me.OffertDetailsDataGridView.RowHeadersVisible = False
        Me.ToolTip1.SetToolTip(Me.OffertDetailsDataGridView, resources.GetString("OffertDetailsDataGridView.ToolTip"))
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "Quantity"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Quantity.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Quantity, "Quantity")
        Me.Quantity.MaxInputLength = 10
        Me.Quantity.Name = "Quantity"
        '
        'Units
        '
        Me.Units.DataPropertyName = "Units"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Units.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Units, "Units")
        Me.Units.MaxInputLength = 10
        Me.Units.Name = "Units"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "AutoID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'PositionNo
        '
        Me.PositionNo.DataPropertyName = "PositionNo"
        resources.ApplyResources(Me.PositionNo, "PositionNo")
        Me.PositionNo.Name = "PositionNo"
        '
        'OrderNo
        '
        Me.OrderNo.DataPropertyName = "OrderNo"
        resources.ApplyResources(Me.OrderNo, "OrderNo")
        Me.OrderNo.Name = "OrderNo"
        '
        'OrderNoText
        '
        Me.OrderNoText.DataPropertyName = "OrderNoText"
        resources.ApplyResources(Me.OrderNoText, "OrderNoText")
        Me.OrderNoText.Name = "OrderNoText"
        '
        'UnitWeight
        '
        Me.UnitWeight.DataPropertyName = "UnitWeight"
        resources.ApplyResources(Me.UnitWeight, "UnitWeight")
        Me.UnitWeight.Name = "UnitWeight"
        '
        'TotalWeight
        '
        Me.TotalWeight.DataPropertyName = "TotalWeight"
        resources.ApplyResources(Me.TotalWeight, "TotalWeight")
        Me.TotalWeight.Name = "TotalWeight"
        '
        'ProductNo
        '
        Me.ProductNo.DataPropertyName = "ProductNo"
        resources.ApplyResources(Me.ProductNo, "ProductNo")
        Me.ProductNo.Name = "ProductNo"
        '
        'Description
        '
        Me.Description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Description.DataPropertyName = "Description"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Description.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Description, "Description")
        Me.Description.MaxInputLength = 250
        Me.Description.Name = "Description"
        '
        'ProductNoText
        '
        Me.ProductNoText.DataPropertyName = "ProductNoText"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ProductNoText.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.ProductNoText, "ProductNoText")
        Me.ProductNoText.Name = "ProductNoText"
        '
        'Price
        '
        Me.Price.DataPropertyName = "PriceNet"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Price.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Price, "Price")
        Me.Price.MaxInputLength = 15
        Me.Price.Name = "Price"
        '
        'DiscountRate
        '
        Me.DiscountRate.DataPropertyName = "DiscountRate"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DiscountRate.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.DiscountRate, "DiscountRate")
        Me.DiscountRate.MaxInputLength = 4
        Me.DiscountRate.Name = "DiscountRate"
        '
        'DiscountAmount
        '
        Me.DiscountAmount.DataPropertyName = "DiscountAmount"
        resources.ApplyResources(Me.DiscountAmount, "DiscountAmount")
        Me.DiscountAmount.Name = "DiscountAmount"
        '
        'DiscountPriceNet
        '
        Me.DiscountPriceNet.DataPropertyName = "DiscountPriceNet"
        resources.ApplyResources(Me.DiscountPriceNet, "DiscountPriceNet")
        Me.DiscountPriceNet.Name = "DiscountPriceNet"
        '
        'TotalPriceNet
        '
        Me.TotalPriceNet.DataPropertyName = "TotalPriceNet"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.TotalPriceNet.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.TotalPriceNet, "TotalPriceNet")
        Me.TotalPriceNet.MaxInputLength = 15
        Me.TotalPriceNet.Name = "TotalPriceNet"
        Me.TotalPriceNet.ReadOnly = True
        '
        'TaxID
        '
        Me.TaxID.DataPropertyName = "TaxID"
        resources.ApplyResources(Me.TaxID, "TaxID")
        Me.TaxID.Name = "TaxID"
        '
        'TaxPercent
        '
        Me.TaxPercent.DataPropertyName = "TaxRate"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TaxPercent.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.TaxPercent, "TaxPercent")
        Me.TaxPercent.MaxInputLength = 8
        Me.TaxPercent.Name = "TaxPercent"
        Me.TaxPercent.ReadOnly = True
        '
        'TaxAmount
        '
        Me.TaxAmount.DataPropertyName = "TaxAmount"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.TaxAmount.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.TaxAmount, "TaxAmount")
        Me.TaxAmount.MaxInputLength = 15
        Me.TaxAmount.Name = "TaxAmount"
        Me.TaxAmount.ReadOnly = True
        '
        'TotalPriceGross
        '
        Me.TotalPriceGross.DataPropertyName = "TotalPriceGross"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.TotalPriceGross.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.TotalPriceGross, "TotalPriceGross")
        Me.TotalPriceGross.MaxInputLength = 15
        Me.TotalPriceGross.Name = "TotalPriceGross"
        Me.TotalPriceGross.ReadOnly = True
        '
        'StockReduced
        '
        Me.StockReduced.DataPropertyName = "StockReduced"
        resources.ApplyResources(Me.StockReduced, "StockReduced")
        Me.StockReduced.Name = "StockReduced"
        '
        'StockReducedDate
        '
        Me.StockReducedDate.DataPropertyName = "StockReducedDate"
        resources.ApplyResources(Me.StockReducedDate, "StockReducedDate")
        Me.StockReducedDate.Name = "StockReducedDate"
        '
        'OffertDetailsBindingSource
        '
        Me.OffertDetailsBindingSource.DataMember = "OffertDetails"
        Me.OffertDetailsBindingSource.DataSource = Me.DataSet_Store_OffertDetails
        '
        'DataSet_Store_OffertDetails
        '
        Me.DataSet_Store_OffertDetails.DataSetName = "DataSet_Store_OffertDetails"
        Me.DataSet_Store_OffertDetails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AccessibleDescription = Nothing
        Me.ToolStrip2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStrip2.Font = Nothing
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator5, Me.ButtonDelete, Me.ToolStripSeparator6, Me.ButtonNewEmptyLine, Me.ToolStripSeparator4, Me.ButtonNewArticle, Me.ToolStripSeparator7, Me.ButtonOffertPreview1, Me.ToolStripSeparator10, Me.LabelTaxRate, Me.ComboBoxVATPercent})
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
        'ButtonOffertPreview1
        '
        Me.ButtonOffertPreview1.AccessibleDescription = Nothing
        Me.ButtonOffertPreview1.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonOffertPreview1, "ButtonOffertPreview1")
        Me.ButtonOffertPreview1.BackgroundImage = Nothing
        Me.ButtonOffertPreview1.Image = My.Resources.Resources.sc_printpreview
        Me.ButtonOffertPreview1.Name = "ButtonOffertPreview1"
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
        'Customer
        '
        Me.Customer.AccessibleDescription = Nothing
        Me.Customer.AccessibleName = Nothing
        resources.ApplyResources(Me.Customer, "Customer")
        Me.Customer.BackgroundImage = Nothing
        Me.Customer.Controls.Add(Me.ToolStripCustomer)
        Me.Customer.Controls.Add(Me.GroupBoxCustomer)
        Me.Customer.Controls.Add(Me.GroupBoxCustomerList)
        Me.Customer.Controls.Add(Me.GroupBoxPayment)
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
        Me.ToolStripCustomer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator15, Me.LabelSearch, Me.ComboBoxSearch, Me.ButtonAccept, Me.ToolStripSeparator9, Me.ButtonDeleteCustomer, Me.ToolStripSeparator8, Me.ToolStripDropDownButton1, Me.ToolStripSeparator14, Me.ButtonOffertCustomer, Me.ToolStripSeparator16})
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
        Me.ShowCustomerListToolStripMenuItem.Checked = My.MySettings.Default.ShowOfferCustomerList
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
        'ButtonOffertCustomer
        '
        Me.ButtonOffertCustomer.AccessibleDescription = Nothing
        Me.ButtonOffertCustomer.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonOffertCustomer, "ButtonOffertCustomer")
        Me.ButtonOffertCustomer.BackgroundImage = Nothing
        Me.ButtonOffertCustomer.Image = My.Resources.Resources.sc_printpreview
        Me.ButtonOffertCustomer.Name = "ButtonOffertCustomer"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.AccessibleDescription = Nothing
        Me.ToolStripSeparator16.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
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
        Me.CustomersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerNo, Me.CustCompName, Me.GivenNameDataGridViewTextBoxColumn, Me.FamilyNameDataGridViewTextBoxColumn, Me.PostCodeDataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.CountryDataGridViewTextBoxColumn})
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CustomerNo.DefaultCellStyle = DataGridViewCellStyle3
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
        'PostCodeDataGridViewTextBoxColumn
        '
        Me.PostCodeDataGridViewTextBoxColumn.DataPropertyName = "PostCode"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PostCodeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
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
        Me.StandardText.Controls.Add(Me.CheckBoxText5)
        Me.StandardText.Controls.Add(Me.CheckBoxText4)
        Me.StandardText.Controls.Add(Me.CheckBoxText2)
        Me.StandardText.Controls.Add(Me.CheckBoxText3)
        Me.StandardText.Controls.Add(Me.CheckBoxText1)
        Me.StandardText.Controls.Add(Me.CheckBoxText6)
        Me.StandardText.Controls.Add(Me.TextBox1)
        Me.StandardText.Controls.Add(Me.GroupBox3)
        Me.StandardText.Controls.Add(Me.GroupBox2)
        Me.StandardText.Controls.Add(Me.GroupBox1)
        Me.StandardText.Controls.Add(Me.GroupBox6)
        Me.StandardText.Controls.Add(Me.GroupBox4)
        Me.StandardText.Controls.Add(Me.GroupBox5)
        Me.StandardText.Font = Nothing
        Me.StandardText.Name = "StandardText"
        Me.ToolTip1.SetToolTip(Me.StandardText, resources.GetString("StandardText.ToolTip"))
        Me.StandardText.UseVisualStyleBackColor = True
        '
        'CheckBoxText5
        '
        Me.CheckBoxText5.AccessibleDescription = Nothing
        Me.CheckBoxText5.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxText5, "CheckBoxText5")
        Me.CheckBoxText5.BackgroundImage = Nothing
        Me.CheckBoxText5.Checked = My.MySettings.Default.UseOffertSText5
        Me.CheckBoxText5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxText5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseOffertSText5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxText5.Font = Nothing
        Me.CheckBoxText5.Name = "CheckBoxText5"
        Me.ToolTip1.SetToolTip(Me.CheckBoxText5, resources.GetString("CheckBoxText5.ToolTip"))
        Me.CheckBoxText5.UseVisualStyleBackColor = True
        '
        'CheckBoxText4
        '
        Me.CheckBoxText4.AccessibleDescription = Nothing
        Me.CheckBoxText4.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxText4, "CheckBoxText4")
        Me.CheckBoxText4.BackgroundImage = Nothing
        Me.CheckBoxText4.Checked = My.MySettings.Default.UseOffertSText4
        Me.CheckBoxText4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxText4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseOffertSText4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxText4.Font = Nothing
        Me.CheckBoxText4.Name = "CheckBoxText4"
        Me.ToolTip1.SetToolTip(Me.CheckBoxText4, resources.GetString("CheckBoxText4.ToolTip"))
        Me.CheckBoxText4.UseVisualStyleBackColor = True
        '
        'CheckBoxText2
        '
        Me.CheckBoxText2.AccessibleDescription = Nothing
        Me.CheckBoxText2.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxText2, "CheckBoxText2")
        Me.CheckBoxText2.BackgroundImage = Nothing
        Me.CheckBoxText2.Checked = My.MySettings.Default.UseOffertSText2
        Me.CheckBoxText2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxText2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseOffertSText2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxText2.Font = Nothing
        Me.CheckBoxText2.Name = "CheckBoxText2"
        Me.ToolTip1.SetToolTip(Me.CheckBoxText2, resources.GetString("CheckBoxText2.ToolTip"))
        Me.CheckBoxText2.UseVisualStyleBackColor = True
        '
        'CheckBoxText3
        '
        Me.CheckBoxText3.AccessibleDescription = Nothing
        Me.CheckBoxText3.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxText3, "CheckBoxText3")
        Me.CheckBoxText3.BackgroundImage = Nothing
        Me.CheckBoxText3.Checked = My.MySettings.Default.UseOffertSText3
        Me.CheckBoxText3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxText3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseOffertSText3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxText3.Font = Nothing
        Me.CheckBoxText3.Name = "CheckBoxText3"
        Me.ToolTip1.SetToolTip(Me.CheckBoxText3, resources.GetString("CheckBoxText3.ToolTip"))
        Me.CheckBoxText3.UseVisualStyleBackColor = True
        '
        'CheckBoxText1
        '
        Me.CheckBoxText1.AccessibleDescription = Nothing
        Me.CheckBoxText1.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxText1, "CheckBoxText1")
        Me.CheckBoxText1.BackgroundImage = Nothing
        Me.CheckBoxText1.Checked = My.MySettings.Default.UseOffertSText1
        Me.CheckBoxText1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxText1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseOffertSText1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxText1.Font = Nothing
        Me.CheckBoxText1.Name = "CheckBoxText1"
        Me.ToolTip1.SetToolTip(Me.CheckBoxText1, resources.GetString("CheckBoxText1.ToolTip"))
        Me.CheckBoxText1.UseVisualStyleBackColor = True
        '
        'CheckBoxText6
        '
        Me.CheckBoxText6.AccessibleDescription = Nothing
        Me.CheckBoxText6.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxText6, "CheckBoxText6")
        Me.CheckBoxText6.BackgroundImage = Nothing
        Me.CheckBoxText6.Checked = My.MySettings.Default.UseOffertSText6
        Me.CheckBoxText6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxText6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseOffertSText6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxText6.Font = Nothing
        Me.CheckBoxText6.Name = "CheckBoxText6"
        Me.ToolTip1.SetToolTip(Me.CheckBoxText6, resources.GetString("CheckBoxText6.ToolTip"))
        Me.CheckBoxText6.UseVisualStyleBackColor = True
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
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = Nothing
        Me.GroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.BackgroundImage = Nothing
        Me.GroupBox3.Controls.Add(Me.OffertBodytext2DataGridView)
        Me.GroupBox3.Controls.Add(Me.ButtonAdd3)
        Me.GroupBox3.Controls.Add(Me.ButtonDelete3)
        Me.GroupBox3.Font = Nothing
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'OffertBodytext2DataGridView
        '
        Me.OffertBodytext2DataGridView.AccessibleDescription = Nothing
        Me.OffertBodytext2DataGridView.AccessibleName = Nothing
        Me.OffertBodytext2DataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.OffertBodytext2DataGridView, "OffertBodytext2DataGridView")
        Me.OffertBodytext2DataGridView.AutoGenerateColumns = False
        Me.OffertBodytext2DataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.OffertBodytext2DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.OffertBodytext2DataGridView.BackgroundImage = Nothing
        Me.OffertBodytext2DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OffertBodytext2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OffertBodytext2DataGridView.ColumnHeadersVisible = False
        Me.OffertBodytext2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnText3})
        Me.OffertBodytext2DataGridView.DataSource = Me.OffertBodytext2BindingSource
        Me.OffertBodytext2DataGridView.Font = Nothing
        Me.OffertBodytext2DataGridView.MultiSelect = False
        Me.OffertBodytext2DataGridView.Name = "OffertBodytext2DataGridView"
        Me.OffertBodytext2DataGridView.RowHeadersVisible = False
        Me.OffertBodytext2DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OffertBodytext2DataGridView.ShowRowErrors = False
        Me.OffertBodytext2DataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OffertBodytext2DataGridView, resources.GetString("OffertBodytext2DataGridView.ToolTip"))
        '
        'ColumnText3
        '
        Me.ColumnText3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnText3.DataPropertyName = "Text1"
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnText3.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.ColumnText3, "ColumnText3")
        Me.ColumnText3.MaxInputLength = 250
        Me.ColumnText3.Name = "ColumnText3"
        Me.ColumnText3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OffertBodytext2BindingSource
        '
        Me.OffertBodytext2BindingSource.DataMember = "OffertBodytext2"
        Me.OffertBodytext2BindingSource.DataSource = Me.DataSet_Store_OffertStandardText
        '
        'DataSet_Store_OffertStandardText
        '
        Me.DataSet_Store_OffertStandardText.DataSetName = "DataSet_Store_OffertStandardText"
        Me.DataSet_Store_OffertStandardText.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.OffertBodytext1DataGridView)
        Me.GroupBox2.Controls.Add(Me.ButtonDelete2)
        Me.GroupBox2.Controls.Add(Me.ButtonAdd2)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'OffertBodytext1DataGridView
        '
        Me.OffertBodytext1DataGridView.AccessibleDescription = Nothing
        Me.OffertBodytext1DataGridView.AccessibleName = Nothing
        Me.OffertBodytext1DataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.OffertBodytext1DataGridView, "OffertBodytext1DataGridView")
        Me.OffertBodytext1DataGridView.AutoGenerateColumns = False
        Me.OffertBodytext1DataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.OffertBodytext1DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.OffertBodytext1DataGridView.BackgroundImage = Nothing
        Me.OffertBodytext1DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OffertBodytext1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OffertBodytext1DataGridView.ColumnHeadersVisible = False
        Me.OffertBodytext1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnText2})
        Me.OffertBodytext1DataGridView.DataSource = Me.OffertBodytext1BindingSource
        Me.OffertBodytext1DataGridView.Font = Nothing
        Me.OffertBodytext1DataGridView.MultiSelect = False
        Me.OffertBodytext1DataGridView.Name = "OffertBodytext1DataGridView"
        Me.OffertBodytext1DataGridView.RowHeadersVisible = False
        Me.OffertBodytext1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OffertBodytext1DataGridView.ShowRowErrors = False
        Me.OffertBodytext1DataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OffertBodytext1DataGridView, resources.GetString("OffertBodytext1DataGridView.ToolTip"))
        '
        'ColumnText2
        '
        Me.ColumnText2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnText2.DataPropertyName = "Text1"
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnText2.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.ColumnText2, "ColumnText2")
        Me.ColumnText2.MaxInputLength = 250
        Me.ColumnText2.Name = "ColumnText2"
        Me.ColumnText2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OffertBodytext1BindingSource
        '
        Me.OffertBodytext1BindingSource.DataMember = "OffertBodytext1"
        Me.OffertBodytext1BindingSource.DataSource = Me.DataSet_Store_OffertStandardText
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
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.OffertIntroductionDataGridView)
        Me.GroupBox1.Controls.Add(Me.ButtonDelete1)
        Me.GroupBox1.Controls.Add(Me.ButtonAdd1)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'OffertIntroductionDataGridView
        '
        Me.OffertIntroductionDataGridView.AccessibleDescription = Nothing
        Me.OffertIntroductionDataGridView.AccessibleName = Nothing
        Me.OffertIntroductionDataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.OffertIntroductionDataGridView, "OffertIntroductionDataGridView")
        Me.OffertIntroductionDataGridView.AutoGenerateColumns = False
        Me.OffertIntroductionDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.OffertIntroductionDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.OffertIntroductionDataGridView.BackgroundImage = Nothing
        Me.OffertIntroductionDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OffertIntroductionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OffertIntroductionDataGridView.ColumnHeadersVisible = False
        Me.OffertIntroductionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Introduction})
        Me.OffertIntroductionDataGridView.DataSource = Me.OffertIntroductionBindingSource
        Me.OffertIntroductionDataGridView.Font = Nothing
        Me.OffertIntroductionDataGridView.MultiSelect = False
        Me.OffertIntroductionDataGridView.Name = "OffertIntroductionDataGridView"
        Me.OffertIntroductionDataGridView.RowHeadersVisible = False
        Me.OffertIntroductionDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OffertIntroductionDataGridView.ShowRowErrors = False
        Me.OffertIntroductionDataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OffertIntroductionDataGridView, resources.GetString("OffertIntroductionDataGridView.ToolTip"))
        '
        'Introduction
        '
        Me.Introduction.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Introduction.DataPropertyName = "Text1"
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Introduction.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.Introduction, "Introduction")
        Me.Introduction.MaxInputLength = 250
        Me.Introduction.Name = "Introduction"
        Me.Introduction.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OffertIntroductionBindingSource
        '
        Me.OffertIntroductionBindingSource.DataMember = "OffertIntroduction"
        Me.OffertIntroductionBindingSource.DataSource = Me.DataSet_Store_OffertStandardText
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
        'GroupBox6
        '
        Me.GroupBox6.AccessibleDescription = Nothing
        Me.GroupBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.BackgroundImage = Nothing
        Me.GroupBox6.Controls.Add(Me.OffertBodytext5DataGridView)
        Me.GroupBox6.Controls.Add(Me.ButtonDelete6)
        Me.GroupBox6.Controls.Add(Me.ButtonAdd6)
        Me.GroupBox6.Font = Nothing
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        '
        'OffertBodytext5DataGridView
        '
        Me.OffertBodytext5DataGridView.AccessibleDescription = Nothing
        Me.OffertBodytext5DataGridView.AccessibleName = Nothing
        Me.OffertBodytext5DataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.OffertBodytext5DataGridView, "OffertBodytext5DataGridView")
        Me.OffertBodytext5DataGridView.AutoGenerateColumns = False
        Me.OffertBodytext5DataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.OffertBodytext5DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.OffertBodytext5DataGridView.BackgroundImage = Nothing
        Me.OffertBodytext5DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OffertBodytext5DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OffertBodytext5DataGridView.ColumnHeadersVisible = False
        Me.OffertBodytext5DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnText6})
        Me.OffertBodytext5DataGridView.DataSource = Me.OffertBodytext5BindingSource
        Me.OffertBodytext5DataGridView.Font = Nothing
        Me.OffertBodytext5DataGridView.MultiSelect = False
        Me.OffertBodytext5DataGridView.Name = "OffertBodytext5DataGridView"
        Me.OffertBodytext5DataGridView.RowHeadersVisible = False
        Me.OffertBodytext5DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OffertBodytext5DataGridView.ShowRowErrors = False
        Me.OffertBodytext5DataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OffertBodytext5DataGridView, resources.GetString("OffertBodytext5DataGridView.ToolTip"))
        '
        'ColumnText6
        '
        Me.ColumnText6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnText6.DataPropertyName = "Text1"
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnText6.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.ColumnText6, "ColumnText6")
        Me.ColumnText6.MaxInputLength = 250
        Me.ColumnText6.Name = "ColumnText6"
        Me.ColumnText6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OffertBodytext5BindingSource
        '
        Me.OffertBodytext5BindingSource.DataMember = "OffertBodytext5"
        Me.OffertBodytext5BindingSource.DataSource = Me.DataSet_Store_OffertStandardText
        '
        'ButtonDelete6
        '
        Me.ButtonDelete6.AccessibleDescription = Nothing
        Me.ButtonDelete6.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete6, "ButtonDelete6")
        Me.ButtonDelete6.BackgroundImage = Nothing
        Me.ButtonDelete6.Font = Nothing
        Me.ButtonDelete6.Name = "ButtonDelete6"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete6, resources.GetString("ButtonDelete6.ToolTip"))
        Me.ButtonDelete6.UseVisualStyleBackColor = True
        '
        'ButtonAdd6
        '
        Me.ButtonAdd6.AccessibleDescription = Nothing
        Me.ButtonAdd6.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAdd6, "ButtonAdd6")
        Me.ButtonAdd6.BackgroundImage = Nothing
        Me.ButtonAdd6.Font = Nothing
        Me.ButtonAdd6.Name = "ButtonAdd6"
        Me.ToolTip1.SetToolTip(Me.ButtonAdd6, resources.GetString("ButtonAdd6.ToolTip"))
        Me.ButtonAdd6.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = Nothing
        Me.GroupBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.BackgroundImage = Nothing
        Me.GroupBox4.Controls.Add(Me.OffertBodytext3DataGridView)
        Me.GroupBox4.Controls.Add(Me.ButtonAdd4)
        Me.GroupBox4.Controls.Add(Me.ButtonDelete4)
        Me.GroupBox4.Font = Nothing
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        '
        'OffertBodytext3DataGridView
        '
        Me.OffertBodytext3DataGridView.AccessibleDescription = Nothing
        Me.OffertBodytext3DataGridView.AccessibleName = Nothing
        Me.OffertBodytext3DataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.OffertBodytext3DataGridView, "OffertBodytext3DataGridView")
        Me.OffertBodytext3DataGridView.AutoGenerateColumns = False
        Me.OffertBodytext3DataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.OffertBodytext3DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.OffertBodytext3DataGridView.BackgroundImage = Nothing
        Me.OffertBodytext3DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OffertBodytext3DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OffertBodytext3DataGridView.ColumnHeadersVisible = False
        Me.OffertBodytext3DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnText4})
        Me.OffertBodytext3DataGridView.DataSource = Me.OffertBodytext3BindingSource
        Me.OffertBodytext3DataGridView.Font = Nothing
        Me.OffertBodytext3DataGridView.MultiSelect = False
        Me.OffertBodytext3DataGridView.Name = "OffertBodytext3DataGridView"
        Me.OffertBodytext3DataGridView.RowHeadersVisible = False
        Me.OffertBodytext3DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OffertBodytext3DataGridView.ShowRowErrors = False
        Me.OffertBodytext3DataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OffertBodytext3DataGridView, resources.GetString("OffertBodytext3DataGridView.ToolTip"))
        '
        'ColumnText4
        '
        Me.ColumnText4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnText4.DataPropertyName = "Text1"
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnText4.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.ColumnText4, "ColumnText4")
        Me.ColumnText4.MaxInputLength = 250
        Me.ColumnText4.Name = "ColumnText4"
        Me.ColumnText4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OffertBodytext3BindingSource
        '
        Me.OffertBodytext3BindingSource.DataMember = "OffertBodytext3"
        Me.OffertBodytext3BindingSource.DataSource = Me.DataSet_Store_OffertStandardText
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
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = Nothing
        Me.GroupBox5.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.BackgroundImage = Nothing
        Me.GroupBox5.Controls.Add(Me.OffertBodytext4DataGridView)
        Me.GroupBox5.Controls.Add(Me.ButtonAdd5)
        Me.GroupBox5.Controls.Add(Me.ButtonDelete5)
        Me.GroupBox5.Font = Nothing
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox5, resources.GetString("GroupBox5.ToolTip"))
        '
        'OffertBodytext4DataGridView
        '
        Me.OffertBodytext4DataGridView.AccessibleDescription = Nothing
        Me.OffertBodytext4DataGridView.AccessibleName = Nothing
        Me.OffertBodytext4DataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.OffertBodytext4DataGridView, "OffertBodytext4DataGridView")
        Me.OffertBodytext4DataGridView.AutoGenerateColumns = False
        Me.OffertBodytext4DataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.OffertBodytext4DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.OffertBodytext4DataGridView.BackgroundImage = Nothing
        Me.OffertBodytext4DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OffertBodytext4DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OffertBodytext4DataGridView.ColumnHeadersVisible = False
        Me.OffertBodytext4DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnText5})
        Me.OffertBodytext4DataGridView.DataSource = Me.OffertBodytext4BindingSource
        Me.OffertBodytext4DataGridView.Font = Nothing
        Me.OffertBodytext4DataGridView.MultiSelect = False
        Me.OffertBodytext4DataGridView.Name = "OffertBodytext4DataGridView"
        Me.OffertBodytext4DataGridView.RowHeadersVisible = False
        Me.OffertBodytext4DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OffertBodytext4DataGridView.ShowRowErrors = False
        Me.OffertBodytext4DataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OffertBodytext4DataGridView, resources.GetString("OffertBodytext4DataGridView.ToolTip"))
        '
        'ColumnText5
        '
        Me.ColumnText5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnText5.DataPropertyName = "Text1"
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.GreenYellow
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnText5.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.ColumnText5, "ColumnText5")
        Me.ColumnText5.MaxInputLength = 250
        Me.ColumnText5.Name = "ColumnText5"
        Me.ColumnText5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OffertBodytext4BindingSource
        '
        Me.OffertBodytext4BindingSource.DataMember = "OffertBodytext4"
        Me.OffertBodytext4BindingSource.DataSource = Me.DataSet_Store_OffertStandardText
        '
        'ButtonAdd5
        '
        Me.ButtonAdd5.AccessibleDescription = Nothing
        Me.ButtonAdd5.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAdd5, "ButtonAdd5")
        Me.ButtonAdd5.BackgroundImage = Nothing
        Me.ButtonAdd5.Font = Nothing
        Me.ButtonAdd5.Name = "ButtonAdd5"
        Me.ToolTip1.SetToolTip(Me.ButtonAdd5, resources.GetString("ButtonAdd5.ToolTip"))
        Me.ButtonAdd5.UseVisualStyleBackColor = True
        '
        'ButtonDelete5
        '
        Me.ButtonDelete5.AccessibleDescription = Nothing
        Me.ButtonDelete5.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete5, "ButtonDelete5")
        Me.ButtonDelete5.BackgroundImage = Nothing
        Me.ButtonDelete5.Font = Nothing
        Me.ButtonDelete5.Name = "ButtonDelete5"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete5, resources.GetString("ButtonDelete5.ToolTip"))
        Me.ButtonDelete5.UseVisualStyleBackColor = True
        '
        'OffertDetailsBindingNavigator
        '
        Me.OffertDetailsBindingNavigator.AccessibleDescription = Nothing
        Me.OffertDetailsBindingNavigator.AccessibleName = Nothing
        Me.OffertDetailsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.OffertDetailsBindingNavigator, "OffertDetailsBindingNavigator")
        Me.OffertDetailsBindingNavigator.BackgroundImage = Nothing
        Me.OffertDetailsBindingNavigator.BindingSource = Me.OffertDetailsBindingSource
        Me.OffertDetailsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OffertDetailsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OffertDetailsBindingNavigator.Font = Nothing
        Me.OffertDetailsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OffertDetailsBindingNavigatorSaveItem})
        Me.OffertDetailsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OffertDetailsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OffertDetailsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OffertDetailsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OffertDetailsBindingNavigator.Name = "OffertDetailsBindingNavigator"
        Me.OffertDetailsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ToolTip1.SetToolTip(Me.OffertDetailsBindingNavigator, resources.GetString("OffertDetailsBindingNavigator.ToolTip"))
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
        'OffertDetailsBindingNavigatorSaveItem
        '
        Me.OffertDetailsBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.OffertDetailsBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OffertDetailsBindingNavigatorSaveItem, "OffertDetailsBindingNavigatorSaveItem")
        Me.OffertDetailsBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.OffertDetailsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OffertDetailsBindingNavigatorSaveItem.Name = "OffertDetailsBindingNavigatorSaveItem"
        '
        'OffertDetailsTableAdapter
        '
        Me.OffertDetailsTableAdapter.ClearBeforeFill = True
        '
        'OffertTableAdapterManager
        '
        Me.OffertTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.OffertTableAdapterManager.OffertDetailsTableAdapter = Me.OffertDetailsTableAdapter
        Me.OffertTableAdapterManager.UpdateOrder = MyBusiness.DataSet_Store_OffertDetailsTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapterManager
        '
        Me.CustomersTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.CustomersTableAdapterManager.CustomersTableAdapter = Me.CustomersTableAdapter
        Me.CustomersTableAdapterManager.UpdateOrder = MyBusiness.StoreDataSetCustomersTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OffertIntroductionTableAdapter
        '
        Me.OffertIntroductionTableAdapter.ClearBeforeFill = True
        '
        'OffertStandardTextTableAdapterManager
        '
        Me.OffertStandardTextTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.OffertStandardTextTableAdapterManager.OffertBodytext1TableAdapter = Me.OffertBodytext1TableAdapter
        Me.OffertStandardTextTableAdapterManager.OffertBodytext2TableAdapter = Me.OffertBodytext2TableAdapter
        Me.OffertStandardTextTableAdapterManager.OffertBodytext3TableAdapter = Me.OffertBodytext3TableAdapter
        Me.OffertStandardTextTableAdapterManager.OffertBodytext4TableAdapter = Me.OffertBodytext4TableAdapter
        Me.OffertStandardTextTableAdapterManager.OffertBodytext5TableAdapter = Me.OffertBodytext5TableAdapter
        Me.OffertStandardTextTableAdapterManager.OffertIntroductionTableAdapter = Me.OffertIntroductionTableAdapter
        Me.OffertStandardTextTableAdapterManager.UpdateOrder = MyBusiness.DataSet_Store_OffertStandardTextTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OffertBodytext1TableAdapter
        '
        Me.OffertBodytext1TableAdapter.ClearBeforeFill = True
        '
        'OffertBodytext2TableAdapter
        '
        Me.OffertBodytext2TableAdapter.ClearBeforeFill = True
        '
        'OffertBodytext3TableAdapter
        '
        Me.OffertBodytext3TableAdapter.ClearBeforeFill = True
        '
        'OffertBodytext4TableAdapter
        '
        Me.OffertBodytext4TableAdapter.ClearBeforeFill = True
        '
        'OffertBodytext5TableAdapter
        '
        Me.OffertBodytext5TableAdapter.ClearBeforeFill = True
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
        'SaveFileDialog1
        '
        resources.ApplyResources(Me.SaveFileDialog1, "SaveFileDialog1")
        '
        'OleDbCommandStore
        '
        Me.OleDbCommandStore.Connection = Me.OleDbConnectionStore
        '
        'FormWriteOffert
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.OffertDetailsBindingNavigator)
        Me.Controls.Add(Me.TabControlOffert)
        Me.Controls.Add(Me.ToolStrip1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "WriteOfferLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = Nothing
        Me.Location = My.MySettings.Default.WriteOfferLocation
        Me.Name = "FormWriteOffert"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControlOffert.ResumeLayout(False)
        Me.Positions.ResumeLayout(False)
        Me.Positions.PerformLayout()
        CType(Me.OffertDetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffertDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Store_OffertDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Customer.ResumeLayout(False)
        Me.ToolStripCustomer.ResumeLayout(False)
        Me.ToolStripCustomer.PerformLayout()
        Me.GroupBoxCustomer.ResumeLayout(False)
        Me.GroupBoxCustomer.PerformLayout()
        Me.GroupBoxCustomerList.ResumeLayout(False)
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxPayment.ResumeLayout(False)
        Me.GroupBoxPayment.PerformLayout()
        CType(Me.PayDaysNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StandardText.ResumeLayout(False)
        Me.StandardText.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.OffertBodytext2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffertBodytext2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Store_OffertStandardText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.OffertBodytext1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffertBodytext1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.OffertIntroductionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffertIntroductionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.OffertBodytext5DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffertBodytext5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.OffertBodytext3DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffertBodytext3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.OffertBodytext4DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffertBodytext4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffertDetailsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OffertDetailsBindingNavigator.ResumeLayout(False)
        Me.OffertDetailsBindingNavigator.PerformLayout()
        CType(Me.StoreDataSetVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
