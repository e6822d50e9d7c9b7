Partial Class DialogCustomers
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogCustomers))
        Dim CustomerGroupLabel As System.Windows.Forms.Label
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim CustomerNoLabel As System.Windows.Forms.Label
        Dim TaxNumberLabel As System.Windows.Forms.Label
        Dim TitleLabel As System.Windows.Forms.Label
        Dim AnredeLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim PostCodeLabel As System.Windows.Forms.Label
        Dim FamilyNameLabel As System.Windows.Forms.Label
        Dim GivenNameLabel As System.Windows.Forms.Label
        Dim CountryLabel As System.Windows.Forms.Label
        Dim TaxIDLabel As System.Windows.Forms.Label
        Dim PhoneBusinessLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim PhonePrivateLabel As System.Windows.Forms.Label
        Dim PhoneMobileLabel As System.Windows.Forms.Label
        Dim DiscountPercentLabel As System.Windows.Forms.Label
        Dim DeliveryStreetLabel As System.Windows.Forms.Label
        Dim DeliveryCityLabel As System.Windows.Forms.Label
        Dim DeliveryPhoneLabel As System.Windows.Forms.Label
        Dim Text1Label As System.Windows.Forms.Label
        Dim UserText1Label As System.Windows.Forms.Label
        Dim UserDate1Label As System.Windows.Forms.Label
        Dim Date1Label As System.Windows.Forms.Label
        Dim PayDaysLabel As System.Windows.Forms.Label
        Dim FirstRegisteredLabel As System.Windows.Forms.Label
        Dim StreetLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.GroupBoxReport = New System.Windows.Forms.GroupBox
        Me.ButtonReport = New System.Windows.Forms.Button
        Me.GroupBoxFilter = New System.Windows.Forms.GroupBox
        Me.ButtonFilter = New System.Windows.Forms.Button
        Me.ButtonClearFilter = New System.Windows.Forms.Button
        Me.GroupComboBoxFilter = New System.Windows.Forms.ComboBox
        Me.GroupBoxSearch = New System.Windows.Forms.GroupBox
        Me.ComboBoxSort = New System.Windows.Forms.ComboBox
        Me.ButtonShowAll = New System.Windows.Forms.Button
        Me.ButtonSearch = New System.Windows.Forms.Button
        Me.ButtonClear = New System.Windows.Forms.Button
        Me.TextBoxSearch = New System.Windows.Forms.TextBox
        Me.CustomersDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerCompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetCustomers = New MyBusiness.StoreDataSetCustomers
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.GroupBoxInvUser = New System.Windows.Forms.GroupBox
        Me.TextBoxInvoicedBy = New System.Windows.Forms.TextBox
        Me.LabelInvUserBy = New System.Windows.Forms.Label
        Me.GroupBoxStatus = New System.Windows.Forms.GroupBox
        Me.ButtonPaid = New System.Windows.Forms.Button
        Me.LabelDate = New System.Windows.Forms.Label
        Me.ButtonOverdue = New System.Windows.Forms.Button
        Me.DateTimePickerPaid = New System.Windows.Forms.DateTimePicker
        Me.ButtonUnpaid = New System.Windows.Forms.Button
        Me.InvoicesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewLinkColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PDFInvoiceID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strInvMemoM = New System.Windows.Forms.DataGridViewLinkColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaidYN = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatePaid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Overdue1YN = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.OverdueDate1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Overdue2YN = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.OverdueDate2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Overdue3YN = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.OverdueDate3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strMemoInvText = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvIssuedByCompUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnInvEnde = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesDataSetInvoices = New MyBusiness.InvoicesDataSetInvoices
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.GroupBoxUser = New System.Windows.Forms.GroupBox
        Me.TextBoxBilledUser = New System.Windows.Forms.TextBox
        Me.TextBoxDLUser = New System.Windows.Forms.TextBox
        Me.LabelBilledBy = New System.Windows.Forms.Label
        Me.LabelDNUserBy = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonVerrechnen = New System.Windows.Forms.Button
        Me.ButtonBilled = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonPartly = New System.Windows.Forms.Button
        Me.DateTimePickerBilled = New System.Windows.Forms.DateTimePicker
        Me.ButtonNotBilled = New System.Windows.Forms.Button
        Me.DeliveryNotesDataGridView = New System.Windows.Forms.DataGridView
        Me.strDeliveryNoteNo = New System.Windows.Forms.DataGridViewLinkColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPDFDeliveryNoteID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LSCustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnCustomerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strLSMemoM = New System.Windows.Forms.DataGridViewLinkColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnTotalGross = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IssuedByCompUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnInvoiced = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColumnDateBilled = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoicedByCompUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strLSMemoText = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColumnstrInvoiceNo = New System.Windows.Forms.DataGridViewLinkColumn
        Me.ColumnPDFInvoiceID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnEnde = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeliveryNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Business20XX_DeliveryNotes = New MyBusiness.DataSet_Business20XX_DeliveryNotes
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBoxDelUser = New System.Windows.Forms.TextBox
        Me.LabelDelNoteBy = New System.Windows.Forms.Label
        Me.TextBoxBilledBy = New System.Windows.Forms.TextBox
        Me.TextBoxOffertUser = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ButtonDelNote = New System.Windows.Forms.Button
        Me.ButtonOffertVerrechnen = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonOrdered = New System.Windows.Forms.Button
        Me.ButtonSetDelNote = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.ButtonInvoiced = New System.Windows.Forms.Button
        Me.ButtonNoOrder = New System.Windows.Forms.Button
        Me.OfferteDataGridView = New System.Windows.Forms.DataGridView
        Me.strOffertNo = New System.Windows.Forms.DataGridViewLinkColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PDFOffertID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerNameOffert = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strMemoM = New System.Windows.Forms.DataGridViewLinkColumn
        Me.OffertTotalGross = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertTotalNet = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IssuedByCompUserOffert = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strMemoText = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OfferAcceptedYN = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.OfferAcceptedDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DelNoteYN = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DelNoteDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strDelNoteNo = New System.Windows.Forms.DataGridViewLinkColumn
        Me.PDFDelNoteID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DelNoteByCompUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoicedYN = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.InvoiceDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strInvoiceNo = New System.Windows.Forms.DataGridViewLinkColumn
        Me.PDFInvoiceIDOfferte = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoicedByCompUserOffert = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnEndeOffert = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OfferteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Business20XX_Offerte = New MyBusiness.DataSet_Business20XX_Offerte
        Me.TabControlCustomers = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabControlCustomerDetails = New System.Windows.Forms.TabControl
        Me.TabPageCustomer = New System.Windows.Forms.TabPage
        Me.CustomersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CustomersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GroupBoxCustomer = New System.Windows.Forms.GroupBox
        Me.LabelCompany = New System.Windows.Forms.Label
        Me.LabelPrivate = New System.Windows.Forms.Label
        Me.CheckBoxCompany = New System.Windows.Forms.CheckBox
        Me.LabelType = New System.Windows.Forms.Label
        Me.TextBoxUID = New System.Windows.Forms.TextBox
        Me.NoTaxCheckBox = New System.Windows.Forms.CheckBox
        Me.TextBoxTaxID = New System.Windows.Forms.TextBox
        Me.TaxNumberTextBox = New System.Windows.Forms.TextBox
        Me.CustomerGroupComboBox = New System.Windows.Forms.ComboBox
        Me.TextBoxCompany = New System.Windows.Forms.TextBox
        Me.CustomerNoTextBox = New System.Windows.Forms.TextBox
        Me.FirstRegisteredDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.GroupBoxNameAddress = New System.Windows.Forms.GroupBox
        Me.LabelStateField = New System.Windows.Forms.Label
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.LinkLabelHomepage = New System.Windows.Forms.LinkLabel
        Me.LinkLabelEMailPrivate = New System.Windows.Forms.LinkLabel
        Me.LinkLabelEMailBusiness = New System.Windows.Forms.LinkLabel
        Me.GroupBoxConditions = New System.Windows.Forms.GroupBox
        Me.PayDaysNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.LabelDays = New System.Windows.Forms.Label
        Me.NoReminderCheckBox = New System.Windows.Forms.CheckBox
        Me.DiscountPercentTextBox = New System.Windows.Forms.TextBox
        Me.HomepageTextBox = New System.Windows.Forms.TextBox
        Me.Email2TextBox = New System.Windows.Forms.TextBox
        Me.Email1TextBox = New System.Windows.Forms.TextBox
        Me.PhoneMobileTextBox = New System.Windows.Forms.TextBox
        Me.PhonePrivateTextBox = New System.Windows.Forms.TextBox
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.PhoneBusinessTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.PostCodeTextBox = New System.Windows.Forms.TextBox
        Me.CountryComboBox = New System.Windows.Forms.ComboBox
        Me.FamilyNameTextBox = New System.Windows.Forms.TextBox
        Me.GivenNameTextBox = New System.Windows.Forms.TextBox
        Me.ComboBoxAnrede = New System.Windows.Forms.ComboBox
        Me.TextBoxTitle = New System.Windows.Forms.TextBox
        Me.StreetTextBox = New System.Windows.Forms.TextBox
        Me.TabPageDetails = New System.Windows.Forms.TabPage
        Me.GroupBoxUserFields = New System.Windows.Forms.GroupBox
        Me.LinkLabelPicture = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStripPicBox = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuItemSelectPic = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemRemovePic = New System.Windows.Forms.ToolStripMenuItem
        Me.UserDate1DateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.UserText1TextBox = New System.Windows.Forms.TextBox
        Me.GroupBoxDeliveryAddress = New System.Windows.Forms.GroupBox
        Me.Date1DateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Text1TextBox = New System.Windows.Forms.TextBox
        Me.DeliveryPhoneTextBox = New System.Windows.Forms.TextBox
        Me.DeliveryCityTextBox = New System.Windows.Forms.TextBox
        Me.DeliveryStreetTextBox = New System.Windows.Forms.TextBox
        Me.TabPageOffert = New System.Windows.Forms.TabPage
        Me.TabPageLieferscheine = New System.Windows.Forms.TabPage
        Me.TabPageInvoices = New System.Windows.Forms.TabPage
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonFirst = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonPrevious = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TextBoxPosition = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonNext = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonMoveLast = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonNewItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonCalc = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ProcessCalculator = New System.Diagnostics.Process
        Me.OpenFileDialogImage = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OleDbCommandStore = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnectionStore = New System.Data.OleDb.OleDbConnection
        Me.InvoicesTableAdapter = New MyBusiness.InvoicesDataSetInvoicesTableAdapters.InvoicesTableAdapter
        Me.InvoicesTableAdapterManager = New MyBusiness.InvoicesDataSetInvoicesTableAdapters.TableAdapterManager
        Me.DeliveryNotesTableAdapter = New MyBusiness.DataSet_Business20XX_DeliveryNotesTableAdapters.DeliveryNotesTableAdapter
        Me.DeliveryNotesTableAdapterManager = New MyBusiness.DataSet_Business20XX_DeliveryNotesTableAdapters.TableAdapterManager
        Me.CustomersTableAdapter = New MyBusiness.StoreDataSetCustomersTableAdapters.CustomersTableAdapter
        Me.CustomersTableAdapterManager = New MyBusiness.StoreDataSetCustomersTableAdapters.TableAdapterManager
        Me.OfferteTableAdapter = New MyBusiness.DataSet_Business20XX_OfferteTableAdapters.OfferteTableAdapter
        Me.OfferteTableAdapterManager = New MyBusiness.DataSet_Business20XX_OfferteTableAdapters.TableAdapterManager
        CustomerGroupLabel = New System.Windows.Forms.Label
        CompanyNameLabel = New System.Windows.Forms.Label
        CustomerNoLabel = New System.Windows.Forms.Label
        TaxNumberLabel = New System.Windows.Forms.Label
        TitleLabel = New System.Windows.Forms.Label
        AnredeLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        PostCodeLabel = New System.Windows.Forms.Label
        FamilyNameLabel = New System.Windows.Forms.Label
        GivenNameLabel = New System.Windows.Forms.Label
        CountryLabel = New System.Windows.Forms.Label
        TaxIDLabel = New System.Windows.Forms.Label
        PhoneBusinessLabel = New System.Windows.Forms.Label
        FaxLabel = New System.Windows.Forms.Label
        PhonePrivateLabel = New System.Windows.Forms.Label
        PhoneMobileLabel = New System.Windows.Forms.Label
        DiscountPercentLabel = New System.Windows.Forms.Label
        DeliveryStreetLabel = New System.Windows.Forms.Label
        DeliveryCityLabel = New System.Windows.Forms.Label
        DeliveryPhoneLabel = New System.Windows.Forms.Label
        Text1Label = New System.Windows.Forms.Label
        UserText1Label = New System.Windows.Forms.Label
        UserDate1Label = New System.Windows.Forms.Label
        Date1Label = New System.Windows.Forms.Label
        PayDaysLabel = New System.Windows.Forms.Label
        FirstRegisteredLabel = New System.Windows.Forms.Label
        StreetLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBoxReport.SuspendLayout()
        Me.GroupBoxFilter.SuspendLayout()
        Me.GroupBoxSearch.SuspendLayout()
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBoxInvUser.SuspendLayout()
        Me.GroupBoxStatus.SuspendLayout()
        CType(Me.InvoicesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesDataSetInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBoxUser.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DeliveryNotesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Business20XX_DeliveryNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.OfferteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfferteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Business20XX_Offerte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlCustomers.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControlCustomerDetails.SuspendLayout()
        Me.TabPageCustomer.SuspendLayout()
        CType(Me.CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomersBindingNavigator.SuspendLayout()
        Me.GroupBoxCustomer.SuspendLayout()
        Me.GroupBoxNameAddress.SuspendLayout()
        Me.GroupBoxConditions.SuspendLayout()
        CType(Me.PayDaysNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageDetails.SuspendLayout()
        Me.GroupBoxUserFields.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripPicBox.SuspendLayout()
        Me.GroupBoxDeliveryAddress.SuspendLayout()
        Me.TabPageOffert.SuspendLayout()
        Me.TabPageLieferscheine.SuspendLayout()
        Me.TabPageInvoices.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CustomerGroupLabel
        '
        resources.ApplyResources(CustomerGroupLabel, "CustomerGroupLabel")
        CustomerGroupLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        CustomerGroupLabel.Name = "CustomerGroupLabel"
        '
        'CompanyNameLabel
        '
        resources.ApplyResources(CompanyNameLabel, "CompanyNameLabel")
        CompanyNameLabel.ForeColor = System.Drawing.Color.Teal
        CompanyNameLabel.Name = "CompanyNameLabel"
        '
        'CustomerNoLabel
        '
        resources.ApplyResources(CustomerNoLabel, "CustomerNoLabel")
        CustomerNoLabel.ForeColor = System.Drawing.Color.Teal
        CustomerNoLabel.Name = "CustomerNoLabel"
        '
        'TaxNumberLabel
        '
        resources.ApplyResources(TaxNumberLabel, "TaxNumberLabel")
        TaxNumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        TaxNumberLabel.Name = "TaxNumberLabel"
        '
        'TitleLabel
        '
        resources.ApplyResources(TitleLabel, "TitleLabel")
        TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        TitleLabel.Name = "TitleLabel"
        '
        'AnredeLabel
        '
        resources.ApplyResources(AnredeLabel, "AnredeLabel")
        AnredeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        AnredeLabel.Name = "AnredeLabel"
        '
        'PostCodeLabel
        '
        resources.ApplyResources(PostCodeLabel, "PostCodeLabel")
        PostCodeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        PostCodeLabel.Name = "PostCodeLabel"
        '
        'CityLabel
        '
        resources.ApplyResources(CityLabel, "CityLabel")
        CityLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        CityLabel.Name = "CityLabel"
        '
        'FamilyNameLabel
        '
        resources.ApplyResources(FamilyNameLabel, "FamilyNameLabel")
        FamilyNameLabel.ForeColor = System.Drawing.Color.Teal
        FamilyNameLabel.Name = "FamilyNameLabel"
        '
        'GivenNameLabel
        '
        resources.ApplyResources(GivenNameLabel, "GivenNameLabel")
        GivenNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        GivenNameLabel.Name = "GivenNameLabel"
        '
        'CountryLabel
        '
        resources.ApplyResources(CountryLabel, "CountryLabel")
        CountryLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        CountryLabel.Name = "CountryLabel"
        '
        'TaxIDLabel
        '
        resources.ApplyResources(TaxIDLabel, "TaxIDLabel")
        TaxIDLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        TaxIDLabel.Name = "TaxIDLabel"
        '
        'PhoneBusinessLabel
        '
        resources.ApplyResources(PhoneBusinessLabel, "PhoneBusinessLabel")
        PhoneBusinessLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        PhoneBusinessLabel.Name = "PhoneBusinessLabel"
        '
        'FaxLabel
        '
        resources.ApplyResources(FaxLabel, "FaxLabel")
        FaxLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        FaxLabel.Name = "FaxLabel"
        '
        'PhonePrivateLabel
        '
        resources.ApplyResources(PhonePrivateLabel, "PhonePrivateLabel")
        PhonePrivateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        PhonePrivateLabel.Name = "PhonePrivateLabel"
        '
        'PhoneMobileLabel
        '
        resources.ApplyResources(PhoneMobileLabel, "PhoneMobileLabel")
        PhoneMobileLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        PhoneMobileLabel.Name = "PhoneMobileLabel"
        '
        'DiscountPercentLabel
        '
        resources.ApplyResources(DiscountPercentLabel, "DiscountPercentLabel")
        DiscountPercentLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DiscountPercentLabel.Name = "DiscountPercentLabel"
        '
        'DeliveryStreetLabel
        '
        resources.ApplyResources(DeliveryStreetLabel, "DeliveryStreetLabel")
        DeliveryStreetLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DeliveryStreetLabel.Name = "DeliveryStreetLabel"
        '
        'DeliveryCityLabel
        '
        resources.ApplyResources(DeliveryCityLabel, "DeliveryCityLabel")
        DeliveryCityLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DeliveryCityLabel.Name = "DeliveryCityLabel"
        '
        'DeliveryPhoneLabel
        '
        resources.ApplyResources(DeliveryPhoneLabel, "DeliveryPhoneLabel")
        DeliveryPhoneLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DeliveryPhoneLabel.Name = "DeliveryPhoneLabel"
        '
        'Text1Label
        '
        resources.ApplyResources(Text1Label, "Text1Label")
        Text1Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CustomersUserText1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Text1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Text1Label.Name = "Text1Label"
        Text1Label.Text = My.MySettings.Default.CustomersUserText1
        '
        'UserText1Label
        '
        resources.ApplyResources(UserText1Label, "UserText1Label")
        UserText1Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CustomersUserText2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        UserText1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        UserText1Label.Name = "UserText1Label"
        UserText1Label.Text = My.MySettings.Default.CustomersUserText2
        '
        'UserDate1Label
        '
        resources.ApplyResources(UserDate1Label, "UserDate1Label")
        UserDate1Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CustomersUserDate2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        UserDate1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        UserDate1Label.Name = "UserDate1Label"
        UserDate1Label.Text = My.MySettings.Default.CustomersUserDate2
        '
        'Date1Label
        '
        resources.ApplyResources(Date1Label, "Date1Label")
        Date1Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CustomersUserDate1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Date1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Date1Label.Name = "Date1Label"
        Date1Label.Text = My.MySettings.Default.CustomersUserDate1
        '
        'PayDaysLabel
        '
        resources.ApplyResources(PayDaysLabel, "PayDaysLabel")
        PayDaysLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        PayDaysLabel.Name = "PayDaysLabel"
        '
        'FirstRegisteredLabel
        '
        resources.ApplyResources(FirstRegisteredLabel, "FirstRegisteredLabel")
        FirstRegisteredLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        FirstRegisteredLabel.Name = "FirstRegisteredLabel"
        '
        'StreetLabel
        '
        resources.ApplyResources(StreetLabel, "StreetLabel")
        StreetLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        StreetLabel.Name = "StreetLabel"
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxReport)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxFilter)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxSearch)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.CustomersDataGridView)
        '
        'GroupBoxReport
        '
        Me.GroupBoxReport.Controls.Add(Me.ButtonReport)
        resources.ApplyResources(Me.GroupBoxReport, "GroupBoxReport")
        Me.GroupBoxReport.Name = "GroupBoxReport"
        Me.GroupBoxReport.TabStop = False
        '
        'ButtonReport
        '
        resources.ApplyResources(Me.ButtonReport, "ButtonReport")
        Me.ButtonReport.Name = "ButtonReport"
        Me.ButtonReport.UseVisualStyleBackColor = True
        '
        'GroupBoxFilter
        '
        Me.GroupBoxFilter.Controls.Add(Me.ButtonFilter)
        Me.GroupBoxFilter.Controls.Add(Me.ButtonClearFilter)
        Me.GroupBoxFilter.Controls.Add(Me.GroupComboBoxFilter)
        resources.ApplyResources(Me.GroupBoxFilter, "GroupBoxFilter")
        Me.GroupBoxFilter.Name = "GroupBoxFilter"
        Me.GroupBoxFilter.TabStop = False
        '
        'ButtonFilter
        '
        resources.ApplyResources(Me.ButtonFilter, "ButtonFilter")
        Me.ButtonFilter.Name = "ButtonFilter"
        Me.ToolTip1.SetToolTip(Me.ButtonFilter, resources.GetString("ButtonFilter.ToolTip"))
        Me.ButtonFilter.UseVisualStyleBackColor = True
        '
        'ButtonClearFilter
        '
        resources.ApplyResources(Me.ButtonClearFilter, "ButtonClearFilter")
        Me.ButtonClearFilter.Name = "ButtonClearFilter"
        Me.ToolTip1.SetToolTip(Me.ButtonClearFilter, resources.GetString("ButtonClearFilter.ToolTip"))
        Me.ButtonClearFilter.UseVisualStyleBackColor = True
        '
        'GroupComboBoxFilter
        '
        Me.GroupComboBoxFilter.FormattingEnabled = True
        resources.ApplyResources(Me.GroupComboBoxFilter, "GroupComboBoxFilter")
        Me.GroupComboBoxFilter.Name = "GroupComboBoxFilter"
        '
        'GroupBoxSearch
        '
        Me.GroupBoxSearch.Controls.Add(Me.ComboBoxSort)
        Me.GroupBoxSearch.Controls.Add(Me.ButtonShowAll)
        Me.GroupBoxSearch.Controls.Add(Me.ButtonSearch)
        Me.GroupBoxSearch.Controls.Add(Me.ButtonClear)
        Me.GroupBoxSearch.Controls.Add(Me.TextBoxSearch)
        resources.ApplyResources(Me.GroupBoxSearch, "GroupBoxSearch")
        Me.GroupBoxSearch.Name = "GroupBoxSearch"
        Me.GroupBoxSearch.TabStop = False
        '
        'ComboBoxSort
        '
        Me.ComboBoxSort.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SortCustomersBy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxSort.FormattingEnabled = True
        Me.ComboBoxSort.Items.AddRange(New Object() {resources.GetString("ComboBoxSort.Items"), resources.GetString("ComboBoxSort.Items1")})
        resources.ApplyResources(Me.ComboBoxSort, "ComboBoxSort")
        Me.ComboBoxSort.Name = "ComboBoxSort"
        Me.ComboBoxSort.TabStop = False
        Me.ComboBoxSort.Text = My.MySettings.Default.SortCustomersBy
        '
        'ButtonShowAll
        '
        resources.ApplyResources(Me.ButtonShowAll, "ButtonShowAll")
        Me.ButtonShowAll.Name = "ButtonShowAll"
        Me.ToolTip1.SetToolTip(Me.ButtonShowAll, resources.GetString("ButtonShowAll.ToolTip"))
        Me.ButtonShowAll.UseVisualStyleBackColor = True
        '
        'ButtonSearch
        '
        resources.ApplyResources(Me.ButtonSearch, "ButtonSearch")
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ToolTip1.SetToolTip(Me.ButtonSearch, resources.GetString("ButtonSearch.ToolTip"))
        Me.ButtonSearch.UseVisualStyleBackColor = True
        '
        'ButtonClear
        '
        resources.ApplyResources(Me.ButtonClear, "ButtonClear")
        Me.ButtonClear.Name = "ButtonClear"
        Me.ToolTip1.SetToolTip(Me.ButtonClear, resources.GetString("ButtonClear.ToolTip"))
        Me.ButtonClear.UseVisualStyleBackColor = True
        '
        'TextBoxSearch
        '
        Me.TextBoxSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxSearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        resources.ApplyResources(Me.TextBoxSearch, "TextBoxSearch")
        Me.TextBoxSearch.Name = "TextBoxSearch"
        '
        'CustomersDataGridView
        '
        Me.CustomersDataGridView.AllowUserToAddRows = False
        Me.CustomersDataGridView.AllowUserToResizeRows = False
        Me.CustomersDataGridView.AutoGenerateColumns = False
        Me.CustomersDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.CustomersDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CustomersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.CustomersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.CustomerCompanyName, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.CustomersDataGridView.DataSource = Me.CustomersBindingSource
        resources.ApplyResources(Me.CustomersDataGridView, "CustomersDataGridView")
        Me.CustomersDataGridView.MultiSelect = False
        Me.CustomersDataGridView.Name = "CustomersDataGridView"
        Me.CustomersDataGridView.ReadOnly = True
        Me.CustomersDataGridView.RowHeadersVisible = False
        Me.CustomersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "AutoID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CustomerNo"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CustomerCompanyName
        '
        Me.CustomerCompanyName.DataPropertyName = "CompanyName"
        resources.ApplyResources(Me.CustomerCompanyName, "CustomerCompanyName")
        Me.CustomerCompanyName.Name = "CustomerCompanyName"
        Me.CustomerCompanyName.ReadOnly = True
        Me.CustomerCompanyName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "IsCompany"
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn1, "DataGridViewCheckBoxColumn1")
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CustomerGroup"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "FirstRegistered"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ContactPerson"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "TaxNumber"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "TaxID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Anrede"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Title"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "GivenName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "FamilyName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Street"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PostCode"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "City"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Country"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "EUCountry"
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn2, "DataGridViewCheckBoxColumn2")
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Language"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "PhoneBusiness"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "PhonePrivate"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "PhoneMobile"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Fax"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Email1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn22, "DataGridViewTextBoxColumn22")
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Email2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn23, "DataGridViewTextBoxColumn23")
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Homepage"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn24, "DataGridViewTextBoxColumn24")
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "DiscountPercent"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.DataGridViewTextBoxColumn25, "DataGridViewTextBoxColumn25")
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "NoReminder"
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn3, "DataGridViewCheckBoxColumn3")
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "NoTax"
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn4, "DataGridViewCheckBoxColumn4")
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Comments"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn26, "DataGridViewTextBoxColumn26")
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "PayBehaviour"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn27, "DataGridViewTextBoxColumn27")
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "PayConditions"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn28, "DataGridViewTextBoxColumn28")
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "PayDays"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn29, "DataGridViewTextBoxColumn29")
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "DeliveryStreet"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn30, "DataGridViewTextBoxColumn30")
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "DeliveryCity"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn31, "DataGridViewTextBoxColumn31")
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "DeliveryPhone"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn32, "DataGridViewTextBoxColumn32")
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Image"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn33, "DataGridViewTextBoxColumn33")
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "UserText1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn34, "DataGridViewTextBoxColumn34")
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "UserText2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn35, "DataGridViewTextBoxColumn35")
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "UserText3"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn36, "DataGridViewTextBoxColumn36")
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Text1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn37, "DataGridViewTextBoxColumn37")
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Text2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn38, "DataGridViewTextBoxColumn38")
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Text3"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn39, "DataGridViewTextBoxColumn39")
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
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
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBoxInvUser)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBoxStatus)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.InvoicesDataGridView)
        '
        'GroupBoxInvUser
        '
        Me.GroupBoxInvUser.Controls.Add(Me.TextBoxInvoicedBy)
        Me.GroupBoxInvUser.Controls.Add(Me.LabelInvUserBy)
        resources.ApplyResources(Me.GroupBoxInvUser, "GroupBoxInvUser")
        Me.GroupBoxInvUser.Name = "GroupBoxInvUser"
        Me.GroupBoxInvUser.TabStop = False
        '
        'TextBoxInvoicedBy
        '
        Me.TextBoxInvoicedBy.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxInvoicedBy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxInvoicedBy.ForeColor = System.Drawing.Color.Navy
        resources.ApplyResources(Me.TextBoxInvoicedBy, "TextBoxInvoicedBy")
        Me.TextBoxInvoicedBy.Name = "TextBoxInvoicedBy"
        '
        'LabelInvUserBy
        '
        resources.ApplyResources(Me.LabelInvUserBy, "LabelInvUserBy")
        Me.LabelInvUserBy.ForeColor = System.Drawing.Color.Navy
        Me.LabelInvUserBy.Name = "LabelInvUserBy"
        '
        'GroupBoxStatus
        '
        Me.GroupBoxStatus.Controls.Add(Me.ButtonPaid)
        Me.GroupBoxStatus.Controls.Add(Me.LabelDate)
        Me.GroupBoxStatus.Controls.Add(Me.ButtonOverdue)
        Me.GroupBoxStatus.Controls.Add(Me.DateTimePickerPaid)
        Me.GroupBoxStatus.Controls.Add(Me.ButtonUnpaid)
        resources.ApplyResources(Me.GroupBoxStatus, "GroupBoxStatus")
        Me.GroupBoxStatus.Name = "GroupBoxStatus"
        Me.GroupBoxStatus.TabStop = False
        '
        'ButtonPaid
        '
        Me.ButtonPaid.BackColor = My.MySettings.Default.ColorPaid
        resources.ApplyResources(Me.ButtonPaid, "ButtonPaid")
        Me.ButtonPaid.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorPaid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonPaid.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorLabel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonPaid.ForeColor = My.MySettings.Default.ColorLabel
        Me.ButtonPaid.Image = My.Resources.Resources.OK
        Me.ButtonPaid.Name = "ButtonPaid"
        Me.ToolTip1.SetToolTip(Me.ButtonPaid, resources.GetString("ButtonPaid.ToolTip"))
        Me.ButtonPaid.UseVisualStyleBackColor = False
        '
        'LabelDate
        '
        resources.ApplyResources(Me.LabelDate, "LabelDate")
        Me.LabelDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDate.Name = "LabelDate"
        '
        'ButtonOverdue
        '
        Me.ButtonOverdue.BackColor = My.MySettings.Default.ColorOverdue
        Me.ButtonOverdue.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorOverdue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonOverdue.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorLabel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonOverdue, "ButtonOverdue")
        Me.ButtonOverdue.ForeColor = My.MySettings.Default.ColorLabel
        Me.ButtonOverdue.Name = "ButtonOverdue"
        Me.ButtonOverdue.UseVisualStyleBackColor = False
        '
        'DateTimePickerPaid
        '
        Me.DateTimePickerPaid.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerPaid, "DateTimePickerPaid")
        Me.DateTimePickerPaid.Name = "DateTimePickerPaid"
        '
        'ButtonUnpaid
        '
        Me.ButtonUnpaid.BackColor = My.MySettings.Default.ColorUnpaid
        Me.ButtonUnpaid.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorUnpaid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonUnpaid.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorLabel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonUnpaid, "ButtonUnpaid")
        Me.ButtonUnpaid.ForeColor = My.MySettings.Default.ColorLabel
        Me.ButtonUnpaid.Name = "ButtonUnpaid"
        Me.ToolTip1.SetToolTip(Me.ButtonUnpaid, resources.GetString("ButtonUnpaid.ToolTip"))
        Me.ButtonUnpaid.UseVisualStyleBackColor = False
        '
        'InvoicesDataGridView
        '
        Me.InvoicesDataGridView.AllowUserToAddRows = False
        Me.InvoicesDataGridView.AllowUserToDeleteRows = False
        Me.InvoicesDataGridView.AllowUserToResizeRows = False
        Me.InvoicesDataGridView.AutoGenerateColumns = False
        Me.InvoicesDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.InvoicesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvoicesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.InvoicesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.PDFInvoiceID, Me.CustomerName, Me.DataGridViewTextBoxColumn46, Me.strInvMemoM, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn67, Me.PaidYN, Me.DatePaid, Me.Overdue1YN, Me.OverdueDate1, Me.Overdue2YN, Me.OverdueDate2, Me.Overdue3YN, Me.OverdueDate3, Me.strMemoInvText, Me.InvIssuedByCompUser, Me.ColumnInvEnde})
        Me.InvoicesDataGridView.DataSource = Me.InvoicesBindingSource
        resources.ApplyResources(Me.InvoicesDataGridView, "InvoicesDataGridView")
        Me.InvoicesDataGridView.MultiSelect = False
        Me.InvoicesDataGridView.Name = "InvoicesDataGridView"
        Me.InvoicesDataGridView.RowHeadersVisible = False
        Me.InvoicesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InvoicesDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "strInvoiceNo"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle39
        resources.ApplyResources(Me.DataGridViewTextBoxColumn42, "DataGridViewTextBoxColumn42")
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "InvoiceDate"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle41
        resources.ApplyResources(Me.DataGridViewTextBoxColumn43, "DataGridViewTextBoxColumn43")
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'PDFInvoiceID
        '
        Me.PDFInvoiceID.DataPropertyName = "PDFInvoiceID"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PDFInvoiceID.DefaultCellStyle = DataGridViewCellStyle42
        resources.ApplyResources(Me.PDFInvoiceID, "PDFInvoiceID")
        Me.PDFInvoiceID.Name = "PDFInvoiceID"
        Me.PDFInvoiceID.ReadOnly = True
        '
        'CustomerName
        '
        Me.CustomerName.DataPropertyName = "CustomerName"
        DataGridViewCellStyle43.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.CustomerName.DefaultCellStyle = DataGridViewCellStyle43
        resources.ApplyResources(Me.CustomerName, "CustomerName")
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.ReadOnly = True
        Me.CustomerName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "CustomerNo"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle44
        resources.ApplyResources(Me.DataGridViewTextBoxColumn46, "DataGridViewTextBoxColumn46")
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'strInvMemoM
        '
        Me.strInvMemoM.DataPropertyName = "strMemoM"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.strInvMemoM.DefaultCellStyle = DataGridViewCellStyle45
        resources.ApplyResources(Me.strInvMemoM, "strInvMemoM")
        Me.strInvMemoM.Name = "strInvMemoM"
        Me.strInvMemoM.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.strInvMemoM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "InvoiceReceivableDebit"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn51.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.DataGridViewTextBoxColumn51, "DataGridViewTextBoxColumn51")
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "DueDate"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn67.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.DataGridViewTextBoxColumn67, "DataGridViewTextBoxColumn67")
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'PaidYN
        '
        Me.PaidYN.DataPropertyName = "PaidYN"
        resources.ApplyResources(Me.PaidYN, "PaidYN")
        Me.PaidYN.Name = "PaidYN"
        '
        'DatePaid
        '
        Me.DatePaid.DataPropertyName = "PaymentReceivedDate"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DatePaid.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.DatePaid, "DatePaid")
        Me.DatePaid.Name = "DatePaid"
        '
        'Overdue1YN
        '
        Me.Overdue1YN.DataPropertyName = "Overdue1YN"
        resources.ApplyResources(Me.Overdue1YN, "Overdue1YN")
        Me.Overdue1YN.Name = "Overdue1YN"
        '
        'OverdueDate1
        '
        Me.OverdueDate1.DataPropertyName = "OverdueDate1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OverdueDate1.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.OverdueDate1, "OverdueDate1")
        Me.OverdueDate1.Name = "OverdueDate1"
        '
        'Overdue2YN
        '
        Me.Overdue2YN.DataPropertyName = "Overdue2YN"
        resources.ApplyResources(Me.Overdue2YN, "Overdue2YN")
        Me.Overdue2YN.Name = "Overdue2YN"
        '
        'OverdueDate2
        '
        Me.OverdueDate2.DataPropertyName = "OverdueDate2"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OverdueDate2.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.OverdueDate2, "OverdueDate2")
        Me.OverdueDate2.Name = "OverdueDate2"
        '
        'Overdue3YN
        '
        Me.Overdue3YN.DataPropertyName = "Overdue3YN"
        resources.ApplyResources(Me.Overdue3YN, "Overdue3YN")
        Me.Overdue3YN.Name = "Overdue3YN"
        '
        'OverdueDate3
        '
        Me.OverdueDate3.DataPropertyName = "OverdueDate3"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OverdueDate3.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.OverdueDate3, "OverdueDate3")
        Me.OverdueDate3.Name = "OverdueDate3"
        '
        'strMemoInvText
        '
        Me.strMemoInvText.DataPropertyName = "strMemoText"
        resources.ApplyResources(Me.strMemoInvText, "strMemoInvText")
        Me.strMemoInvText.Name = "strMemoInvText"
        '
        'InvIssuedByCompUser
        '
        Me.InvIssuedByCompUser.DataPropertyName = "IssuedByCompUser"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.InvIssuedByCompUser.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.InvIssuedByCompUser, "InvIssuedByCompUser")
        Me.InvIssuedByCompUser.Name = "InvIssuedByCompUser"
        Me.InvIssuedByCompUser.ReadOnly = True
        '
        'ColumnInvEnde
        '
        Me.ColumnInvEnde.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        resources.ApplyResources(Me.ColumnInvEnde, "ColumnInvEnde")
        Me.ColumnInvEnde.Name = "ColumnInvEnde"
        Me.ColumnInvEnde.ReadOnly = True
        '
        'InvoicesBindingSource
        '
        Me.InvoicesBindingSource.DataMember = "Invoices"
        Me.InvoicesBindingSource.DataSource = Me.InvoicesDataSetInvoices
        '
        'InvoicesDataSetInvoices
        '
        Me.InvoicesDataSetInvoices.DataSetName = "InvoicesDataSetInvoices"
        Me.InvoicesDataSetInvoices.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer3
        '
        resources.ApplyResources(Me.SplitContainer3, "SplitContainer3")
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.GroupBoxUser)
        Me.SplitContainer3.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.DeliveryNotesDataGridView)
        Me.SplitContainer3.TabStop = False
        '
        'GroupBoxUser
        '
        Me.GroupBoxUser.Controls.Add(Me.TextBoxBilledUser)
        Me.GroupBoxUser.Controls.Add(Me.TextBoxDLUser)
        Me.GroupBoxUser.Controls.Add(Me.LabelBilledBy)
        Me.GroupBoxUser.Controls.Add(Me.LabelDNUserBy)
        resources.ApplyResources(Me.GroupBoxUser, "GroupBoxUser")
        Me.GroupBoxUser.Name = "GroupBoxUser"
        Me.GroupBoxUser.TabStop = False
        '
        'TextBoxBilledUser
        '
        Me.TextBoxBilledUser.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxBilledUser.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBilledUser.ForeColor = System.Drawing.Color.Navy
        resources.ApplyResources(Me.TextBoxBilledUser, "TextBoxBilledUser")
        Me.TextBoxBilledUser.Name = "TextBoxBilledUser"
        '
        'TextBoxDLUser
        '
        Me.TextBoxDLUser.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxDLUser.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDLUser.ForeColor = System.Drawing.Color.Navy
        resources.ApplyResources(Me.TextBoxDLUser, "TextBoxDLUser")
        Me.TextBoxDLUser.Name = "TextBoxDLUser"
        '
        'LabelBilledBy
        '
        resources.ApplyResources(Me.LabelBilledBy, "LabelBilledBy")
        Me.LabelBilledBy.ForeColor = System.Drawing.Color.Navy
        Me.LabelBilledBy.Name = "LabelBilledBy"
        '
        'LabelDNUserBy
        '
        resources.ApplyResources(Me.LabelDNUserBy, "LabelDNUserBy")
        Me.LabelDNUserBy.ForeColor = System.Drawing.Color.Navy
        Me.LabelDNUserBy.Name = "LabelDNUserBy"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonVerrechnen)
        Me.GroupBox1.Controls.Add(Me.ButtonBilled)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ButtonPartly)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerBilled)
        Me.GroupBox1.Controls.Add(Me.ButtonNotBilled)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ButtonVerrechnen
        '
        Me.ButtonVerrechnen.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ButtonVerrechnen.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorLSLabel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonVerrechnen, "ButtonVerrechnen")
        Me.ButtonVerrechnen.ForeColor = My.MySettings.Default.ColorLSLabel
        Me.ButtonVerrechnen.Name = "ButtonVerrechnen"
        Me.ToolTip1.SetToolTip(Me.ButtonVerrechnen, resources.GetString("ButtonVerrechnen.ToolTip"))
        Me.ButtonVerrechnen.UseVisualStyleBackColor = False
        '
        'ButtonBilled
        '
        Me.ButtonBilled.BackColor = My.MySettings.Default.ColorPaid
        resources.ApplyResources(Me.ButtonBilled, "ButtonBilled")
        Me.ButtonBilled.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorPaid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonBilled.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorLabel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonBilled.ForeColor = My.MySettings.Default.ColorLabel
        Me.ButtonBilled.Name = "ButtonBilled"
        Me.ToolTip1.SetToolTip(Me.ButtonBilled, resources.GetString("ButtonBilled.ToolTip"))
        Me.ButtonBilled.UseVisualStyleBackColor = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Name = "Label1"
        '
        'ButtonPartly
        '
        Me.ButtonPartly.BackColor = My.MySettings.Default.ColorPartlyBilled
        Me.ButtonPartly.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorPartlyBilled", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonPartly.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorLSLabel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonPartly, "ButtonPartly")
        Me.ButtonPartly.ForeColor = My.MySettings.Default.ColorLSLabel
        Me.ButtonPartly.Name = "ButtonPartly"
        Me.ToolTip1.SetToolTip(Me.ButtonPartly, resources.GetString("ButtonPartly.ToolTip"))
        Me.ButtonPartly.UseVisualStyleBackColor = False
        '
        'DateTimePickerBilled
        '
        Me.DateTimePickerBilled.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerBilled, "DateTimePickerBilled")
        Me.DateTimePickerBilled.Name = "DateTimePickerBilled"
        '
        'ButtonNotBilled
        '
        Me.ButtonNotBilled.BackColor = My.MySettings.Default.ColorNotBilled
        Me.ButtonNotBilled.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorNotBilled", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonNotBilled.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorLSLabel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonNotBilled, "ButtonNotBilled")
        Me.ButtonNotBilled.ForeColor = My.MySettings.Default.ColorLSLabel
        Me.ButtonNotBilled.Name = "ButtonNotBilled"
        Me.ToolTip1.SetToolTip(Me.ButtonNotBilled, resources.GetString("ButtonNotBilled.ToolTip"))
        Me.ButtonNotBilled.UseVisualStyleBackColor = False
        '
        'DeliveryNotesDataGridView
        '
        Me.DeliveryNotesDataGridView.AllowUserToAddRows = False
        Me.DeliveryNotesDataGridView.AllowUserToDeleteRows = False
        Me.DeliveryNotesDataGridView.AllowUserToResizeRows = False
        Me.DeliveryNotesDataGridView.AutoGenerateColumns = False
        Me.DeliveryNotesDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DeliveryNotesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DeliveryNotesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DeliveryNotesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.strDeliveryNoteNo, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn44, Me.ColumnPDFDeliveryNoteID, Me.LSCustomerName, Me.ColumnCustomerNo, Me.DataGridViewTextBoxColumn49, Me.strLSMemoM, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn52, Me.ColumnTotalGross, Me.IssuedByCompUser, Me.ColumnInvoiced, Me.ColumnDateBilled, Me.InvoicedByCompUser, Me.DataGridViewTextBoxColumn54, Me.strLSMemoText, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.ColumnstrInvoiceNo, Me.ColumnPDFInvoiceID, Me.ColumnEnde})
        Me.DeliveryNotesDataGridView.DataSource = Me.DeliveryNotesBindingSource
        resources.ApplyResources(Me.DeliveryNotesDataGridView, "DeliveryNotesDataGridView")
        Me.DeliveryNotesDataGridView.MultiSelect = False
        Me.DeliveryNotesDataGridView.Name = "DeliveryNotesDataGridView"
        Me.DeliveryNotesDataGridView.ReadOnly = True
        Me.DeliveryNotesDataGridView.RowHeadersVisible = False
        Me.DeliveryNotesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'strDeliveryNoteNo
        '
        Me.strDeliveryNoteNo.DataPropertyName = "strDeliveryNoteNo"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.strDeliveryNoteNo.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.strDeliveryNoteNo, "strDeliveryNoteNo")
        Me.strDeliveryNoteNo.Name = "strDeliveryNoteNo"
        Me.strDeliveryNoteNo.ReadOnly = True
        Me.strDeliveryNoteNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.strDeliveryNoteNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "AutoID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "intDeliveryNoteID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn40, "DataGridViewTextBoxColumn40")
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "DeliveryNoteDate"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.DataGridViewTextBoxColumn44, "DataGridViewTextBoxColumn44")
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'ColumnPDFDeliveryNoteID
        '
        Me.ColumnPDFDeliveryNoteID.DataPropertyName = "PDFDeliveryNoteID"
        resources.ApplyResources(Me.ColumnPDFDeliveryNoteID, "ColumnPDFDeliveryNoteID")
        Me.ColumnPDFDeliveryNoteID.Name = "ColumnPDFDeliveryNoteID"
        Me.ColumnPDFDeliveryNoteID.ReadOnly = True
        '
        'LSCustomerName
        '
        Me.LSCustomerName.DataPropertyName = "CustomerName"
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.LSCustomerName.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.LSCustomerName, "LSCustomerName")
        Me.LSCustomerName.Name = "LSCustomerName"
        Me.LSCustomerName.ReadOnly = True
        '
        'ColumnCustomerNo
        '
        Me.ColumnCustomerNo.DataPropertyName = "intCustomerNo"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnCustomerNo.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.ColumnCustomerNo, "ColumnCustomerNo")
        Me.ColumnCustomerNo.Name = "ColumnCustomerNo"
        Me.ColumnCustomerNo.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "strCustomerNo"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn49, "DataGridViewTextBoxColumn49")
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'strLSMemoM
        '
        Me.strLSMemoM.DataPropertyName = "strMemoM"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.strLSMemoM.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.strLSMemoM, "strLSMemoM")
        Me.strLSMemoM.Name = "strLSMemoM"
        Me.strLSMemoM.ReadOnly = True
        Me.strLSMemoM.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.strLSMemoM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "TaxID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn50, "DataGridViewTextBoxColumn50")
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "TotalNet"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn52, "DataGridViewTextBoxColumn52")
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'ColumnTotalGross
        '
        Me.ColumnTotalGross.DataPropertyName = "TotalGross"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ColumnTotalGross.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.ColumnTotalGross, "ColumnTotalGross")
        Me.ColumnTotalGross.Name = "ColumnTotalGross"
        Me.ColumnTotalGross.ReadOnly = True
        '
        'IssuedByCompUser
        '
        Me.IssuedByCompUser.DataPropertyName = "IssuedByCompUser"
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.IssuedByCompUser.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.IssuedByCompUser, "IssuedByCompUser")
        Me.IssuedByCompUser.Name = "IssuedByCompUser"
        Me.IssuedByCompUser.ReadOnly = True
        '
        'ColumnInvoiced
        '
        Me.ColumnInvoiced.DataPropertyName = "Invoiced"
        Me.ColumnInvoiced.FalseValue = "N"
        resources.ApplyResources(Me.ColumnInvoiced, "ColumnInvoiced")
        Me.ColumnInvoiced.IndeterminateValue = "T"
        Me.ColumnInvoiced.Name = "ColumnInvoiced"
        Me.ColumnInvoiced.ReadOnly = True
        Me.ColumnInvoiced.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnInvoiced.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColumnInvoiced.ThreeState = True
        Me.ColumnInvoiced.TrueValue = "Y"
        '
        'ColumnDateBilled
        '
        Me.ColumnDateBilled.DataPropertyName = "InvoiceDate"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnDateBilled.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.ColumnDateBilled, "ColumnDateBilled")
        Me.ColumnDateBilled.Name = "ColumnDateBilled"
        Me.ColumnDateBilled.ReadOnly = True
        '
        'InvoicedByCompUser
        '
        Me.InvoicedByCompUser.DataPropertyName = "InvoicedByCompUser"
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.InvoicedByCompUser.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.InvoicedByCompUser, "InvoicedByCompUser")
        Me.InvoicedByCompUser.Name = "InvoicedByCompUser"
        Me.InvoicedByCompUser.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "PaymentReceivedDate"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn54, "DataGridViewTextBoxColumn54")
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'strLSMemoText
        '
        Me.strLSMemoText.DataPropertyName = "strMemoText"
        resources.ApplyResources(Me.strLSMemoText, "strLSMemoText")
        Me.strLSMemoText.Name = "strLSMemoText"
        Me.strLSMemoText.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "IssuedByName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn56, "DataGridViewTextBoxColumn56")
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Text1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn57, "DataGridViewTextBoxColumn57")
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "Text2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn58, "DataGridViewTextBoxColumn58")
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Number1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn59, "DataGridViewTextBoxColumn59")
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Number2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn60, "DataGridViewTextBoxColumn60")
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Date1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn61, "DataGridViewTextBoxColumn61")
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Date2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn62, "DataGridViewTextBoxColumn62")
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "YesNo1"
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn5, "DataGridViewCheckBoxColumn5")
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "YesNo2"
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn6, "DataGridViewCheckBoxColumn6")
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.ReadOnly = True
        '
        'ColumnstrInvoiceNo
        '
        Me.ColumnstrInvoiceNo.DataPropertyName = "strInvoiceNo"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnstrInvoiceNo.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.ColumnstrInvoiceNo, "ColumnstrInvoiceNo")
        Me.ColumnstrInvoiceNo.Name = "ColumnstrInvoiceNo"
        Me.ColumnstrInvoiceNo.ReadOnly = True
        Me.ColumnstrInvoiceNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnstrInvoiceNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ColumnPDFInvoiceID
        '
        Me.ColumnPDFInvoiceID.DataPropertyName = "PDFInvoiceID"
        resources.ApplyResources(Me.ColumnPDFInvoiceID, "ColumnPDFInvoiceID")
        Me.ColumnPDFInvoiceID.Name = "ColumnPDFInvoiceID"
        Me.ColumnPDFInvoiceID.ReadOnly = True
        '
        'ColumnEnde
        '
        Me.ColumnEnde.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        resources.ApplyResources(Me.ColumnEnde, "ColumnEnde")
        Me.ColumnEnde.Name = "ColumnEnde"
        Me.ColumnEnde.ReadOnly = True
        '
        'DeliveryNotesBindingSource
        '
        Me.DeliveryNotesBindingSource.DataMember = "DeliveryNotes"
        Me.DeliveryNotesBindingSource.DataSource = Me.DataSet_Business20XX_DeliveryNotes
        '
        'DataSet_Business20XX_DeliveryNotes
        '
        Me.DataSet_Business20XX_DeliveryNotes.DataSetName = "DataSet_Business20XX_DeliveryNotes"
        Me.DataSet_Business20XX_DeliveryNotes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer4
        '
        resources.ApplyResources(Me.SplitContainer4, "SplitContainer4")
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox4)
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox2)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.OfferteDataGridView)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBoxDelUser)
        Me.GroupBox4.Controls.Add(Me.LabelDelNoteBy)
        Me.GroupBox4.Controls.Add(Me.TextBoxBilledBy)
        Me.GroupBox4.Controls.Add(Me.TextBoxOffertUser)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'TextBoxDelUser
        '
        Me.TextBoxDelUser.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxDelUser.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDelUser.ForeColor = System.Drawing.Color.Navy
        resources.ApplyResources(Me.TextBoxDelUser, "TextBoxDelUser")
        Me.TextBoxDelUser.Name = "TextBoxDelUser"
        '
        'LabelDelNoteBy
        '
        resources.ApplyResources(Me.LabelDelNoteBy, "LabelDelNoteBy")
        Me.LabelDelNoteBy.ForeColor = System.Drawing.Color.Navy
        Me.LabelDelNoteBy.Name = "LabelDelNoteBy"
        '
        'TextBoxBilledBy
        '
        Me.TextBoxBilledBy.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxBilledBy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBilledBy.ForeColor = System.Drawing.Color.Navy
        resources.ApplyResources(Me.TextBoxBilledBy, "TextBoxBilledBy")
        Me.TextBoxBilledBy.Name = "TextBoxBilledBy"
        '
        'TextBoxOffertUser
        '
        Me.TextBoxOffertUser.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxOffertUser.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxOffertUser.ForeColor = System.Drawing.Color.Navy
        resources.ApplyResources(Me.TextBoxOffertUser, "TextBoxOffertUser")
        Me.TextBoxOffertUser.Name = "TextBoxOffertUser"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Name = "Label4"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButtonDelNote)
        Me.GroupBox3.Controls.Add(Me.ButtonOffertVerrechnen)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'ButtonDelNote
        '
        Me.ButtonDelNote.BackColor = My.MySettings.Default.ColorOffertDelNote
        Me.ButtonDelNote.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorOffertDelNote", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonDelNote.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorOffertText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonDelNote, "ButtonDelNote")
        Me.ButtonDelNote.ForeColor = My.MySettings.Default.ColorOffertText
        Me.ButtonDelNote.Name = "ButtonDelNote"
        Me.ToolTip1.SetToolTip(Me.ButtonDelNote, resources.GetString("ButtonDelNote.ToolTip"))
        Me.ButtonDelNote.UseVisualStyleBackColor = False
        '
        'ButtonOffertVerrechnen
        '
        Me.ButtonOffertVerrechnen.BackColor = My.MySettings.Default.ColorOffertInvoiced
        Me.ButtonOffertVerrechnen.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorOffertInvoiced", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonOffertVerrechnen.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorOffertText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonOffertVerrechnen, "ButtonOffertVerrechnen")
        Me.ButtonOffertVerrechnen.ForeColor = My.MySettings.Default.ColorOffertText
        Me.ButtonOffertVerrechnen.Name = "ButtonOffertVerrechnen"
        Me.ButtonOffertVerrechnen.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonOrdered)
        Me.GroupBox2.Controls.Add(Me.ButtonSetDelNote)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.ButtonInvoiced)
        Me.GroupBox2.Controls.Add(Me.ButtonNoOrder)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ButtonOrdered
        '
        Me.ButtonOrdered.BackColor = My.MySettings.Default.ColorOffertOrdered
        Me.ButtonOrdered.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorOffertOrdered", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonOrdered.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorOffertText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonOrdered, "ButtonOrdered")
        Me.ButtonOrdered.ForeColor = My.MySettings.Default.ColorOffertText
        Me.ButtonOrdered.Name = "ButtonOrdered"
        Me.ButtonOrdered.UseVisualStyleBackColor = False
        '
        'ButtonSetDelNote
        '
        Me.ButtonSetDelNote.BackColor = My.MySettings.Default.ColorOffertDelNote
        Me.ButtonSetDelNote.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorOffertDelNote", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonSetDelNote.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorOffertText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonSetDelNote, "ButtonSetDelNote")
        Me.ButtonSetDelNote.ForeColor = My.MySettings.Default.ColorOffertText
        Me.ButtonSetDelNote.Name = "ButtonSetDelNote"
        Me.ButtonSetDelNote.UseVisualStyleBackColor = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'ButtonInvoiced
        '
        Me.ButtonInvoiced.BackColor = My.MySettings.Default.ColorOffertInvoiced
        Me.ButtonInvoiced.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorOffertInvoiced", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonInvoiced.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorOffertText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonInvoiced, "ButtonInvoiced")
        Me.ButtonInvoiced.ForeColor = My.MySettings.Default.ColorOffertText
        Me.ButtonInvoiced.Name = "ButtonInvoiced"
        Me.ButtonInvoiced.UseVisualStyleBackColor = False
        '
        'ButtonNoOrder
        '
        Me.ButtonNoOrder.BackColor = My.MySettings.Default.ColorOffertNotOrdered
        Me.ButtonNoOrder.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ColorOffertNotOrdered", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonNoOrder.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorOffertText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ButtonNoOrder, "ButtonNoOrder")
        Me.ButtonNoOrder.ForeColor = My.MySettings.Default.ColorOffertText
        Me.ButtonNoOrder.Name = "ButtonNoOrder"
        Me.ButtonNoOrder.UseVisualStyleBackColor = False
        '
        'OfferteDataGridView
        '
        Me.OfferteDataGridView.AllowUserToAddRows = False
        Me.OfferteDataGridView.AllowUserToDeleteRows = False
        Me.OfferteDataGridView.AllowUserToResizeRows = False
        Me.OfferteDataGridView.AutoGenerateColumns = False
        Me.OfferteDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.OfferteDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OfferteDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.OfferteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.OfferteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.strOffertNo, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn47, Me.OffertDate, Me.PDFOffertID, Me.CustomerNameOffert, Me.CustomerNo, Me.strMemoM, Me.OffertTotalGross, Me.OffertTotalNet, Me.TaxAmount, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.IssuedByCompUserOffert, Me.DataGridViewTextBoxColumn79, Me.strMemoText, Me.OfferAcceptedYN, Me.OfferAcceptedDate, Me.DelNoteYN, Me.DelNoteDate, Me.strDelNoteNo, Me.PDFDelNoteID, Me.DelNoteByCompUser, Me.InvoicedYN, Me.InvoiceDate, Me.strInvoiceNo, Me.PDFInvoiceIDOfferte, Me.InvoicedByCompUserOffert, Me.ColumnEndeOffert})
        Me.OfferteDataGridView.DataSource = Me.OfferteBindingSource
        resources.ApplyResources(Me.OfferteDataGridView, "OfferteDataGridView")
        Me.OfferteDataGridView.Name = "OfferteDataGridView"
        Me.OfferteDataGridView.ReadOnly = True
        Me.OfferteDataGridView.RowHeadersVisible = False
        Me.OfferteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'strOffertNo
        '
        Me.strOffertNo.DataPropertyName = "strOffertNo"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.strOffertNo.DefaultCellStyle = DataGridViewCellStyle36
        resources.ApplyResources(Me.strOffertNo, "strOffertNo")
        Me.strOffertNo.Name = "strOffertNo"
        Me.strOffertNo.ReadOnly = True
        Me.strOffertNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.strOffertNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "AutoID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn45, "DataGridViewTextBoxColumn45")
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "intOffertID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn47, "DataGridViewTextBoxColumn47")
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'OffertDate
        '
        Me.OffertDate.DataPropertyName = "OffertDate"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OffertDate.DefaultCellStyle = DataGridViewCellStyle37
        resources.ApplyResources(Me.OffertDate, "OffertDate")
        Me.OffertDate.Name = "OffertDate"
        Me.OffertDate.ReadOnly = True
        '
        'PDFOffertID
        '
        Me.PDFOffertID.DataPropertyName = "PDFOffertID"
        resources.ApplyResources(Me.PDFOffertID, "PDFOffertID")
        Me.PDFOffertID.Name = "PDFOffertID"
        Me.PDFOffertID.ReadOnly = True
        '
        'CustomerNameOffert
        '
        Me.CustomerNameOffert.DataPropertyName = "CustomerName"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.CustomerNameOffert.DefaultCellStyle = DataGridViewCellStyle38
        resources.ApplyResources(Me.CustomerNameOffert, "CustomerNameOffert")
        Me.CustomerNameOffert.Name = "CustomerNameOffert"
        Me.CustomerNameOffert.ReadOnly = True
        '
        'CustomerNo
        '
        Me.CustomerNo.DataPropertyName = "CustomerNo"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CustomerNo.DefaultCellStyle = DataGridViewCellStyle40
        resources.ApplyResources(Me.CustomerNo, "CustomerNo")
        Me.CustomerNo.Name = "CustomerNo"
        Me.CustomerNo.ReadOnly = True
        '
        'strMemoM
        '
        Me.strMemoM.DataPropertyName = "strMemoM"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.strMemoM.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.strMemoM, "strMemoM")
        Me.strMemoM.Name = "strMemoM"
        Me.strMemoM.ReadOnly = True
        Me.strMemoM.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.strMemoM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'OffertTotalGross
        '
        Me.OffertTotalGross.DataPropertyName = "OffertTotalGross"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.OffertTotalGross.DefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.OffertTotalGross, "OffertTotalGross")
        Me.OffertTotalGross.Name = "OffertTotalGross"
        Me.OffertTotalGross.ReadOnly = True
        '
        'OffertTotalNet
        '
        Me.OffertTotalNet.DataPropertyName = "OffertTotalNet"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.OffertTotalNet.DefaultCellStyle = DataGridViewCellStyle23
        resources.ApplyResources(Me.OffertTotalNet, "OffertTotalNet")
        Me.OffertTotalNet.Name = "OffertTotalNet"
        Me.OffertTotalNet.ReadOnly = True
        '
        'TaxAmount
        '
        Me.TaxAmount.DataPropertyName = "TaxAmount"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.TaxAmount.DefaultCellStyle = DataGridViewCellStyle24
        resources.ApplyResources(Me.TaxAmount, "TaxAmount")
        Me.TaxAmount.Name = "TaxAmount"
        Me.TaxAmount.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "tax0"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn70, "DataGridViewTextBoxColumn70")
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "TaxAmount0"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn71, "DataGridViewTextBoxColumn71")
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "tax1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn72, "DataGridViewTextBoxColumn72")
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "TaxAmount1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn73, "DataGridViewTextBoxColumn73")
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "tax2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn74, "DataGridViewTextBoxColumn74")
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "TaxAmount2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn75, "DataGridViewTextBoxColumn75")
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "tax3"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn76, "DataGridViewTextBoxColumn76")
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "TaxAmount3"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn77, "DataGridViewTextBoxColumn77")
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        '
        'IssuedByCompUserOffert
        '
        Me.IssuedByCompUserOffert.DataPropertyName = "IssuedByCompUser"
        resources.ApplyResources(Me.IssuedByCompUserOffert, "IssuedByCompUserOffert")
        Me.IssuedByCompUserOffert.Name = "IssuedByCompUserOffert"
        Me.IssuedByCompUserOffert.ReadOnly = True
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "IssuedByName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn79, "DataGridViewTextBoxColumn79")
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        '
        'strMemoText
        '
        Me.strMemoText.DataPropertyName = "strMemoText"
        resources.ApplyResources(Me.strMemoText, "strMemoText")
        Me.strMemoText.Name = "strMemoText"
        Me.strMemoText.ReadOnly = True
        '
        'OfferAcceptedYN
        '
        Me.OfferAcceptedYN.DataPropertyName = "OfferAcceptedYN"
        Me.OfferAcceptedYN.FalseValue = "N"
        resources.ApplyResources(Me.OfferAcceptedYN, "OfferAcceptedYN")
        Me.OfferAcceptedYN.IndeterminateValue = "T"
        Me.OfferAcceptedYN.Name = "OfferAcceptedYN"
        Me.OfferAcceptedYN.ReadOnly = True
        Me.OfferAcceptedYN.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OfferAcceptedYN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.OfferAcceptedYN.ThreeState = True
        Me.OfferAcceptedYN.TrueValue = "Y"
        '
        'OfferAcceptedDate
        '
        Me.OfferAcceptedDate.DataPropertyName = "OfferAcceptedDate"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OfferAcceptedDate.DefaultCellStyle = DataGridViewCellStyle25
        resources.ApplyResources(Me.OfferAcceptedDate, "OfferAcceptedDate")
        Me.OfferAcceptedDate.Name = "OfferAcceptedDate"
        Me.OfferAcceptedDate.ReadOnly = True
        '
        'DelNoteYN
        '
        Me.DelNoteYN.DataPropertyName = "DelNoteYN"
        Me.DelNoteYN.FalseValue = "N"
        resources.ApplyResources(Me.DelNoteYN, "DelNoteYN")
        Me.DelNoteYN.IndeterminateValue = "T"
        Me.DelNoteYN.Name = "DelNoteYN"
        Me.DelNoteYN.ReadOnly = True
        Me.DelNoteYN.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DelNoteYN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DelNoteYN.ThreeState = True
        Me.DelNoteYN.TrueValue = "Y"
        '
        'DelNoteDate
        '
        Me.DelNoteDate.DataPropertyName = "DelNoteDate"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DelNoteDate.DefaultCellStyle = DataGridViewCellStyle26
        resources.ApplyResources(Me.DelNoteDate, "DelNoteDate")
        Me.DelNoteDate.Name = "DelNoteDate"
        Me.DelNoteDate.ReadOnly = True
        '
        'strDelNoteNo
        '
        Me.strDelNoteNo.DataPropertyName = "strDelNoteNo"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.strDelNoteNo.DefaultCellStyle = DataGridViewCellStyle27
        resources.ApplyResources(Me.strDelNoteNo, "strDelNoteNo")
        Me.strDelNoteNo.Name = "strDelNoteNo"
        Me.strDelNoteNo.ReadOnly = True
        Me.strDelNoteNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.strDelNoteNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PDFDelNoteID
        '
        Me.PDFDelNoteID.DataPropertyName = "PDFDelNoteID"
        resources.ApplyResources(Me.PDFDelNoteID, "PDFDelNoteID")
        Me.PDFDelNoteID.Name = "PDFDelNoteID"
        Me.PDFDelNoteID.ReadOnly = True
        '
        'DelNoteByCompUser
        '
        Me.DelNoteByCompUser.DataPropertyName = "DelNoteByCompUser"
        resources.ApplyResources(Me.DelNoteByCompUser, "DelNoteByCompUser")
        Me.DelNoteByCompUser.Name = "DelNoteByCompUser"
        Me.DelNoteByCompUser.ReadOnly = True
        '
        'InvoicedYN
        '
        Me.InvoicedYN.DataPropertyName = "InvoicedYN"
        Me.InvoicedYN.FalseValue = "N"
        resources.ApplyResources(Me.InvoicedYN, "InvoicedYN")
        Me.InvoicedYN.IndeterminateValue = "T"
        Me.InvoicedYN.Name = "InvoicedYN"
        Me.InvoicedYN.ReadOnly = True
        Me.InvoicedYN.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.InvoicedYN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.InvoicedYN.ThreeState = True
        Me.InvoicedYN.TrueValue = "Y"
        '
        'InvoiceDate
        '
        Me.InvoiceDate.DataPropertyName = "InvoiceDate"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.InvoiceDate.DefaultCellStyle = DataGridViewCellStyle29
        resources.ApplyResources(Me.InvoiceDate, "InvoiceDate")
        Me.InvoiceDate.Name = "InvoiceDate"
        Me.InvoiceDate.ReadOnly = True
        '
        'strInvoiceNo
        '
        Me.strInvoiceNo.DataPropertyName = "strInvoiceNo"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.strInvoiceNo.DefaultCellStyle = DataGridViewCellStyle28
        resources.ApplyResources(Me.strInvoiceNo, "strInvoiceNo")
        Me.strInvoiceNo.Name = "strInvoiceNo"
        Me.strInvoiceNo.ReadOnly = True
        Me.strInvoiceNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.strInvoiceNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PDFInvoiceIDOfferte
        '
        Me.PDFInvoiceIDOfferte.DataPropertyName = "PDFInvoiceID"
        resources.ApplyResources(Me.PDFInvoiceIDOfferte, "PDFInvoiceIDOfferte")
        Me.PDFInvoiceIDOfferte.Name = "PDFInvoiceIDOfferte"
        Me.PDFInvoiceIDOfferte.ReadOnly = True
        '
        'InvoicedByCompUserOffert
        '
        Me.InvoicedByCompUserOffert.DataPropertyName = "InvoicedByCompUser"
        resources.ApplyResources(Me.InvoicedByCompUserOffert, "InvoicedByCompUserOffert")
        Me.InvoicedByCompUserOffert.Name = "InvoicedByCompUserOffert"
        Me.InvoicedByCompUserOffert.ReadOnly = True
        '
        'ColumnEndeOffert
        '
        resources.ApplyResources(Me.ColumnEndeOffert, "ColumnEndeOffert")
        Me.ColumnEndeOffert.Name = "ColumnEndeOffert"
        Me.ColumnEndeOffert.ReadOnly = True
        '
        'OfferteBindingSource
        '
        Me.OfferteBindingSource.DataMember = "Offerte"
        Me.OfferteBindingSource.DataSource = Me.DataSet_Business20XX_Offerte
        '
        'DataSet_Business20XX_Offerte
        '
        Me.DataSet_Business20XX_Offerte.DataSetName = "DataSet_Business20XX_Offerte"
        Me.DataSet_Business20XX_Offerte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControlCustomers
        '
        Me.TabControlCustomers.Controls.Add(Me.TabPage2)
        Me.TabControlCustomers.Controls.Add(Me.TabPage1)
        resources.ApplyResources(Me.TabControlCustomers, "TabControlCustomers")
        Me.TabControlCustomers.Name = "TabControlCustomers"
        Me.TabControlCustomers.SelectedIndex = 0
        Me.TabControlCustomers.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlCustomers.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.TabControlCustomerDetails)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControlCustomerDetails
        '
        Me.TabControlCustomerDetails.Controls.Add(Me.TabPageCustomer)
        Me.TabControlCustomerDetails.Controls.Add(Me.TabPageDetails)
        Me.TabControlCustomerDetails.Controls.Add(Me.TabPageOffert)
        Me.TabControlCustomerDetails.Controls.Add(Me.TabPageLieferscheine)
        Me.TabControlCustomerDetails.Controls.Add(Me.TabPageInvoices)
        resources.ApplyResources(Me.TabControlCustomerDetails, "TabControlCustomerDetails")
        Me.TabControlCustomerDetails.Name = "TabControlCustomerDetails"
        Me.TabControlCustomerDetails.SelectedIndex = 0
        Me.TabControlCustomerDetails.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlCustomerDetails.TabStop = False
        '
        'TabPageCustomer
        '
        resources.ApplyResources(Me.TabPageCustomer, "TabPageCustomer")
        Me.TabPageCustomer.BackColor = System.Drawing.Color.Transparent
        Me.TabPageCustomer.Controls.Add(Me.CustomersBindingNavigator)
        Me.TabPageCustomer.Controls.Add(Me.GroupBoxCustomer)
        Me.TabPageCustomer.Controls.Add(Me.GroupBoxNameAddress)
        Me.TabPageCustomer.Name = "TabPageCustomer"
        Me.TabPageCustomer.UseVisualStyleBackColor = True
        '
        'CustomersBindingNavigator
        '
        Me.CustomersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CustomersBindingNavigator.BindingSource = Me.CustomersBindingSource
        Me.CustomersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CustomersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        resources.ApplyResources(Me.CustomersBindingNavigator, "CustomersBindingNavigator")
        Me.CustomersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CustomersBindingNavigatorSaveItem})
        Me.CustomersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CustomersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CustomersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CustomersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CustomersBindingNavigator.Name = "CustomersBindingNavigator"
        Me.CustomersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'CustomersBindingNavigatorSaveItem
        '
        Me.CustomersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.CustomersBindingNavigatorSaveItem, "CustomersBindingNavigatorSaveItem")
        Me.CustomersBindingNavigatorSaveItem.Name = "CustomersBindingNavigatorSaveItem"
        '
        'GroupBoxCustomer
        '
        Me.GroupBoxCustomer.Controls.Add(Me.LabelCompany)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelPrivate)
        Me.GroupBoxCustomer.Controls.Add(Me.CheckBoxCompany)
        Me.GroupBoxCustomer.Controls.Add(Me.LabelType)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxUID)
        Me.GroupBoxCustomer.Controls.Add(Me.NoTaxCheckBox)
        Me.GroupBoxCustomer.Controls.Add(TaxIDLabel)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxTaxID)
        Me.GroupBoxCustomer.Controls.Add(TaxNumberLabel)
        Me.GroupBoxCustomer.Controls.Add(Me.TaxNumberTextBox)
        Me.GroupBoxCustomer.Controls.Add(Me.CustomerGroupComboBox)
        Me.GroupBoxCustomer.Controls.Add(FirstRegisteredLabel)
        Me.GroupBoxCustomer.Controls.Add(Me.TextBoxCompany)
        Me.GroupBoxCustomer.Controls.Add(CompanyNameLabel)
        Me.GroupBoxCustomer.Controls.Add(Me.CustomerNoTextBox)
        Me.GroupBoxCustomer.Controls.Add(Me.FirstRegisteredDateTimePicker)
        Me.GroupBoxCustomer.Controls.Add(CustomerNoLabel)
        Me.GroupBoxCustomer.Controls.Add(CustomerGroupLabel)
        resources.ApplyResources(Me.GroupBoxCustomer, "GroupBoxCustomer")
        Me.GroupBoxCustomer.Name = "GroupBoxCustomer"
        Me.GroupBoxCustomer.TabStop = False
        '
        'LabelCompany
        '
        resources.ApplyResources(Me.LabelCompany, "LabelCompany")
        Me.LabelCompany.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelCompany.Name = "LabelCompany"
        '
        'LabelPrivate
        '
        resources.ApplyResources(Me.LabelPrivate, "LabelPrivate")
        Me.LabelPrivate.ForeColor = System.Drawing.Color.Teal
        Me.LabelPrivate.Name = "LabelPrivate"
        '
        'CheckBoxCompany
        '
        Me.CheckBoxCompany.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CustomersBindingSource, "IsCompany", True))
        resources.ApplyResources(Me.CheckBoxCompany, "CheckBoxCompany")
        Me.CheckBoxCompany.Name = "CheckBoxCompany"
        Me.CheckBoxCompany.UseVisualStyleBackColor = True
        '
        'LabelType
        '
        resources.ApplyResources(Me.LabelType, "LabelType")
        Me.LabelType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelType.Name = "LabelType"
        '
        'TextBoxUID
        '
        Me.TextBoxUID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "UIDMnemo", True))
        resources.ApplyResources(Me.TextBoxUID, "TextBoxUID")
        Me.TextBoxUID.Name = "TextBoxUID"
        '
        'NoTaxCheckBox
        '
        Me.NoTaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CustomersBindingSource, "NoTax", True))
        Me.NoTaxCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.NoTaxCheckBox, "NoTaxCheckBox")
        Me.NoTaxCheckBox.Name = "NoTaxCheckBox"
        Me.NoTaxCheckBox.TabStop = False
        Me.NoTaxCheckBox.UseVisualStyleBackColor = True
        '
        'TextBoxTaxID
        '
        Me.TextBoxTaxID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "TaxID", True))
        resources.ApplyResources(Me.TextBoxTaxID, "TextBoxTaxID")
        Me.TextBoxTaxID.Name = "TextBoxTaxID"
        '
        'TaxNumberTextBox
        '
        Me.TaxNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "TaxNumber", True))
        resources.ApplyResources(Me.TaxNumberTextBox, "TaxNumberTextBox")
        Me.TaxNumberTextBox.Name = "TaxNumberTextBox"
        '
        'CustomerGroupComboBox
        '
        Me.CustomerGroupComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CustomerGroup", True))
        Me.CustomerGroupComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.CustomerGroupComboBox, "CustomerGroupComboBox")
        Me.CustomerGroupComboBox.Name = "CustomerGroupComboBox"
        '
        'TextBoxCompany
        '
        Me.TextBoxCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
        resources.ApplyResources(Me.TextBoxCompany, "TextBoxCompany")
        Me.TextBoxCompany.Name = "TextBoxCompany"
        '
        'CustomerNoTextBox
        '
        Me.CustomerNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CustomerNo", True))
        resources.ApplyResources(Me.CustomerNoTextBox, "CustomerNoTextBox")
        Me.CustomerNoTextBox.Name = "CustomerNoTextBox"
        '
        'FirstRegisteredDateTimePicker
        '
        Me.FirstRegisteredDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "FirstRegistered", True))
        Me.FirstRegisteredDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.FirstRegisteredDateTimePicker, "FirstRegisteredDateTimePicker")
        Me.FirstRegisteredDateTimePicker.Name = "FirstRegisteredDateTimePicker"
        '
        'GroupBoxNameAddress
        '
        Me.GroupBoxNameAddress.Controls.Add(Me.LabelStateField)
        Me.GroupBoxNameAddress.Controls.Add(Me.StateTextBox)
        Me.GroupBoxNameAddress.Controls.Add(Me.LinkLabelHomepage)
        Me.GroupBoxNameAddress.Controls.Add(Me.LinkLabelEMailPrivate)
        Me.GroupBoxNameAddress.Controls.Add(Me.LinkLabelEMailBusiness)
        Me.GroupBoxNameAddress.Controls.Add(Me.GroupBoxConditions)
        Me.GroupBoxNameAddress.Controls.Add(Me.HomepageTextBox)
        Me.GroupBoxNameAddress.Controls.Add(Me.Email2TextBox)
        Me.GroupBoxNameAddress.Controls.Add(Me.Email1TextBox)
        Me.GroupBoxNameAddress.Controls.Add(PhoneMobileLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.PhoneMobileTextBox)
        Me.GroupBoxNameAddress.Controls.Add(PhonePrivateLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.PhonePrivateTextBox)
        Me.GroupBoxNameAddress.Controls.Add(FaxLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.FaxTextBox)
        Me.GroupBoxNameAddress.Controls.Add(PhoneBusinessLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.PhoneBusinessTextBox)
        Me.GroupBoxNameAddress.Controls.Add(CityLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.CityTextBox)
        Me.GroupBoxNameAddress.Controls.Add(PostCodeLabel)
        Me.GroupBoxNameAddress.Controls.Add(CountryLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.PostCodeTextBox)
        Me.GroupBoxNameAddress.Controls.Add(Me.CountryComboBox)
        Me.GroupBoxNameAddress.Controls.Add(FamilyNameLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.FamilyNameTextBox)
        Me.GroupBoxNameAddress.Controls.Add(GivenNameLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.GivenNameTextBox)
        Me.GroupBoxNameAddress.Controls.Add(AnredeLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.ComboBoxAnrede)
        Me.GroupBoxNameAddress.Controls.Add(TitleLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.TextBoxTitle)
        Me.GroupBoxNameAddress.Controls.Add(StreetLabel)
        Me.GroupBoxNameAddress.Controls.Add(Me.StreetTextBox)
        resources.ApplyResources(Me.GroupBoxNameAddress, "GroupBoxNameAddress")
        Me.GroupBoxNameAddress.Name = "GroupBoxNameAddress"
        Me.GroupBoxNameAddress.TabStop = False
        '
        'LabelStateField
        '
        resources.ApplyResources(Me.LabelStateField, "LabelStateField")
        Me.LabelStateField.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelStateField.Name = "LabelStateField"
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "State", True))
        resources.ApplyResources(Me.StateTextBox, "StateTextBox")
        Me.StateTextBox.Name = "StateTextBox"
        '
        'LinkLabelHomepage
        '
        resources.ApplyResources(Me.LinkLabelHomepage, "LinkLabelHomepage")
        Me.LinkLabelHomepage.Name = "LinkLabelHomepage"
        Me.LinkLabelHomepage.TabStop = True
        '
        'LinkLabelEMailPrivate
        '
        resources.ApplyResources(Me.LinkLabelEMailPrivate, "LinkLabelEMailPrivate")
        Me.LinkLabelEMailPrivate.Name = "LinkLabelEMailPrivate"
        Me.LinkLabelEMailPrivate.TabStop = True
        '
        'LinkLabelEMailBusiness
        '
        resources.ApplyResources(Me.LinkLabelEMailBusiness, "LinkLabelEMailBusiness")
        Me.LinkLabelEMailBusiness.Name = "LinkLabelEMailBusiness"
        Me.LinkLabelEMailBusiness.TabStop = True
        '
        'GroupBoxConditions
        '
        Me.GroupBoxConditions.Controls.Add(Me.PayDaysNumericUpDown)
        Me.GroupBoxConditions.Controls.Add(Me.LabelDays)
        Me.GroupBoxConditions.Controls.Add(PayDaysLabel)
        Me.GroupBoxConditions.Controls.Add(Me.NoReminderCheckBox)
        Me.GroupBoxConditions.Controls.Add(DiscountPercentLabel)
        Me.GroupBoxConditions.Controls.Add(Me.DiscountPercentTextBox)
        resources.ApplyResources(Me.GroupBoxConditions, "GroupBoxConditions")
        Me.GroupBoxConditions.Name = "GroupBoxConditions"
        Me.GroupBoxConditions.TabStop = False
        '
        'PayDaysNumericUpDown
        '
        Me.PayDaysNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "PayDays", True))
        resources.ApplyResources(Me.PayDaysNumericUpDown, "PayDaysNumericUpDown")
        Me.PayDaysNumericUpDown.Name = "PayDaysNumericUpDown"
        '
        'LabelDays
        '
        resources.ApplyResources(Me.LabelDays, "LabelDays")
        Me.LabelDays.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDays.Name = "LabelDays"
        '
        'NoReminderCheckBox
        '
        Me.NoReminderCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CustomersBindingSource, "NoReminder", True))
        Me.NoReminderCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.NoReminderCheckBox, "NoReminderCheckBox")
        Me.NoReminderCheckBox.Name = "NoReminderCheckBox"
        Me.NoReminderCheckBox.TabStop = False
        Me.NoReminderCheckBox.UseVisualStyleBackColor = True
        '
        'DiscountPercentTextBox
        '
        Me.DiscountPercentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "DiscountPercent", True))
        resources.ApplyResources(Me.DiscountPercentTextBox, "DiscountPercentTextBox")
        Me.DiscountPercentTextBox.Name = "DiscountPercentTextBox"
        Me.DiscountPercentTextBox.TabStop = False
        '
        'HomepageTextBox
        '
        Me.HomepageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Homepage", True))
        resources.ApplyResources(Me.HomepageTextBox, "HomepageTextBox")
        Me.HomepageTextBox.Name = "HomepageTextBox"
        '
        'Email2TextBox
        '
        Me.Email2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Email2", True))
        resources.ApplyResources(Me.Email2TextBox, "Email2TextBox")
        Me.Email2TextBox.Name = "Email2TextBox"
        '
        'Email1TextBox
        '
        Me.Email1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Email1", True))
        resources.ApplyResources(Me.Email1TextBox, "Email1TextBox")
        Me.Email1TextBox.Name = "Email1TextBox"
        '
        'PhoneMobileTextBox
        '
        Me.PhoneMobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PhoneMobile", True))
        resources.ApplyResources(Me.PhoneMobileTextBox, "PhoneMobileTextBox")
        Me.PhoneMobileTextBox.Name = "PhoneMobileTextBox"
        '
        'PhonePrivateTextBox
        '
        Me.PhonePrivateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PhonePrivate", True))
        resources.ApplyResources(Me.PhonePrivateTextBox, "PhonePrivateTextBox")
        Me.PhonePrivateTextBox.Name = "PhonePrivateTextBox"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Fax", True))
        resources.ApplyResources(Me.FaxTextBox, "FaxTextBox")
        Me.FaxTextBox.Name = "FaxTextBox"
        '
        'PhoneBusinessTextBox
        '
        Me.PhoneBusinessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PhoneBusiness", True))
        resources.ApplyResources(Me.PhoneBusinessTextBox, "PhoneBusinessTextBox")
        Me.PhoneBusinessTextBox.Name = "PhoneBusinessTextBox"
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "City", True))
        resources.ApplyResources(Me.CityTextBox, "CityTextBox")
        Me.CityTextBox.Name = "CityTextBox"
        '
        'PostCodeTextBox
        '
        Me.PostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PostCode", True))
        resources.ApplyResources(Me.PostCodeTextBox, "PostCodeTextBox")
        Me.PostCodeTextBox.Name = "PostCodeTextBox"
        '
        'CountryComboBox
        '
        Me.CountryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Country", True))
        Me.CountryComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.CountryComboBox, "CountryComboBox")
        Me.CountryComboBox.Name = "CountryComboBox"
        '
        'FamilyNameTextBox
        '
        Me.FamilyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "FamilyName", True))
        resources.ApplyResources(Me.FamilyNameTextBox, "FamilyNameTextBox")
        Me.FamilyNameTextBox.Name = "FamilyNameTextBox"
        '
        'GivenNameTextBox
        '
        Me.GivenNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "GivenName", True))
        resources.ApplyResources(Me.GivenNameTextBox, "GivenNameTextBox")
        Me.GivenNameTextBox.Name = "GivenNameTextBox"
        '
        'ComboBoxAnrede
        '
        Me.ComboBoxAnrede.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Anrede", True))
        Me.ComboBoxAnrede.FormattingEnabled = True
        Me.ComboBoxAnrede.Items.AddRange(New Object() {resources.GetString("ComboBoxAnrede.Items"), resources.GetString("ComboBoxAnrede.Items1"), resources.GetString("ComboBoxAnrede.Items2"), resources.GetString("ComboBoxAnrede.Items3"), resources.GetString("ComboBoxAnrede.Items4"), resources.GetString("ComboBoxAnrede.Items5"), resources.GetString("ComboBoxAnrede.Items6"), resources.GetString("ComboBoxAnrede.Items7"), resources.GetString("ComboBoxAnrede.Items8"), resources.GetString("ComboBoxAnrede.Items9")})
        resources.ApplyResources(Me.ComboBoxAnrede, "ComboBoxAnrede")
        Me.ComboBoxAnrede.Name = "ComboBoxAnrede"
        '
        'TextBoxTitle
        '
        Me.TextBoxTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Title", True))
        resources.ApplyResources(Me.TextBoxTitle, "TextBoxTitle")
        Me.TextBoxTitle.Name = "TextBoxTitle"
        '
        'StreetTextBox
        '
        Me.StreetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Street", True))
        resources.ApplyResources(Me.StreetTextBox, "StreetTextBox")
        Me.StreetTextBox.Name = "StreetTextBox"
        '
        'TabPageDetails
        '
        Me.TabPageDetails.Controls.Add(Me.GroupBoxUserFields)
        Me.TabPageDetails.Controls.Add(Me.GroupBoxDeliveryAddress)
        resources.ApplyResources(Me.TabPageDetails, "TabPageDetails")
        Me.TabPageDetails.Name = "TabPageDetails"
        Me.TabPageDetails.UseVisualStyleBackColor = True
        '
        'GroupBoxUserFields
        '
        Me.GroupBoxUserFields.Controls.Add(Me.LinkLabelPicture)
        Me.GroupBoxUserFields.Controls.Add(Me.PictureBox1)
        Me.GroupBoxUserFields.Controls.Add(UserDate1Label)
        Me.GroupBoxUserFields.Controls.Add(Me.UserDate1DateTimePicker)
        Me.GroupBoxUserFields.Controls.Add(UserText1Label)
        Me.GroupBoxUserFields.Controls.Add(Me.UserText1TextBox)
        resources.ApplyResources(Me.GroupBoxUserFields, "GroupBoxUserFields")
        Me.GroupBoxUserFields.Name = "GroupBoxUserFields"
        Me.GroupBoxUserFields.TabStop = False
        '
        'LinkLabelPicture
        '
        resources.ApplyResources(Me.LinkLabelPicture, "LinkLabelPicture")
        Me.LinkLabelPicture.Name = "LinkLabelPicture"
        Me.LinkLabelPicture.TabStop = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.PapayaWhip
        Me.PictureBox1.ContextMenuStrip = Me.ContextMenuStripPicBox
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, resources.GetString("PictureBox1.ToolTip"))
        '
        'ContextMenuStripPicBox
        '
        Me.ContextMenuStripPicBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemSelectPic, Me.MenuItemRemovePic})
        Me.ContextMenuStripPicBox.Name = "ContextMenuStripPicBox"
        resources.ApplyResources(Me.ContextMenuStripPicBox, "ContextMenuStripPicBox")
        '
        'MenuItemSelectPic
        '
        Me.MenuItemSelectPic.Image = My.Resources.Resources.sc_gallery
        Me.MenuItemSelectPic.Name = "MenuItemSelectPic"
        resources.ApplyResources(Me.MenuItemSelectPic, "MenuItemSelectPic")
        '
        'MenuItemRemovePic
        '
        Me.MenuItemRemovePic.Image = My.Resources.Resources.buttonminus
        Me.MenuItemRemovePic.Name = "MenuItemRemovePic"
        resources.ApplyResources(Me.MenuItemRemovePic, "MenuItemRemovePic")
        '
        'UserDate1DateTimePicker
        '
        Me.UserDate1DateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "UserDate1", True))
        Me.UserDate1DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.UserDate1DateTimePicker, "UserDate1DateTimePicker")
        Me.UserDate1DateTimePicker.Name = "UserDate1DateTimePicker"
        '
        'UserText1TextBox
        '
        Me.UserText1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "UserText1", True))
        resources.ApplyResources(Me.UserText1TextBox, "UserText1TextBox")
        Me.UserText1TextBox.Name = "UserText1TextBox"
        '
        'GroupBoxDeliveryAddress
        '
        Me.GroupBoxDeliveryAddress.Controls.Add(Date1Label)
        Me.GroupBoxDeliveryAddress.Controls.Add(Me.Date1DateTimePicker)
        Me.GroupBoxDeliveryAddress.Controls.Add(Text1Label)
        Me.GroupBoxDeliveryAddress.Controls.Add(Me.Text1TextBox)
        Me.GroupBoxDeliveryAddress.Controls.Add(DeliveryPhoneLabel)
        Me.GroupBoxDeliveryAddress.Controls.Add(Me.DeliveryPhoneTextBox)
        Me.GroupBoxDeliveryAddress.Controls.Add(DeliveryCityLabel)
        Me.GroupBoxDeliveryAddress.Controls.Add(Me.DeliveryCityTextBox)
        Me.GroupBoxDeliveryAddress.Controls.Add(DeliveryStreetLabel)
        Me.GroupBoxDeliveryAddress.Controls.Add(Me.DeliveryStreetTextBox)
        resources.ApplyResources(Me.GroupBoxDeliveryAddress, "GroupBoxDeliveryAddress")
        Me.GroupBoxDeliveryAddress.Name = "GroupBoxDeliveryAddress"
        Me.GroupBoxDeliveryAddress.TabStop = False
        '
        'Date1DateTimePicker
        '
        Me.Date1DateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "Date1", True))
        resources.ApplyResources(Me.Date1DateTimePicker, "Date1DateTimePicker")
        Me.Date1DateTimePicker.Name = "Date1DateTimePicker"
        '
        'Text1TextBox
        '
        Me.Text1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Text1", True))
        resources.ApplyResources(Me.Text1TextBox, "Text1TextBox")
        Me.Text1TextBox.Name = "Text1TextBox"
        '
        'DeliveryPhoneTextBox
        '
        Me.DeliveryPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "DeliveryPhone", True))
        resources.ApplyResources(Me.DeliveryPhoneTextBox, "DeliveryPhoneTextBox")
        Me.DeliveryPhoneTextBox.Name = "DeliveryPhoneTextBox"
        '
        'DeliveryCityTextBox
        '
        Me.DeliveryCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "DeliveryCity", True))
        resources.ApplyResources(Me.DeliveryCityTextBox, "DeliveryCityTextBox")
        Me.DeliveryCityTextBox.Name = "DeliveryCityTextBox"
        '
        'DeliveryStreetTextBox
        '
        Me.DeliveryStreetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "DeliveryStreet", True))
        resources.ApplyResources(Me.DeliveryStreetTextBox, "DeliveryStreetTextBox")
        Me.DeliveryStreetTextBox.Name = "DeliveryStreetTextBox"
        '
        'TabPageOffert
        '
        Me.TabPageOffert.Controls.Add(Me.SplitContainer4)
        resources.ApplyResources(Me.TabPageOffert, "TabPageOffert")
        Me.TabPageOffert.Name = "TabPageOffert"
        Me.TabPageOffert.UseVisualStyleBackColor = True
        '
        'TabPageLieferscheine
        '
        Me.TabPageLieferscheine.Controls.Add(Me.SplitContainer3)
        resources.ApplyResources(Me.TabPageLieferscheine, "TabPageLieferscheine")
        Me.TabPageLieferscheine.Name = "TabPageLieferscheine"
        Me.TabPageLieferscheine.UseVisualStyleBackColor = True
        '
        'TabPageInvoices
        '
        Me.TabPageInvoices.Controls.Add(Me.SplitContainer2)
        resources.ApplyResources(Me.TabPageInvoices, "TabPageInvoices")
        Me.TabPageInvoices.Name = "TabPageInvoices"
        Me.TabPageInvoices.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.silverbar
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ButtonFirst, Me.ToolStripSeparator2, Me.ButtonPrevious, Me.ToolStripSeparator3, Me.TextBoxPosition, Me.ToolStripSeparator4, Me.ButtonNext, Me.ToolStripSeparator5, Me.ButtonMoveLast, Me.ToolStripSeparator6, Me.ButtonNewItem, Me.ToolStripSeparator7, Me.ButtonDelete, Me.ToolStripSeparator8, Me.ButtonSave, Me.ToolStripSeparator9, Me.ButtonCalc, Me.ToolStripSeparator10, Me.ButtonClose, Me.ToolStripSeparator11})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ButtonFirst
        '
        resources.ApplyResources(Me.ButtonFirst, "ButtonFirst")
        Me.ButtonFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonFirst.Name = "ButtonFirst"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ButtonPrevious
        '
        resources.ApplyResources(Me.ButtonPrevious, "ButtonPrevious")
        Me.ButtonPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonPrevious.Name = "ButtonPrevious"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'TextBoxPosition
        '
        resources.ApplyResources(Me.TextBoxPosition, "TextBoxPosition")
        Me.TextBoxPosition.Name = "TextBoxPosition"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ButtonNext
        '
        resources.ApplyResources(Me.ButtonNext, "ButtonNext")
        Me.ButtonNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonNext.Name = "ButtonNext"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'ButtonMoveLast
        '
        resources.ApplyResources(Me.ButtonMoveLast, "ButtonMoveLast")
        Me.ButtonMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonMoveLast.Name = "ButtonMoveLast"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'ButtonNewItem
        '
        resources.ApplyResources(Me.ButtonNewItem, "ButtonNewItem")
        Me.ButtonNewItem.Name = "ButtonNewItem"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'ButtonDelete
        '
        resources.ApplyResources(Me.ButtonDelete, "ButtonDelete")
        Me.ButtonDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ButtonDelete.Name = "ButtonDelete"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'ButtonSave
        '
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonSave.Image = My.Resources.Resources.Save1632ico
        Me.ButtonSave.Name = "ButtonSave"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'ButtonCalc
        '
        resources.ApplyResources(Me.ButtonCalc, "ButtonCalc")
        Me.ButtonCalc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ButtonCalc.Image = My.Resources.Resources.Calc32_Mil
        Me.ButtonCalc.Name = "ButtonCalc"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'ButtonClose
        '
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.Image = My.Resources.Resources.Save1632ico
        Me.ButtonClose.Name = "ButtonClose"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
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
        'OpenFileDialogImage
        '
        Me.OpenFileDialogImage.FileName = "OpenFileDialog1"
        '
        'OleDbCommandStore
        '
        Me.OleDbCommandStore.Connection = Me.OleDbConnectionStore
        '
        'InvoicesTableAdapter
        '
        Me.InvoicesTableAdapter.ClearBeforeFill = True
        '
        'InvoicesTableAdapterManager
        '
        Me.InvoicesTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.InvoicesTableAdapterManager.InvoicesTableAdapter = Me.InvoicesTableAdapter
        Me.InvoicesTableAdapterManager.UpdateOrder = MyBusiness.InvoicesDataSetInvoicesTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DeliveryNotesTableAdapter
        '
        Me.DeliveryNotesTableAdapter.ClearBeforeFill = True
        '
        'DeliveryNotesTableAdapterManager
        '
        Me.DeliveryNotesTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.DeliveryNotesTableAdapterManager.DeliveryNotesTableAdapter = Me.DeliveryNotesTableAdapter
        Me.DeliveryNotesTableAdapterManager.UpdateOrder = MyBusiness.DataSet_Business20XX_DeliveryNotesTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'OfferteTableAdapter
        '
        Me.OfferteTableAdapter.ClearBeforeFill = True
        '
        'OfferteTableAdapterManager
        '
        Me.OfferteTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.OfferteTableAdapterManager.OfferteTableAdapter = Me.OfferteTableAdapter
        Me.OfferteTableAdapterManager.UpdateOrder = MyBusiness.DataSet_Business20XX_OfferteTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DialogCustomers
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControlCustomers)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "DialogCustomersLoc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = My.MySettings.Default.DialogCustomersLoc
        Me.MaximizeBox = False
        Me.Name = "DialogCustomers"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBoxReport.ResumeLayout(False)
        Me.GroupBoxFilter.ResumeLayout(False)
        Me.GroupBoxSearch.ResumeLayout(False)
        Me.GroupBoxSearch.PerformLayout()
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBoxInvUser.ResumeLayout(False)
        Me.GroupBoxInvUser.PerformLayout()
        Me.GroupBoxStatus.ResumeLayout(False)
        Me.GroupBoxStatus.PerformLayout()
        CType(Me.InvoicesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesDataSetInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.GroupBoxUser.ResumeLayout(False)
        Me.GroupBoxUser.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DeliveryNotesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Business20XX_DeliveryNotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.OfferteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfferteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Business20XX_Offerte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlCustomers.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControlCustomerDetails.ResumeLayout(False)
        Me.TabPageCustomer.ResumeLayout(False)
        Me.TabPageCustomer.PerformLayout()
        CType(Me.CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomersBindingNavigator.ResumeLayout(False)
        Me.CustomersBindingNavigator.PerformLayout()
        Me.GroupBoxCustomer.ResumeLayout(False)
        Me.GroupBoxCustomer.PerformLayout()
        Me.GroupBoxNameAddress.ResumeLayout(False)
        Me.GroupBoxNameAddress.PerformLayout()
        Me.GroupBoxConditions.ResumeLayout(False)
        Me.GroupBoxConditions.PerformLayout()
        CType(Me.PayDaysNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageDetails.ResumeLayout(False)
        Me.GroupBoxUserFields.ResumeLayout(False)
        Me.GroupBoxUserFields.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripPicBox.ResumeLayout(False)
        Me.GroupBoxDeliveryAddress.ResumeLayout(False)
        Me.GroupBoxDeliveryAddress.PerformLayout()
        Me.TabPageOffert.ResumeLayout(False)
        Me.TabPageLieferscheine.ResumeLayout(False)
        Me.TabPageInvoices.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
