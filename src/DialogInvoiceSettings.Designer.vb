Partial Class DialogInvoiceSettings
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogInvoiceSettings))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.OK_Button = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TaxRates = New System.Windows.Forms.TabPage
        Me.GroupBoxTaxRates = New System.Windows.Forms.GroupBox
        Me.VATBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.VATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetVAT = New StoreDataSetVAT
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
        Me.VATBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.LabelNKStellen = New System.Windows.Forms.Label
        Me.VATDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumericUpDownTaxFormat = New System.Windows.Forms.NumericUpDown
        Me.TextBoxTaxName = New System.Windows.Forms.TextBox
        Me.LabelTaxName = New System.Windows.Forms.Label
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.InvoiceReport = New System.Windows.Forms.TabPage
        Me.GroupBoxInvoice = New System.Windows.Forms.GroupBox
        Me.LabelRelease = New System.Windows.Forms.Label
        Me.ButtonRelease = New System.Windows.Forms.Button
        Me.InvoiceList = New System.Windows.Forms.TabPage
        Me.GroupBoxShow = New System.Windows.Forms.GroupBox
        Me.CheckBoxShowUser = New System.Windows.Forms.CheckBox
        Me.CheckBoxOverdueIII = New System.Windows.Forms.CheckBox
        Me.CheckBoxOverdueII = New System.Windows.Forms.CheckBox
        Me.CheckBoxOverdueI = New System.Windows.Forms.CheckBox
        Me.CheckBoxtax1visible = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxtax0visible = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBoxAllowDelete = New System.Windows.Forms.CheckBox
        Me.InvoiceNumber = New System.Windows.Forms.TabPage
        Me.GroupBoxSystem = New System.Windows.Forms.GroupBox
        Me.LabelPrefix = New System.Windows.Forms.Label
        Me.INInvoiceTextBox = New System.Windows.Forms.TextBox
        Me.LabelIN = New System.Windows.Forms.Label
        Me.INDigitsNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetCompanyIN = New StoreDataSetCompanyIN
        Me.IND3TextBox = New System.Windows.Forms.TextBox
        Me.IND2TextBox = New System.Windows.Forms.TextBox
        Me.IND1TextBox = New System.Windows.Forms.TextBox
        Me.INumberTextBox = New System.Windows.Forms.TextBox
        Me.INPrefixTextBox = New System.Windows.Forms.TextBox
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.LabelNumber = New System.Windows.Forms.Label
        Me.DateTimePickerDay = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerMonth = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerYear = New System.Windows.Forms.DateTimePicker
        Me.TermsOfPayment = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBoxMethods = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxCashPaymentText = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ButtonRemoveMethod = New System.Windows.Forms.Button
        Me.ButtonAddMethod = New System.Windows.Forms.Button
        Me.PayMethodsDataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayMethodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetPayMethods = New StoreDataSetPayMethods
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBoxPayDays = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelPayable = New System.Windows.Forms.Label
        Me.LabelDays = New System.Windows.Forms.Label
        Me.Label3Reminder = New System.Windows.Forms.Label
        Me.NumericUpDownPayDays = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownReminder3 = New System.Windows.Forms.NumericUpDown
        Me.Label2Reminder = New System.Windows.Forms.Label
        Me.NumericUpDownReminder1 = New System.Windows.Forms.NumericUpDown
        Me.Label1Reminder = New System.Windows.Forms.Label
        Me.NumericUpDownReminder2 = New System.Windows.Forms.NumericUpDown
        Me.Colors = New System.Windows.Forms.TabPage
        Me.GroupBoxColors = New System.Windows.Forms.GroupBox
        Me.Label = New System.Windows.Forms.Label
        Me.ButtonLabel = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.LabelOverdue = New System.Windows.Forms.Label
        Me.LabelUnpaid = New System.Windows.Forms.Label
        Me.LabelPaid = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonPaid = New System.Windows.Forms.Button
        Me.ButtonOverdue = New System.Windows.Forms.Button
        Me.ButtonUnpaid = New System.Windows.Forms.Button
        Me.OpenFileDialogInvoice = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.VATTableAdapter = New MyBusiness.StoreDataSetVATTableAdapters.VATTableAdapter
        Me.StoreTableAdapterManager = New MyBusiness.StoreDataSetVATTableAdapters.TableAdapterManager
        Me.CompanyTableAdapter = New MyBusiness.StoreDataSetCompanyINTableAdapters.CompanyTableAdapter
        Me.CompanyTableAdapterManager = New MyBusiness.StoreDataSetCompanyINTableAdapters.TableAdapterManager
        Me.PayMethodsTableAdapter = New MyBusiness.StoreDataSetPayMethodsTableAdapters.PayMethodsTableAdapter
        Me.StoreTableAdapterManager2 = New MyBusiness.StoreDataSetPayMethodsTableAdapters.TableAdapterManager
        Me.TabControl1.SuspendLayout()
        Me.TaxRates.SuspendLayout()
        Me.GroupBoxTaxRates.SuspendLayout()
        CType(Me.VATBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VATBindingNavigator.SuspendLayout()
        CType(Me.VATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTaxFormat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoiceReport.SuspendLayout()
        Me.GroupBoxInvoice.SuspendLayout()
        Me.InvoiceList.SuspendLayout()
        Me.GroupBoxShow.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.InvoiceNumber.SuspendLayout()
        Me.GroupBoxSystem.SuspendLayout()
        CType(Me.INDigitsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetCompanyIN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TermsOfPayment.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBoxMethods.SuspendLayout()
        CType(Me.PayMethodsDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayMethodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetPayMethods, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBoxPayDays.SuspendLayout()
        CType(Me.NumericUpDownPayDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownReminder3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownReminder1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownReminder2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Colors.SuspendLayout()
        Me.GroupBoxColors.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.OK_Button.Font = Nothing
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OK_Button, resources.GetString("OK_Button.ToolTip"))
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TaxRates)
        Me.TabControl1.Controls.Add(Me.InvoiceReport)
        Me.TabControl1.Controls.Add(Me.InvoiceList)
        Me.TabControl1.Controls.Add(Me.InvoiceNumber)
        Me.TabControl1.Controls.Add(Me.TermsOfPayment)
        Me.TabControl1.Controls.Add(Me.Colors)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        '
        'TaxRates
        '
        Me.TaxRates.AccessibleDescription = Nothing
        Me.TaxRates.AccessibleName = Nothing
        resources.ApplyResources(Me.TaxRates, "TaxRates")
        Me.TaxRates.BackgroundImage = Nothing
        Me.TaxRates.Controls.Add(Me.GroupBoxTaxRates)
        Me.TaxRates.Font = Nothing
        Me.TaxRates.Name = "TaxRates"
        Me.ToolTip1.SetToolTip(Me.TaxRates, resources.GetString("TaxRates.ToolTip"))
        Me.TaxRates.UseVisualStyleBackColor = True
        '
        'GroupBoxTaxRates
        '
        Me.GroupBoxTaxRates.AccessibleDescription = Nothing
        Me.GroupBoxTaxRates.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxTaxRates, "GroupBoxTaxRates")
        Me.GroupBoxTaxRates.BackgroundImage = Nothing
        Me.GroupBoxTaxRates.Controls.Add(Me.VATBindingNavigator)
        Me.GroupBoxTaxRates.Controls.Add(Me.LabelNKStellen)
        Me.GroupBoxTaxRates.Controls.Add(Me.VATDataGridView)
        Me.GroupBoxTaxRates.Controls.Add(Me.NumericUpDownTaxFormat)
        Me.GroupBoxTaxRates.Controls.Add(Me.TextBoxTaxName)
        Me.GroupBoxTaxRates.Controls.Add(Me.LabelTaxName)
        Me.GroupBoxTaxRates.Controls.Add(Me.ButtonAdd)
        Me.GroupBoxTaxRates.Controls.Add(Me.ButtonDelete)
        Me.GroupBoxTaxRates.Font = Nothing
        Me.GroupBoxTaxRates.Name = "GroupBoxTaxRates"
        Me.GroupBoxTaxRates.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxTaxRates, resources.GetString("GroupBoxTaxRates.ToolTip"))
        '
        'VATBindingNavigator
        '
        Me.VATBindingNavigator.AccessibleDescription = Nothing
        Me.VATBindingNavigator.AccessibleName = Nothing
        Me.VATBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.VATBindingNavigator, "VATBindingNavigator")
        Me.VATBindingNavigator.BackgroundImage = Nothing
        Me.VATBindingNavigator.BindingSource = Me.VATBindingSource
        Me.VATBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VATBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VATBindingNavigator.Font = Nothing
        Me.VATBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.VATBindingNavigatorSaveItem})
        Me.VATBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VATBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VATBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VATBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VATBindingNavigator.Name = "VATBindingNavigator"
        Me.VATBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ToolTip1.SetToolTip(Me.VATBindingNavigator, resources.GetString("VATBindingNavigator.ToolTip"))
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
        'VATBindingSource
        '
        Me.VATBindingSource.DataMember = "VAT"
        Me.VATBindingSource.DataSource = Me.StoreDataSetVAT
        '
        'StoreDataSetVAT
        '
        Me.StoreDataSetVAT.DataSetName = "StoreDataSetVAT"
        Me.StoreDataSetVAT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'VATBindingNavigatorSaveItem
        '
        Me.VATBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.VATBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.VATBindingNavigatorSaveItem, "VATBindingNavigatorSaveItem")
        Me.VATBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.VATBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VATBindingNavigatorSaveItem.Name = "VATBindingNavigatorSaveItem"
        '
        'LabelNKStellen
        '
        Me.LabelNKStellen.AccessibleDescription = Nothing
        Me.LabelNKStellen.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelNKStellen, "LabelNKStellen")
        Me.LabelNKStellen.Font = Nothing
        Me.LabelNKStellen.Name = "LabelNKStellen"
        Me.ToolTip1.SetToolTip(Me.LabelNKStellen, resources.GetString("LabelNKStellen.ToolTip"))
        '
        'VATDataGridView
        '
        Me.VATDataGridView.AccessibleDescription = Nothing
        Me.VATDataGridView.AccessibleName = Nothing
        Me.VATDataGridView.AllowUserToAddRows = False
        Me.VATDataGridView.AllowUserToResizeColumns = False
        Me.VATDataGridView.AllowUserToResizeRows = False
        resources.ApplyResources(Me.VATDataGridView, "VATDataGridView")
        Me.VATDataGridView.AutoGenerateColumns = False
        Me.VATDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.VATDataGridView.BackgroundImage = Nothing
        Me.VATDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VATDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.VATDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.VATDataGridView.DataSource = Me.VATBindingSource
        Me.VATDataGridView.Font = Nothing
        Me.VATDataGridView.Name = "VATDataGridView"
        Me.VATDataGridView.RowHeadersVisible = False
        Me.ToolTip1.SetToolTip(Me.VATDataGridView, resources.GetString("VATDataGridView.ToolTip"))
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VATPercent"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 7
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "VATText"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'NumericUpDownTaxFormat
        '
        Me.NumericUpDownTaxFormat.AccessibleDescription = Nothing
        Me.NumericUpDownTaxFormat.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownTaxFormat, "NumericUpDownTaxFormat")
        Me.NumericUpDownTaxFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "TaxFormat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownTaxFormat.Font = Nothing
        Me.NumericUpDownTaxFormat.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownTaxFormat.Name = "NumericUpDownTaxFormat"
        Me.NumericUpDownTaxFormat.TabStop = False
        Me.ToolTip1.SetToolTip(Me.NumericUpDownTaxFormat, resources.GetString("NumericUpDownTaxFormat.ToolTip"))
        Me.NumericUpDownTaxFormat.Value = My.MySettings.Default.TaxFormat
        '
        'TextBoxTaxName
        '
        Me.TextBoxTaxName.AccessibleDescription = Nothing
        Me.TextBoxTaxName.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxTaxName, "TextBoxTaxName")
        Me.TextBoxTaxName.BackgroundImage = Nothing
        Me.TextBoxTaxName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TaxName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxTaxName.Font = Nothing
        Me.TextBoxTaxName.Name = "TextBoxTaxName"
        Me.TextBoxTaxName.Text = My.MySettings.Default.TaxName
        Me.ToolTip1.SetToolTip(Me.TextBoxTaxName, resources.GetString("TextBoxTaxName.ToolTip"))
        '
        'LabelTaxName
        '
        Me.LabelTaxName.AccessibleDescription = Nothing
        Me.LabelTaxName.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelTaxName, "LabelTaxName")
        Me.LabelTaxName.Font = Nothing
        Me.LabelTaxName.Name = "LabelTaxName"
        Me.ToolTip1.SetToolTip(Me.LabelTaxName, resources.GetString("LabelTaxName.ToolTip"))
        '
        'ButtonAdd
        '
        Me.ButtonAdd.AccessibleDescription = Nothing
        Me.ButtonAdd.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAdd, "ButtonAdd")
        Me.ButtonAdd.BackgroundImage = Nothing
        Me.ButtonAdd.Font = Nothing
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ToolTip1.SetToolTip(Me.ButtonAdd, resources.GetString("ButtonAdd.ToolTip"))
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonDelete
        '
        Me.ButtonDelete.AccessibleDescription = Nothing
        Me.ButtonDelete.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete, "ButtonDelete")
        Me.ButtonDelete.BackgroundImage = Nothing
        Me.ButtonDelete.Font = Nothing
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete, resources.GetString("ButtonDelete.ToolTip"))
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'InvoiceReport
        '
        Me.InvoiceReport.AccessibleDescription = Nothing
        Me.InvoiceReport.AccessibleName = Nothing
        resources.ApplyResources(Me.InvoiceReport, "InvoiceReport")
        Me.InvoiceReport.BackgroundImage = Nothing
        Me.InvoiceReport.Controls.Add(Me.GroupBoxInvoice)
        Me.InvoiceReport.Font = Nothing
        Me.InvoiceReport.Name = "InvoiceReport"
        Me.ToolTip1.SetToolTip(Me.InvoiceReport, resources.GetString("InvoiceReport.ToolTip"))
        Me.InvoiceReport.UseVisualStyleBackColor = True
        '
        'GroupBoxInvoice
        '
        Me.GroupBoxInvoice.AccessibleDescription = Nothing
        Me.GroupBoxInvoice.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxInvoice, "GroupBoxInvoice")
        Me.GroupBoxInvoice.BackgroundImage = Nothing
        Me.GroupBoxInvoice.Controls.Add(Me.LabelRelease)
        Me.GroupBoxInvoice.Controls.Add(Me.ButtonRelease)
        Me.GroupBoxInvoice.Font = Nothing
        Me.GroupBoxInvoice.Name = "GroupBoxInvoice"
        Me.GroupBoxInvoice.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxInvoice, resources.GetString("GroupBoxInvoice.ToolTip"))
        '
        'LabelRelease
        '
        Me.LabelRelease.AccessibleDescription = Nothing
        Me.LabelRelease.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelRelease, "LabelRelease")
        Me.LabelRelease.Font = Nothing
        Me.LabelRelease.Name = "LabelRelease"
        Me.ToolTip1.SetToolTip(Me.LabelRelease, resources.GetString("LabelRelease.ToolTip"))
        '
        'ButtonRelease
        '
        Me.ButtonRelease.AccessibleDescription = Nothing
        Me.ButtonRelease.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonRelease, "ButtonRelease")
        Me.ButtonRelease.BackgroundImage = Nothing
        Me.ButtonRelease.Font = Nothing
        Me.ButtonRelease.Name = "ButtonRelease"
        Me.ToolTip1.SetToolTip(Me.ButtonRelease, resources.GetString("ButtonRelease.ToolTip"))
        Me.ButtonRelease.UseVisualStyleBackColor = True
        '
        'InvoiceList
        '
        Me.InvoiceList.AccessibleDescription = Nothing
        Me.InvoiceList.AccessibleName = Nothing
        resources.ApplyResources(Me.InvoiceList, "InvoiceList")
        Me.InvoiceList.BackgroundImage = Nothing
        Me.InvoiceList.Controls.Add(Me.GroupBoxShow)
        Me.InvoiceList.Controls.Add(Me.GroupBox1)
        Me.InvoiceList.Font = Nothing
        Me.InvoiceList.Name = "InvoiceList"
        Me.ToolTip1.SetToolTip(Me.InvoiceList, resources.GetString("InvoiceList.ToolTip"))
        Me.InvoiceList.UseVisualStyleBackColor = True
        '
        'GroupBoxShow
        '
        Me.GroupBoxShow.AccessibleDescription = Nothing
        Me.GroupBoxShow.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxShow, "GroupBoxShow")
        Me.GroupBoxShow.BackgroundImage = Nothing
        Me.GroupBoxShow.Controls.Add(Me.CheckBoxShowUser)
        Me.GroupBoxShow.Controls.Add(Me.CheckBoxOverdueIII)
        Me.GroupBoxShow.Controls.Add(Me.CheckBoxOverdueII)
        Me.GroupBoxShow.Controls.Add(Me.CheckBoxOverdueI)
        Me.GroupBoxShow.Controls.Add(Me.CheckBoxtax1visible)
        Me.GroupBoxShow.Controls.Add(Me.CheckBox2)
        Me.GroupBoxShow.Controls.Add(Me.CheckBoxtax0visible)
        Me.GroupBoxShow.Controls.Add(Me.CheckBox1)
        Me.GroupBoxShow.Font = Nothing
        Me.GroupBoxShow.Name = "GroupBoxShow"
        Me.GroupBoxShow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxShow, resources.GetString("GroupBoxShow.ToolTip"))
        '
        'CheckBoxShowUser
        '
        Me.CheckBoxShowUser.AccessibleDescription = Nothing
        Me.CheckBoxShowUser.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxShowUser, "CheckBoxShowUser")
        Me.CheckBoxShowUser.BackgroundImage = Nothing
        Me.CheckBoxShowUser.Checked = My.MySettings.Default.InvCompUserVisible
        Me.CheckBoxShowUser.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxShowUser.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "InvCompUserVisible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxShowUser.Font = Nothing
        Me.CheckBoxShowUser.Name = "CheckBoxShowUser"
        Me.ToolTip1.SetToolTip(Me.CheckBoxShowUser, resources.GetString("CheckBoxShowUser.ToolTip"))
        Me.CheckBoxShowUser.UseVisualStyleBackColor = True
        '
        'CheckBoxOverdueIII
        '
        Me.CheckBoxOverdueIII.AccessibleDescription = Nothing
        Me.CheckBoxOverdueIII.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxOverdueIII, "CheckBoxOverdueIII")
        Me.CheckBoxOverdueIII.BackgroundImage = Nothing
        Me.CheckBoxOverdueIII.Checked = My.MySettings.Default.OverdueIII
        Me.CheckBoxOverdueIII.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOverdueIII.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OverdueIII", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOverdueIII.Font = Nothing
        Me.CheckBoxOverdueIII.Name = "CheckBoxOverdueIII"
        Me.ToolTip1.SetToolTip(Me.CheckBoxOverdueIII, resources.GetString("CheckBoxOverdueIII.ToolTip"))
        Me.CheckBoxOverdueIII.UseVisualStyleBackColor = True
        '
        'CheckBoxOverdueII
        '
        Me.CheckBoxOverdueII.AccessibleDescription = Nothing
        Me.CheckBoxOverdueII.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxOverdueII, "CheckBoxOverdueII")
        Me.CheckBoxOverdueII.BackgroundImage = Nothing
        Me.CheckBoxOverdueII.Checked = My.MySettings.Default.OverdueII
        Me.CheckBoxOverdueII.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOverdueII.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OverdueII", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOverdueII.Font = Nothing
        Me.CheckBoxOverdueII.Name = "CheckBoxOverdueII"
        Me.ToolTip1.SetToolTip(Me.CheckBoxOverdueII, resources.GetString("CheckBoxOverdueII.ToolTip"))
        Me.CheckBoxOverdueII.UseVisualStyleBackColor = True
        '
        'CheckBoxOverdueI
        '
        Me.CheckBoxOverdueI.AccessibleDescription = Nothing
        Me.CheckBoxOverdueI.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxOverdueI, "CheckBoxOverdueI")
        Me.CheckBoxOverdueI.BackgroundImage = Nothing
        Me.CheckBoxOverdueI.Checked = My.MySettings.Default.OverdueI
        Me.CheckBoxOverdueI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOverdueI.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OverdueI", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOverdueI.Font = Nothing
        Me.CheckBoxOverdueI.Name = "CheckBoxOverdueI"
        Me.ToolTip1.SetToolTip(Me.CheckBoxOverdueI, resources.GetString("CheckBoxOverdueI.ToolTip"))
        Me.CheckBoxOverdueI.UseVisualStyleBackColor = True
        '
        'CheckBoxtax1visible
        '
        Me.CheckBoxtax1visible.AccessibleDescription = Nothing
        Me.CheckBoxtax1visible.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxtax1visible, "CheckBoxtax1visible")
        Me.CheckBoxtax1visible.BackgroundImage = Nothing
        Me.CheckBoxtax1visible.Checked = My.MySettings.Default.Tax1Visible
        Me.CheckBoxtax1visible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxtax1visible.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "tax1visible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxtax1visible.Font = Nothing
        Me.CheckBoxtax1visible.Name = "CheckBoxtax1visible"
        Me.ToolTip1.SetToolTip(Me.CheckBoxtax1visible, resources.GetString("CheckBoxtax1visible.ToolTip"))
        Me.CheckBoxtax1visible.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AccessibleDescription = Nothing
        Me.CheckBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.BackgroundImage = Nothing
        Me.CheckBox2.Checked = My.MySettings.Default.Tax3Visible
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Tax3Visible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Font = Nothing
        Me.CheckBox2.Name = "CheckBox2"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, resources.GetString("CheckBox2.ToolTip"))
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBoxtax0visible
        '
        Me.CheckBoxtax0visible.AccessibleDescription = Nothing
        Me.CheckBoxtax0visible.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxtax0visible, "CheckBoxtax0visible")
        Me.CheckBoxtax0visible.BackgroundImage = Nothing
        Me.CheckBoxtax0visible.Checked = My.MySettings.Default.Tax0Visible
        Me.CheckBoxtax0visible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxtax0visible.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Tax0Visible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxtax0visible.Font = Nothing
        Me.CheckBoxtax0visible.Name = "CheckBoxtax0visible"
        Me.ToolTip1.SetToolTip(Me.CheckBoxtax0visible, resources.GetString("CheckBoxtax0visible.ToolTip"))
        Me.CheckBoxtax0visible.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AccessibleDescription = Nothing
        Me.CheckBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.BackgroundImage = Nothing
        Me.CheckBox1.Checked = My.MySettings.Default.Tax2Visible
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Tax2Visible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Font = Nothing
        Me.CheckBox1.Name = "CheckBox1"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, resources.GetString("CheckBox1.ToolTip"))
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.CheckBoxAllowDelete)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'CheckBoxAllowDelete
        '
        Me.CheckBoxAllowDelete.AccessibleDescription = Nothing
        Me.CheckBoxAllowDelete.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxAllowDelete, "CheckBoxAllowDelete")
        Me.CheckBoxAllowDelete.BackgroundImage = Nothing
        Me.CheckBoxAllowDelete.Checked = My.MySettings.Default.AllowDeleteInvoice
        Me.CheckBoxAllowDelete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAllowDelete.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AllowDeleteInvoice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxAllowDelete.Font = Nothing
        Me.CheckBoxAllowDelete.Name = "CheckBoxAllowDelete"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAllowDelete, resources.GetString("CheckBoxAllowDelete.ToolTip"))
        Me.CheckBoxAllowDelete.UseVisualStyleBackColor = True
        '
        'InvoiceNumber
        '
        Me.InvoiceNumber.AccessibleDescription = Nothing
        Me.InvoiceNumber.AccessibleName = Nothing
        resources.ApplyResources(Me.InvoiceNumber, "InvoiceNumber")
        Me.InvoiceNumber.BackgroundImage = Nothing
        Me.InvoiceNumber.Controls.Add(Me.GroupBoxSystem)
        Me.InvoiceNumber.Font = Nothing
        Me.InvoiceNumber.Name = "InvoiceNumber"
        Me.ToolTip1.SetToolTip(Me.InvoiceNumber, resources.GetString("InvoiceNumber.ToolTip"))
        Me.InvoiceNumber.UseVisualStyleBackColor = True
        '
        'GroupBoxSystem
        '
        Me.GroupBoxSystem.AccessibleDescription = Nothing
        Me.GroupBoxSystem.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxSystem, "GroupBoxSystem")
        Me.GroupBoxSystem.BackgroundImage = Nothing
        Me.GroupBoxSystem.Controls.Add(Me.LabelPrefix)
        Me.GroupBoxSystem.Controls.Add(Me.INInvoiceTextBox)
        Me.GroupBoxSystem.Controls.Add(Me.LabelIN)
        Me.GroupBoxSystem.Controls.Add(Me.INDigitsNumericUpDown)
        Me.GroupBoxSystem.Controls.Add(Me.IND3TextBox)
        Me.GroupBoxSystem.Controls.Add(Me.IND2TextBox)
        Me.GroupBoxSystem.Controls.Add(Me.IND1TextBox)
        Me.GroupBoxSystem.Controls.Add(Me.INumberTextBox)
        Me.GroupBoxSystem.Controls.Add(Me.INPrefixTextBox)
        Me.GroupBoxSystem.Controls.Add(Me.ButtonReset)
        Me.GroupBoxSystem.Controls.Add(Me.LabelNumber)
        Me.GroupBoxSystem.Controls.Add(Me.DateTimePickerDay)
        Me.GroupBoxSystem.Controls.Add(Me.DateTimePickerMonth)
        Me.GroupBoxSystem.Controls.Add(Me.DateTimePickerYear)
        Me.GroupBoxSystem.Font = Nothing
        Me.GroupBoxSystem.Name = "GroupBoxSystem"
        Me.GroupBoxSystem.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxSystem, resources.GetString("GroupBoxSystem.ToolTip"))
        '
        'LabelPrefix
        '
        Me.LabelPrefix.AccessibleDescription = Nothing
        Me.LabelPrefix.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelPrefix, "LabelPrefix")
        Me.LabelPrefix.Font = Nothing
        Me.LabelPrefix.Name = "LabelPrefix"
        Me.ToolTip1.SetToolTip(Me.LabelPrefix, resources.GetString("LabelPrefix.ToolTip"))
        '
        'INInvoiceTextBox
        '
        Me.INInvoiceTextBox.AccessibleDescription = Nothing
        Me.INInvoiceTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.INInvoiceTextBox, "INInvoiceTextBox")
        Me.INInvoiceTextBox.BackgroundImage = Nothing
        Me.INInvoiceTextBox.Font = Nothing
        Me.INInvoiceTextBox.Name = "INInvoiceTextBox"
        Me.ToolTip1.SetToolTip(Me.INInvoiceTextBox, resources.GetString("INInvoiceTextBox.ToolTip"))
        '
        'LabelIN
        '
        Me.LabelIN.AccessibleDescription = Nothing
        Me.LabelIN.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelIN, "LabelIN")
        Me.LabelIN.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelIN.Name = "LabelIN"
        Me.ToolTip1.SetToolTip(Me.LabelIN, resources.GetString("LabelIN.ToolTip"))
        '
        'INDigitsNumericUpDown
        '
        Me.INDigitsNumericUpDown.AccessibleDescription = Nothing
        Me.INDigitsNumericUpDown.AccessibleName = Nothing
        resources.ApplyResources(Me.INDigitsNumericUpDown, "INDigitsNumericUpDown")
        Me.INDigitsNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CompanyBindingSource, "INDigits", True))
        Me.INDigitsNumericUpDown.Font = Nothing
        Me.INDigitsNumericUpDown.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.INDigitsNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.INDigitsNumericUpDown.Name = "INDigitsNumericUpDown"
        Me.INDigitsNumericUpDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.INDigitsNumericUpDown, resources.GetString("INDigitsNumericUpDown.ToolTip"))
        Me.INDigitsNumericUpDown.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.StoreDataSetCompanyIN
        '
        'StoreDataSetCompanyIN
        '
        Me.StoreDataSetCompanyIN.DataSetName = "StoreDataSetCompanyIN"
        Me.StoreDataSetCompanyIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IND3TextBox
        '
        Me.IND3TextBox.AccessibleDescription = Nothing
        Me.IND3TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.IND3TextBox, "IND3TextBox")
        Me.IND3TextBox.BackgroundImage = Nothing
        Me.IND3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "IND3", True))
        Me.IND3TextBox.Font = Nothing
        Me.IND3TextBox.Name = "IND3TextBox"
        Me.ToolTip1.SetToolTip(Me.IND3TextBox, resources.GetString("IND3TextBox.ToolTip"))
        '
        'IND2TextBox
        '
        Me.IND2TextBox.AccessibleDescription = Nothing
        Me.IND2TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.IND2TextBox, "IND2TextBox")
        Me.IND2TextBox.BackgroundImage = Nothing
        Me.IND2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "IND2", True))
        Me.IND2TextBox.Font = Nothing
        Me.IND2TextBox.Name = "IND2TextBox"
        Me.ToolTip1.SetToolTip(Me.IND2TextBox, resources.GetString("IND2TextBox.ToolTip"))
        '
        'IND1TextBox
        '
        Me.IND1TextBox.AccessibleDescription = Nothing
        Me.IND1TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.IND1TextBox, "IND1TextBox")
        Me.IND1TextBox.BackgroundImage = Nothing
        Me.IND1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "IND1", True))
        Me.IND1TextBox.Font = Nothing
        Me.IND1TextBox.Name = "IND1TextBox"
        Me.ToolTip1.SetToolTip(Me.IND1TextBox, resources.GetString("IND1TextBox.ToolTip"))
        '
        'INumberTextBox
        '
        Me.INumberTextBox.AccessibleDescription = Nothing
        Me.INumberTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.INumberTextBox, "INumberTextBox")
        Me.INumberTextBox.BackgroundImage = Nothing
        Me.INumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "INumber", True))
        Me.INumberTextBox.Font = Nothing
        Me.INumberTextBox.Name = "INumberTextBox"
        Me.ToolTip1.SetToolTip(Me.INumberTextBox, resources.GetString("INumberTextBox.ToolTip"))
        '
        'INPrefixTextBox
        '
        Me.INPrefixTextBox.AccessibleDescription = Nothing
        Me.INPrefixTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.INPrefixTextBox, "INPrefixTextBox")
        Me.INPrefixTextBox.BackgroundImage = Nothing
        Me.INPrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "INPrefix", True))
        Me.INPrefixTextBox.Font = Nothing
        Me.INPrefixTextBox.Name = "INPrefixTextBox"
        Me.ToolTip1.SetToolTip(Me.INPrefixTextBox, resources.GetString("INPrefixTextBox.ToolTip"))
        '
        'ButtonReset
        '
        Me.ButtonReset.AccessibleDescription = Nothing
        Me.ButtonReset.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonReset, "ButtonReset")
        Me.ButtonReset.BackgroundImage = Nothing
        Me.ButtonReset.Font = Nothing
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ButtonReset, resources.GetString("ButtonReset.ToolTip"))
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'LabelNumber
        '
        Me.LabelNumber.AccessibleDescription = Nothing
        Me.LabelNumber.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelNumber, "LabelNumber")
        Me.LabelNumber.Font = Nothing
        Me.LabelNumber.Name = "LabelNumber"
        Me.ToolTip1.SetToolTip(Me.LabelNumber, resources.GetString("LabelNumber.ToolTip"))
        '
        'DateTimePickerDay
        '
        Me.DateTimePickerDay.AccessibleDescription = Nothing
        Me.DateTimePickerDay.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerDay, "DateTimePickerDay")
        Me.DateTimePickerDay.BackgroundImage = Nothing
        Me.DateTimePickerDay.CalendarFont = Nothing
        Me.DateTimePickerDay.Checked = False
        Me.DateTimePickerDay.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CompanyBindingSource, "INDayYN", True))
        Me.DateTimePickerDay.Font = Nothing
        Me.DateTimePickerDay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerDay.Name = "DateTimePickerDay"
        Me.DateTimePickerDay.ShowCheckBox = True
        Me.DateTimePickerDay.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DateTimePickerDay, resources.GetString("DateTimePickerDay.ToolTip"))
        '
        'DateTimePickerMonth
        '
        Me.DateTimePickerMonth.AccessibleDescription = Nothing
        Me.DateTimePickerMonth.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerMonth, "DateTimePickerMonth")
        Me.DateTimePickerMonth.BackgroundImage = Nothing
        Me.DateTimePickerMonth.CalendarFont = Nothing
        Me.DateTimePickerMonth.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CompanyBindingSource, "INMonthYN", True))
        Me.DateTimePickerMonth.Font = Nothing
        Me.DateTimePickerMonth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerMonth.Name = "DateTimePickerMonth"
        Me.DateTimePickerMonth.ShowCheckBox = True
        Me.DateTimePickerMonth.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DateTimePickerMonth, resources.GetString("DateTimePickerMonth.ToolTip"))
        '
        'DateTimePickerYear
        '
        Me.DateTimePickerYear.AccessibleDescription = Nothing
        Me.DateTimePickerYear.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerYear, "DateTimePickerYear")
        Me.DateTimePickerYear.BackgroundImage = Nothing
        Me.DateTimePickerYear.CalendarFont = Nothing
        Me.DateTimePickerYear.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CompanyBindingSource, "INYearYN", True))
        Me.DateTimePickerYear.Font = Nothing
        Me.DateTimePickerYear.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerYear.Name = "DateTimePickerYear"
        Me.DateTimePickerYear.ShowCheckBox = True
        Me.DateTimePickerYear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DateTimePickerYear, resources.GetString("DateTimePickerYear.ToolTip"))
        '
        'TermsOfPayment
        '
        Me.TermsOfPayment.AccessibleDescription = Nothing
        Me.TermsOfPayment.AccessibleName = Nothing
        resources.ApplyResources(Me.TermsOfPayment, "TermsOfPayment")
        Me.TermsOfPayment.BackgroundImage = Nothing
        Me.TermsOfPayment.Controls.Add(Me.TabControl2)
        Me.TermsOfPayment.Font = Nothing
        Me.TermsOfPayment.Name = "TermsOfPayment"
        Me.ToolTip1.SetToolTip(Me.TermsOfPayment, resources.GetString("TermsOfPayment.ToolTip"))
        Me.TermsOfPayment.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.AccessibleDescription = Nothing
        Me.TabControl2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.BackgroundImage = Nothing
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Font = Nothing
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TabControl2, resources.GetString("TabControl2.ToolTip"))
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = Nothing
        Me.TabPage1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackgroundImage = Nothing
        Me.TabPage1.Controls.Add(Me.GroupBoxMethods)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        Me.ToolTip1.SetToolTip(Me.TabPage1, resources.GetString("TabPage1.ToolTip"))
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBoxMethods
        '
        Me.GroupBoxMethods.AccessibleDescription = Nothing
        Me.GroupBoxMethods.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxMethods, "GroupBoxMethods")
        Me.GroupBoxMethods.BackgroundImage = Nothing
        Me.GroupBoxMethods.Controls.Add(Me.Label1)
        Me.GroupBoxMethods.Controls.Add(Me.TextBoxCashPaymentText)
        Me.GroupBoxMethods.Controls.Add(Me.TextBox1)
        Me.GroupBoxMethods.Controls.Add(Me.ButtonRemoveMethod)
        Me.GroupBoxMethods.Controls.Add(Me.ButtonAddMethod)
        Me.GroupBoxMethods.Controls.Add(Me.PayMethodsDataGridView1)
        Me.GroupBoxMethods.Font = Nothing
        Me.GroupBoxMethods.Name = "GroupBoxMethods"
        Me.GroupBoxMethods.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxMethods, resources.GetString("GroupBoxMethods.ToolTip"))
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
        'TextBoxCashPaymentText
        '
        Me.TextBoxCashPaymentText.AccessibleDescription = Nothing
        Me.TextBoxCashPaymentText.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxCashPaymentText, "TextBoxCashPaymentText")
        Me.TextBoxCashPaymentText.BackgroundImage = Nothing
        Me.TextBoxCashPaymentText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxCashPaymentText.Font = Nothing
        Me.TextBoxCashPaymentText.Name = "TextBoxCashPaymentText"
        Me.ToolTip1.SetToolTip(Me.TextBoxCashPaymentText, resources.GetString("TextBoxCashPaymentText.ToolTip"))
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = Nothing
        Me.TextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.BackgroundImage = Nothing
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = Nothing
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip"))
        '
        'ButtonRemoveMethod
        '
        Me.ButtonRemoveMethod.AccessibleDescription = Nothing
        Me.ButtonRemoveMethod.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonRemoveMethod, "ButtonRemoveMethod")
        Me.ButtonRemoveMethod.BackgroundImage = Nothing
        Me.ButtonRemoveMethod.Font = Nothing
        Me.ButtonRemoveMethod.Name = "ButtonRemoveMethod"
        Me.ToolTip1.SetToolTip(Me.ButtonRemoveMethod, resources.GetString("ButtonRemoveMethod.ToolTip"))
        Me.ButtonRemoveMethod.UseVisualStyleBackColor = True
        '
        'ButtonAddMethod
        '
        Me.ButtonAddMethod.AccessibleDescription = Nothing
        Me.ButtonAddMethod.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonAddMethod, "ButtonAddMethod")
        Me.ButtonAddMethod.BackgroundImage = Nothing
        Me.ButtonAddMethod.Font = Nothing
        Me.ButtonAddMethod.Name = "ButtonAddMethod"
        Me.ToolTip1.SetToolTip(Me.ButtonAddMethod, resources.GetString("ButtonAddMethod.ToolTip"))
        Me.ButtonAddMethod.UseVisualStyleBackColor = True
        '
        'PayMethodsDataGridView1
        '
        Me.PayMethodsDataGridView1.AccessibleDescription = Nothing
        Me.PayMethodsDataGridView1.AccessibleName = Nothing
        Me.PayMethodsDataGridView1.AllowUserToAddRows = False
        Me.PayMethodsDataGridView1.AllowUserToResizeRows = False
        resources.ApplyResources(Me.PayMethodsDataGridView1, "PayMethodsDataGridView1")
        Me.PayMethodsDataGridView1.AutoGenerateColumns = False
        Me.PayMethodsDataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.PayMethodsDataGridView1.BackgroundImage = Nothing
        Me.PayMethodsDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PayMethodsDataGridView1.ColumnHeadersVisible = False
        Me.PayMethodsDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.PayMethodsDataGridView1.DataSource = Me.PayMethodsBindingSource
        Me.PayMethodsDataGridView1.Font = Nothing
        Me.PayMethodsDataGridView1.MultiSelect = False
        Me.PayMethodsDataGridView1.Name = "PayMethodsDataGridView1"
        Me.PayMethodsDataGridView1.RowHeadersVisible = False
        Me.PayMethodsDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.PayMethodsDataGridView1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PayMethodsDataGridView1, resources.GetString("PayMethodsDataGridView1.ToolTip"))
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MethodL1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MethodL2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'PayMethodsBindingSource
        '
        Me.PayMethodsBindingSource.DataMember = "PayMethods"
        Me.PayMethodsBindingSource.DataSource = Me.StoreDataSetPayMethods
        '
        'StoreDataSetPayMethods
        '
        Me.StoreDataSetPayMethods.DataSetName = "StoreDataSetPayMethods"
        Me.StoreDataSetPayMethods.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.GroupBoxPayDays)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.Name = "TabPage2"
        Me.ToolTip1.SetToolTip(Me.TabPage2, resources.GetString("TabPage2.ToolTip"))
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBoxPayDays
        '
        Me.GroupBoxPayDays.AccessibleDescription = Nothing
        Me.GroupBoxPayDays.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxPayDays, "GroupBoxPayDays")
        Me.GroupBoxPayDays.BackgroundImage = Nothing
        Me.GroupBoxPayDays.Controls.Add(Me.Label4)
        Me.GroupBoxPayDays.Controls.Add(Me.Label3)
        Me.GroupBoxPayDays.Controls.Add(Me.Label2)
        Me.GroupBoxPayDays.Controls.Add(Me.LabelPayable)
        Me.GroupBoxPayDays.Controls.Add(Me.LabelDays)
        Me.GroupBoxPayDays.Controls.Add(Me.Label3Reminder)
        Me.GroupBoxPayDays.Controls.Add(Me.NumericUpDownPayDays)
        Me.GroupBoxPayDays.Controls.Add(Me.NumericUpDownReminder3)
        Me.GroupBoxPayDays.Controls.Add(Me.Label2Reminder)
        Me.GroupBoxPayDays.Controls.Add(Me.NumericUpDownReminder1)
        Me.GroupBoxPayDays.Controls.Add(Me.Label1Reminder)
        Me.GroupBoxPayDays.Controls.Add(Me.NumericUpDownReminder2)
        Me.GroupBoxPayDays.Font = Nothing
        Me.GroupBoxPayDays.Name = "GroupBoxPayDays"
        Me.GroupBoxPayDays.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxPayDays, resources.GetString("GroupBoxPayDays.ToolTip"))
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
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
        'LabelPayable
        '
        Me.LabelPayable.AccessibleDescription = Nothing
        Me.LabelPayable.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelPayable, "LabelPayable")
        Me.LabelPayable.Font = Nothing
        Me.LabelPayable.Name = "LabelPayable"
        Me.ToolTip1.SetToolTip(Me.LabelPayable, resources.GetString("LabelPayable.ToolTip"))
        '
        'LabelDays
        '
        Me.LabelDays.AccessibleDescription = Nothing
        Me.LabelDays.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDays, "LabelDays")
        Me.LabelDays.Font = Nothing
        Me.LabelDays.Name = "LabelDays"
        Me.ToolTip1.SetToolTip(Me.LabelDays, resources.GetString("LabelDays.ToolTip"))
        '
        'Label3Reminder
        '
        Me.Label3Reminder.AccessibleDescription = Nothing
        Me.Label3Reminder.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3Reminder, "Label3Reminder")
        Me.Label3Reminder.Font = Nothing
        Me.Label3Reminder.Name = "Label3Reminder"
        Me.ToolTip1.SetToolTip(Me.Label3Reminder, resources.GetString("Label3Reminder.ToolTip"))
        '
        'NumericUpDownPayDays
        '
        Me.NumericUpDownPayDays.AccessibleDescription = Nothing
        Me.NumericUpDownPayDays.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownPayDays, "NumericUpDownPayDays")
        Me.NumericUpDownPayDays.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "PayDays", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPayDays.Font = Nothing
        Me.NumericUpDownPayDays.Name = "NumericUpDownPayDays"
        Me.ToolTip1.SetToolTip(Me.NumericUpDownPayDays, resources.GetString("NumericUpDownPayDays.ToolTip"))
        Me.NumericUpDownPayDays.Value = My.MySettings.Default.PayDays
        '
        'NumericUpDownReminder3
        '
        Me.NumericUpDownReminder3.AccessibleDescription = Nothing
        Me.NumericUpDownReminder3.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownReminder3, "NumericUpDownReminder3")
        Me.NumericUpDownReminder3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ReminderDays3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownReminder3.Font = Nothing
        Me.NumericUpDownReminder3.Name = "NumericUpDownReminder3"
        Me.ToolTip1.SetToolTip(Me.NumericUpDownReminder3, resources.GetString("NumericUpDownReminder3.ToolTip"))
        Me.NumericUpDownReminder3.Value = My.MySettings.Default.ReminderDays3
        '
        'Label2Reminder
        '
        Me.Label2Reminder.AccessibleDescription = Nothing
        Me.Label2Reminder.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2Reminder, "Label2Reminder")
        Me.Label2Reminder.Font = Nothing
        Me.Label2Reminder.Name = "Label2Reminder"
        Me.ToolTip1.SetToolTip(Me.Label2Reminder, resources.GetString("Label2Reminder.ToolTip"))
        '
        'NumericUpDownReminder1
        '
        Me.NumericUpDownReminder1.AccessibleDescription = Nothing
        Me.NumericUpDownReminder1.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownReminder1, "NumericUpDownReminder1")
        Me.NumericUpDownReminder1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ReminderDays", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownReminder1.Font = Nothing
        Me.NumericUpDownReminder1.Name = "NumericUpDownReminder1"
        Me.ToolTip1.SetToolTip(Me.NumericUpDownReminder1, resources.GetString("NumericUpDownReminder1.ToolTip"))
        Me.NumericUpDownReminder1.Value = My.MySettings.Default.ReminderDays
        '
        'Label1Reminder
        '
        Me.Label1Reminder.AccessibleDescription = Nothing
        Me.Label1Reminder.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1Reminder, "Label1Reminder")
        Me.Label1Reminder.Font = Nothing
        Me.Label1Reminder.Name = "Label1Reminder"
        Me.ToolTip1.SetToolTip(Me.Label1Reminder, resources.GetString("Label1Reminder.ToolTip"))
        '
        'NumericUpDownReminder2
        '
        Me.NumericUpDownReminder2.AccessibleDescription = Nothing
        Me.NumericUpDownReminder2.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownReminder2, "NumericUpDownReminder2")
        Me.NumericUpDownReminder2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ReminderDays2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownReminder2.Font = Nothing
        Me.NumericUpDownReminder2.Name = "NumericUpDownReminder2"
        Me.ToolTip1.SetToolTip(Me.NumericUpDownReminder2, resources.GetString("NumericUpDownReminder2.ToolTip"))
        Me.NumericUpDownReminder2.Value = My.MySettings.Default.ReminderDays2
        '
        'Colors
        '
        Me.Colors.AccessibleDescription = Nothing
        Me.Colors.AccessibleName = Nothing
        resources.ApplyResources(Me.Colors, "Colors")
        Me.Colors.BackgroundImage = Nothing
        Me.Colors.Controls.Add(Me.GroupBoxColors)
        Me.Colors.Font = Nothing
        Me.Colors.Name = "Colors"
        Me.ToolTip1.SetToolTip(Me.Colors, resources.GetString("Colors.ToolTip"))
        Me.Colors.UseVisualStyleBackColor = True
        '
        'GroupBoxColors
        '
        Me.GroupBoxColors.AccessibleDescription = Nothing
        Me.GroupBoxColors.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxColors, "GroupBoxColors")
        Me.GroupBoxColors.BackgroundImage = Nothing
        Me.GroupBoxColors.Controls.Add(Me.Label)
        Me.GroupBoxColors.Controls.Add(Me.ButtonLabel)
        Me.GroupBoxColors.Controls.Add(Me.Panel4)
        Me.GroupBoxColors.Controls.Add(Me.LabelOverdue)
        Me.GroupBoxColors.Controls.Add(Me.LabelUnpaid)
        Me.GroupBoxColors.Controls.Add(Me.LabelPaid)
        Me.GroupBoxColors.Controls.Add(Me.Panel3)
        Me.GroupBoxColors.Controls.Add(Me.Panel2)
        Me.GroupBoxColors.Controls.Add(Me.Panel1)
        Me.GroupBoxColors.Controls.Add(Me.ButtonPaid)
        Me.GroupBoxColors.Controls.Add(Me.ButtonOverdue)
        Me.GroupBoxColors.Controls.Add(Me.ButtonUnpaid)
        Me.GroupBoxColors.Font = Nothing
        Me.GroupBoxColors.Name = "GroupBoxColors"
        Me.GroupBoxColors.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxColors, resources.GetString("GroupBoxColors.ToolTip"))
        '
        'Label
        '
        Me.Label.AccessibleDescription = Nothing
        Me.Label.AccessibleName = Nothing
        resources.ApplyResources(Me.Label, "Label")
        Me.Label.Font = Nothing
        Me.Label.Name = "Label"
        Me.ToolTip1.SetToolTip(Me.Label, resources.GetString("Label.ToolTip"))
        '
        'ButtonLabel
        '
        Me.ButtonLabel.AccessibleDescription = Nothing
        Me.ButtonLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonLabel, "ButtonLabel")
        Me.ButtonLabel.BackgroundImage = Nothing
        Me.ButtonLabel.Font = Nothing
        Me.ButtonLabel.Name = "ButtonLabel"
        Me.ToolTip1.SetToolTip(Me.ButtonLabel, resources.GetString("ButtonLabel.ToolTip"))
        Me.ButtonLabel.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.AccessibleDescription = Nothing
        Me.Panel4.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.BackColor = My.MySettings.Default.ColorLabel
        Me.Panel4.BackgroundImage = Nothing
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorLabel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel4.Font = Nothing
        Me.Panel4.Name = "Panel4"
        Me.ToolTip1.SetToolTip(Me.Panel4, resources.GetString("Panel4.ToolTip"))
        '
        'LabelOverdue
        '
        Me.LabelOverdue.AccessibleDescription = Nothing
        Me.LabelOverdue.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelOverdue, "LabelOverdue")
        Me.LabelOverdue.Font = Nothing
        Me.LabelOverdue.Name = "LabelOverdue"
        Me.ToolTip1.SetToolTip(Me.LabelOverdue, resources.GetString("LabelOverdue.ToolTip"))
        '
        'LabelUnpaid
        '
        Me.LabelUnpaid.AccessibleDescription = Nothing
        Me.LabelUnpaid.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelUnpaid, "LabelUnpaid")
        Me.LabelUnpaid.Font = Nothing
        Me.LabelUnpaid.Name = "LabelUnpaid"
        Me.ToolTip1.SetToolTip(Me.LabelUnpaid, resources.GetString("LabelUnpaid.ToolTip"))
        '
        'LabelPaid
        '
        Me.LabelPaid.AccessibleDescription = Nothing
        Me.LabelPaid.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelPaid, "LabelPaid")
        Me.LabelPaid.Font = Nothing
        Me.LabelPaid.Name = "LabelPaid"
        Me.ToolTip1.SetToolTip(Me.LabelPaid, resources.GetString("LabelPaid.ToolTip"))
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = Nothing
        Me.Panel3.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.BackColor = My.MySettings.Default.ColorOverdue
        Me.Panel3.BackgroundImage = Nothing
        Me.Panel3.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorOverdue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel3.Font = Nothing
        Me.Panel3.Name = "Panel3"
        Me.ToolTip1.SetToolTip(Me.Panel3, resources.GetString("Panel3.ToolTip"))
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = Nothing
        Me.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.BackColor = My.MySettings.Default.ColorUnpaid
        Me.Panel2.BackgroundImage = Nothing
        Me.Panel2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorUnpaid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel2.Font = Nothing
        Me.Panel2.Name = "Panel2"
        Me.ToolTip1.SetToolTip(Me.Panel2, resources.GetString("Panel2.ToolTip"))
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = Nothing
        Me.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackColor = My.MySettings.Default.ColorPaid
        Me.Panel1.BackgroundImage = Nothing
        Me.Panel1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorPaid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel1.Font = Nothing
        Me.Panel1.Name = "Panel1"
        Me.ToolTip1.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
        '
        'ButtonPaid
        '
        Me.ButtonPaid.AccessibleDescription = Nothing
        Me.ButtonPaid.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPaid, "ButtonPaid")
        Me.ButtonPaid.BackgroundImage = Nothing
        Me.ButtonPaid.Font = Nothing
        Me.ButtonPaid.Name = "ButtonPaid"
        Me.ToolTip1.SetToolTip(Me.ButtonPaid, resources.GetString("ButtonPaid.ToolTip"))
        Me.ButtonPaid.UseVisualStyleBackColor = True
        '
        'ButtonOverdue
        '
        Me.ButtonOverdue.AccessibleDescription = Nothing
        Me.ButtonOverdue.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonOverdue, "ButtonOverdue")
        Me.ButtonOverdue.BackgroundImage = Nothing
        Me.ButtonOverdue.Font = Nothing
        Me.ButtonOverdue.Name = "ButtonOverdue"
        Me.ToolTip1.SetToolTip(Me.ButtonOverdue, resources.GetString("ButtonOverdue.ToolTip"))
        Me.ButtonOverdue.UseVisualStyleBackColor = True
        '
        'ButtonUnpaid
        '
        Me.ButtonUnpaid.AccessibleDescription = Nothing
        Me.ButtonUnpaid.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonUnpaid, "ButtonUnpaid")
        Me.ButtonUnpaid.BackgroundImage = Nothing
        Me.ButtonUnpaid.Font = Nothing
        Me.ButtonUnpaid.Name = "ButtonUnpaid"
        Me.ToolTip1.SetToolTip(Me.ButtonUnpaid, resources.GetString("ButtonUnpaid.ToolTip"))
        Me.ButtonUnpaid.UseVisualStyleBackColor = True
        '
        'OpenFileDialogInvoice
        '
        Me.OpenFileDialogInvoice.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.OpenFileDialogInvoice, "OpenFileDialogInvoice")
        '
        'VATTableAdapter
        '
        Me.VATTableAdapter.ClearBeforeFill = True
        '
        'StoreTableAdapterManager
        '
        Me.StoreTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.StoreTableAdapterManager.UpdateOrder = MyBusiness.StoreDataSetVATTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.StoreTableAdapterManager.VATTableAdapter = Me.VATTableAdapter
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'CompanyTableAdapterManager
        '
        Me.CompanyTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.CompanyTableAdapterManager.CompanyTableAdapter = Me.CompanyTableAdapter
        Me.CompanyTableAdapterManager.UpdateOrder = MyBusiness.StoreDataSetCompanyINTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PayMethodsTableAdapter
        '
        Me.PayMethodsTableAdapter.ClearBeforeFill = True
        '
        'StoreTableAdapterManager2
        '
        Me.StoreTableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.StoreTableAdapterManager2.PayMethodsTableAdapter = Me.PayMethodsTableAdapter
        Me.StoreTableAdapterManager2.UpdateOrder = MyBusiness.StoreDataSetPayMethodsTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DialogInvoiceSettings
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogInvoiceSettings"
        Me.ShowInTaskbar = False
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TabControl1.ResumeLayout(False)
        Me.TaxRates.ResumeLayout(False)
        Me.GroupBoxTaxRates.ResumeLayout(False)
        Me.GroupBoxTaxRates.PerformLayout()
        CType(Me.VATBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VATBindingNavigator.ResumeLayout(False)
        Me.VATBindingNavigator.PerformLayout()
        CType(Me.VATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTaxFormat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoiceReport.ResumeLayout(False)
        Me.GroupBoxInvoice.ResumeLayout(False)
        Me.GroupBoxInvoice.PerformLayout()
        Me.InvoiceList.ResumeLayout(False)
        Me.GroupBoxShow.ResumeLayout(False)
        Me.GroupBoxShow.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.InvoiceNumber.ResumeLayout(False)
        Me.GroupBoxSystem.ResumeLayout(False)
        Me.GroupBoxSystem.PerformLayout()
        CType(Me.INDigitsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetCompanyIN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TermsOfPayment.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBoxMethods.ResumeLayout(False)
        Me.GroupBoxMethods.PerformLayout()
        CType(Me.PayMethodsDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayMethodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetPayMethods, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBoxPayDays.ResumeLayout(False)
        Me.GroupBoxPayDays.PerformLayout()
        CType(Me.NumericUpDownPayDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownReminder3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownReminder1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownReminder2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Colors.ResumeLayout(False)
        Me.GroupBoxColors.ResumeLayout(False)
        Me.GroupBoxColors.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
