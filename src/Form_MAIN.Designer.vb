Partial Class FORM_MAIN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.ProcessCalculator = New System.Diagnostics.Process
        Me.LabelDateTime = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProcessAccountServer = New System.Diagnostics.Process
        Me.ProcessRDLDesigner = New System.Diagnostics.Process
        Me.LabelMyBusiness = New System.Windows.Forms.Label
        Me.LinkLabelWWW = New System.Windows.Forms.LinkLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelSignerInstalled = New System.Windows.Forms.Panel
        Me.LinkLabelInvoices = New System.Windows.Forms.LinkLabel
        Me.LabelPeriod = New System.Windows.Forms.Label
        Me.LabelPeriodLS = New System.Windows.Forms.Label
        Me.LinkLabelLS = New System.Windows.Forms.LinkLabel
        Me.LinkLabelNewInvoice = New System.Windows.Forms.LinkLabel
        Me.LinkLabelNewLS = New System.Windows.Forms.LinkLabel
        Me.LinkLabelArticles = New System.Windows.Forms.LinkLabel
        Me.LinkLabelCustomers = New System.Windows.Forms.LinkLabel
        Me.LinkLabelNewOffer = New System.Windows.Forms.LinkLabel
        Me.LabelPeriodOfferte = New System.Windows.Forms.Label
        Me.LinkLabelSuppliers = New System.Windows.Forms.LinkLabel
        Me.LinkLabelDB = New System.Windows.Forms.LinkLabel
        Me.LinkLabelOfferte = New System.Windows.Forms.LinkLabel
        Me.LinkLabelSigner = New System.Windows.Forms.LinkLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.StatusLabelWait = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusLabelInvoiceNumber = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonFiles = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonCustomers = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonProducts = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonSupplier = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonLieferschein = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonInvoice = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonInvoiceList = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonShowcase = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonAccountServer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonBackup = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonCalculator = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonOff = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatabasePeriodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewBusinessDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompanyDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HeaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FooterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.SettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ArticlesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArticlesAndServicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ProductSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WarehouseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupplierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.SupplierSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OfferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewOfferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllOffersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OffersByCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.OfferSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeliveryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WriteDeliveryNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IssuedDeliveryNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeliveryNotesByCustomerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.SettingsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.InvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WriteInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewCreditNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IssuedInvoicesListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowByInvoiceDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreditNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.SettingsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.TaxRatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvoiceNumberSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ESignatureSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemDigiSigner = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemOther = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemNone = New System.Windows.Forms.ToolStripMenuItem
        Me.SignatureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ESignatureSoftwareToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DigiSignerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AloahaPDFSignatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AsignPDFATrustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SignDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DesignerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.InvoicesByPeriodAndStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowcaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StartShowcaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.SettingsToolStripMenuItemShowcase = New System.Windows.Forms.ToolStripMenuItem
        Me.InternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InternetToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BankCodesIBANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VATNumberValidationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CurrencyCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuProgramSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.PasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EnterProductKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBoxInvoices = New System.Windows.Forms.GroupBox
        Me.LabelTotalInvoices = New System.Windows.Forms.Label
        Me.GroupBoxSigner = New System.Windows.Forms.GroupBox
        Me.LabelTotalLieferscheine = New System.Windows.Forms.Label
        Me.GroupBoxDatabase = New System.Windows.Forms.GroupBox
        Me.GroupBoxLS = New System.Windows.Forms.GroupBox
        Me.GroupBoxArticles = New System.Windows.Forms.GroupBox
        Me.LabelTotalArticles = New System.Windows.Forms.Label
        Me.GroupBoxCustomers = New System.Windows.Forms.GroupBox
        Me.LabelTotalCust = New System.Windows.Forms.Label
        Me.LabelLicense = New System.Windows.Forms.Label
        Me.LabelTotalOfferte = New System.Windows.Forms.Label
        Me.GroupBoxOfferte = New System.Windows.Forms.GroupBox
        Me.GroupBoxSuppliers = New System.Windows.Forms.GroupBox
        Me.LabelTotalSuppliers = New System.Windows.Forms.Label
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommandInvoices = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnectionInvoices = New System.Data.OleDb.OleDbConnection
        Me.StoreDataSetCompanyIN = New MyBusiness.StoreDataSetCompanyIN
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New MyBusiness.StoreDataSetCompanyINTableAdapters.CompanyTableAdapter
        Me.TableAdapterManager = New MyBusiness.StoreDataSetCompanyINTableAdapters.TableAdapterManager
        Me.OleDbCommandStore = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnectionStore = New System.Data.OleDb.OleDbConnection
        Me.DataSet_Store_DelNoteCompany = New MyBusiness.DataSet_Store_DelNoteCompany
        Me.DelNoteCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DelNoteCompanyTableAdapter = New MyBusiness.DataSet_Store_DelNoteCompanyTableAdapters.DelNoteCompanyTableAdapter
        Me.TableAdapterManagerStoreDelNote = New MyBusiness.DataSet_Store_DelNoteCompanyTableAdapters.TableAdapterManager
        Me.DataSet_Store_OffertCompany = New MyBusiness.DataSet_Store_OffertCompany
        Me.OffertCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OffertCompanyTableAdapter = New MyBusiness.DataSet_Store_OffertCompanyTableAdapters.OffertCompanyTableAdapter
        Me.TableAdapterManagerOffert = New MyBusiness.DataSet_Store_OffertCompanyTableAdapters.TableAdapterManager
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBoxInvoices.SuspendLayout()
        Me.GroupBoxSigner.SuspendLayout()
        Me.GroupBoxDatabase.SuspendLayout()
        Me.GroupBoxLS.SuspendLayout()
        Me.GroupBoxArticles.SuspendLayout()
        Me.GroupBoxCustomers.SuspendLayout()
        Me.GroupBoxOfferte.SuspendLayout()
        Me.GroupBoxSuppliers.SuspendLayout()
        CType(Me.StoreDataSetCompanyIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Store_DelNoteCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelNoteCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Store_OffertCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffertCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'LabelDateTime
        '
        resources.ApplyResources(Me.LabelDateTime, "LabelDateTime")
        Me.LabelDateTime.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelDateTime.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelDateTime.Name = "LabelDateTime"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'ProcessAccountServer
        '
        Me.ProcessAccountServer.StartInfo.Domain = ""
        Me.ProcessAccountServer.StartInfo.LoadUserProfile = False
        Me.ProcessAccountServer.StartInfo.Password = Nothing
        Me.ProcessAccountServer.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessAccountServer.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessAccountServer.StartInfo.UserName = ""
        Me.ProcessAccountServer.SynchronizingObject = Me
        '
        'ProcessRDLDesigner
        '
        Me.ProcessRDLDesigner.StartInfo.Domain = ""
        Me.ProcessRDLDesigner.StartInfo.LoadUserProfile = False
        Me.ProcessRDLDesigner.StartInfo.Password = Nothing
        Me.ProcessRDLDesigner.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRDLDesigner.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRDLDesigner.StartInfo.UserName = ""
        Me.ProcessRDLDesigner.SynchronizingObject = Me
        '
        'LabelMyBusiness
        '
        resources.ApplyResources(Me.LabelMyBusiness, "LabelMyBusiness")
        Me.LabelMyBusiness.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MyBusiness", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelMyBusiness.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelMyBusiness.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelMyBusiness.Name = "LabelMyBusiness"
        Me.LabelMyBusiness.Text = My.MySettings.Default.MyBusiness
        '
        'LinkLabelWWW
        '
        resources.ApplyResources(Me.LinkLabelWWW, "LinkLabelWWW")
        Me.LinkLabelWWW.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MyHomepage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelWWW.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelWWW.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelWWW.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelWWW.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelWWW.Name = "LinkLabelWWW"
        Me.LinkLabelWWW.TabStop = True
        Me.LinkLabelWWW.Text = My.MySettings.Default.MyHomepage
        '
        'PanelSignerInstalled
        '
        resources.ApplyResources(Me.PanelSignerInstalled, "PanelSignerInstalled")
        Me.PanelSignerInstalled.BackColor = System.Drawing.Color.Transparent
        Me.PanelSignerInstalled.Cursor = System.Windows.Forms.Cursors.Help
        Me.PanelSignerInstalled.Name = "PanelSignerInstalled"
        Me.ToolTip1.SetToolTip(Me.PanelSignerInstalled, resources.GetString("PanelSignerInstalled.ToolTip"))
        '
        'LinkLabelInvoices
        '
        resources.ApplyResources(Me.LinkLabelInvoices, "LinkLabelInvoices")
        Me.LinkLabelInvoices.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelInvoices.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelInvoices.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelInvoices.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelInvoices.Name = "LinkLabelInvoices"
        Me.LinkLabelInvoices.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelInvoices, resources.GetString("LinkLabelInvoices.ToolTip"))
        '
        'LabelPeriod
        '
        resources.ApplyResources(Me.LabelPeriod, "LabelPeriod")
        Me.LabelPeriod.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelPeriod.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelPeriod.Name = "LabelPeriod"
        Me.ToolTip1.SetToolTip(Me.LabelPeriod, resources.GetString("LabelPeriod.ToolTip"))
        '
        'LabelPeriodLS
        '
        resources.ApplyResources(Me.LabelPeriodLS, "LabelPeriodLS")
        Me.LabelPeriodLS.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelPeriodLS.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelPeriodLS.Name = "LabelPeriodLS"
        Me.ToolTip1.SetToolTip(Me.LabelPeriodLS, resources.GetString("LabelPeriodLS.ToolTip"))
        '
        'LinkLabelLS
        '
        resources.ApplyResources(Me.LinkLabelLS, "LinkLabelLS")
        Me.LinkLabelLS.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelLS.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelLS.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelLS.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelLS.Name = "LinkLabelLS"
        Me.LinkLabelLS.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelLS, resources.GetString("LinkLabelLS.ToolTip"))
        '
        'LinkLabelNewInvoice
        '
        resources.ApplyResources(Me.LinkLabelNewInvoice, "LinkLabelNewInvoice")
        Me.LinkLabelNewInvoice.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelNewInvoice.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelNewInvoice.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelNewInvoice.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelNewInvoice.Name = "LinkLabelNewInvoice"
        Me.LinkLabelNewInvoice.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelNewInvoice, resources.GetString("LinkLabelNewInvoice.ToolTip"))
        '
        'LinkLabelNewLS
        '
        resources.ApplyResources(Me.LinkLabelNewLS, "LinkLabelNewLS")
        Me.LinkLabelNewLS.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelNewLS.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelNewLS.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelNewLS.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelNewLS.Name = "LinkLabelNewLS"
        Me.LinkLabelNewLS.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelNewLS, resources.GetString("LinkLabelNewLS.ToolTip"))
        '
        'LinkLabelArticles
        '
        resources.ApplyResources(Me.LinkLabelArticles, "LinkLabelArticles")
        Me.LinkLabelArticles.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelArticles.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelArticles.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelArticles.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelArticles.Name = "LinkLabelArticles"
        Me.LinkLabelArticles.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelArticles, resources.GetString("LinkLabelArticles.ToolTip"))
        '
        'LinkLabelCustomers
        '
        resources.ApplyResources(Me.LinkLabelCustomers, "LinkLabelCustomers")
        Me.LinkLabelCustomers.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelCustomers.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelCustomers.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelCustomers.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelCustomers.Name = "LinkLabelCustomers"
        Me.LinkLabelCustomers.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelCustomers, resources.GetString("LinkLabelCustomers.ToolTip"))
        '
        'LinkLabelNewOffer
        '
        resources.ApplyResources(Me.LinkLabelNewOffer, "LinkLabelNewOffer")
        Me.LinkLabelNewOffer.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelNewOffer.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelNewOffer.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelNewOffer.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelNewOffer.Name = "LinkLabelNewOffer"
        Me.LinkLabelNewOffer.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelNewOffer, resources.GetString("LinkLabelNewOffer.ToolTip"))
        '
        'LabelPeriodOfferte
        '
        resources.ApplyResources(Me.LabelPeriodOfferte, "LabelPeriodOfferte")
        Me.LabelPeriodOfferte.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelPeriodOfferte.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelPeriodOfferte.Name = "LabelPeriodOfferte"
        Me.ToolTip1.SetToolTip(Me.LabelPeriodOfferte, resources.GetString("LabelPeriodOfferte.ToolTip"))
        '
        'LinkLabelSuppliers
        '
        resources.ApplyResources(Me.LinkLabelSuppliers, "LinkLabelSuppliers")
        Me.LinkLabelSuppliers.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelSuppliers.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelSuppliers.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelSuppliers.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelSuppliers.Name = "LinkLabelSuppliers"
        Me.LinkLabelSuppliers.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelSuppliers, resources.GetString("LinkLabelSuppliers.ToolTip"))
        '
        'LinkLabelDB
        '
        resources.ApplyResources(Me.LinkLabelDB, "LinkLabelDB")
        Me.LinkLabelDB.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SelectedInvoiceDBName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelDB.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelDB.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelDB.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelDB.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelDB.Name = "LinkLabelDB"
        Me.LinkLabelDB.TabStop = True
        Me.LinkLabelDB.Text = My.MySettings.Default.SelectedInvoiceDBName
        Me.ToolTip1.SetToolTip(Me.LinkLabelDB, resources.GetString("LinkLabelDB.ToolTip"))
        '
        'LinkLabelOfferte
        '
        resources.ApplyResources(Me.LinkLabelOfferte, "LinkLabelOfferte")
        Me.LinkLabelOfferte.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelOfferte.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelOfferte.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelOfferte.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelOfferte.Name = "LinkLabelOfferte"
        Me.LinkLabelOfferte.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelOfferte, resources.GetString("LinkLabelOfferte.ToolTip"))
        '
        'LinkLabelSigner
        '
        resources.ApplyResources(Me.LinkLabelSigner, "LinkLabelSigner")
        Me.LinkLabelSigner.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelSigner.DataBindings.Add(New System.Windows.Forms.Binding("LinkColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelSigner.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelSigner.LinkColor = My.MySettings.Default.LabelForeColor
        Me.LinkLabelSigner.Name = "LinkLabelSigner"
        Me.LinkLabelSigner.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelSigner, resources.GetString("LinkLabelSigner.ToolTip"))
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackgroundImage = My.Resources.Resources.startup_back
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabelWait, Me.StatusLabelInvoiceNumber})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'StatusLabelWait
        '
        Me.StatusLabelWait.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabelWait.Name = "StatusLabelWait"
        Me.StatusLabelWait.Padding = New System.Windows.Forms.Padding(50, 0, 0, 0)
        resources.ApplyResources(Me.StatusLabelWait, "StatusLabelWait")
        '
        'StatusLabelInvoiceNumber
        '
        Me.StatusLabelInvoiceNumber.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabelInvoiceNumber.Name = "StatusLabelInvoiceNumber"
        Me.StatusLabelInvoiceNumber.Padding = New System.Windows.Forms.Padding(50, 0, 0, 0)
        resources.ApplyResources(Me.StatusLabelInvoiceNumber, "StatusLabelInvoiceNumber")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.silverbar
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator16, Me.ButtonFiles, Me.ToolStripSeparator1, Me.ButtonCustomers, Me.ToolStripSeparator3, Me.ButtonProducts, Me.ToolStripSeparator12, Me.ButtonSupplier, Me.ToolStripSeparator5, Me.ButtonLieferschein, Me.ToolStripSeparator15, Me.ButtonInvoice, Me.ToolStripSeparator4, Me.ButtonInvoiceList, Me.ToolStripSeparator2, Me.ToolStripButtonShowcase, Me.ToolStripSeparator11, Me.ButtonAccountServer, Me.ToolStripSeparator6, Me.ButtonBackup, Me.ToolStripSeparator7, Me.ButtonCalculator, Me.ToolStripSeparator8, Me.ButtonHelp, Me.ToolStripSeparator9, Me.ButtonOff, Me.ToolStripSeparator10})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        '
        'ButtonFiles
        '
        resources.ApplyResources(Me.ButtonFiles, "ButtonFiles")
        Me.ButtonFiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonFiles.Image = My.Resources.Resources.Cab32large
        Me.ButtonFiles.Name = "ButtonFiles"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ButtonCustomers
        '
        resources.ApplyResources(Me.ButtonCustomers, "ButtonCustomers")
        Me.ButtonCustomers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonCustomers.Image = My.Resources.Resources.Kreditoren
        Me.ButtonCustomers.Name = "ButtonCustomers"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ButtonProducts
        '
        resources.ApplyResources(Me.ButtonProducts, "ButtonProducts")
        Me.ButtonProducts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonProducts.Image = My.Resources.Resources.Schuldner2
        Me.ButtonProducts.Name = "ButtonProducts"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        'ButtonSupplier
        '
        resources.ApplyResources(Me.ButtonSupplier, "ButtonSupplier")
        Me.ButtonSupplier.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonSupplier.Image = My.Resources.Resources.Users
        Me.ButtonSupplier.Name = "ButtonSupplier"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'ButtonLieferschein
        '
        resources.ApplyResources(Me.ButtonLieferschein, "ButtonLieferschein")
        Me.ButtonLieferschein.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonLieferschein.Image = My.Resources.Resources.Notiz
        Me.ButtonLieferschein.Name = "ButtonLieferschein"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        'ButtonInvoice
        '
        resources.ApplyResources(Me.ButtonInvoice, "ButtonInvoice")
        Me.ButtonInvoice.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonInvoice.Image = My.Resources.Resources.img_write
        Me.ButtonInvoice.Name = "ButtonInvoice"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ButtonInvoiceList
        '
        resources.ApplyResources(Me.ButtonInvoiceList, "ButtonInvoiceList")
        Me.ButtonInvoiceList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonInvoiceList.Image = My.Resources.Resources.chart
        Me.ButtonInvoiceList.Name = "ButtonInvoiceList"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButtonShowcase
        '
        resources.ApplyResources(Me.ToolStripButtonShowcase, "ToolStripButtonShowcase")
        Me.ToolStripButtonShowcase.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonShowcase.Image = My.Resources.Resources.galleryheller
        Me.ToolStripButtonShowcase.Name = "ToolStripButtonShowcase"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        'ButtonAccountServer
        '
        resources.ApplyResources(Me.ButtonAccountServer, "ButtonAccountServer")
        Me.ButtonAccountServer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonAccountServer.Image = My.Resources.Resources.OOBilanzBright
        Me.ButtonAccountServer.Name = "ButtonAccountServer"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'ButtonBackup
        '
        resources.ApplyResources(Me.ButtonBackup, "ButtonBackup")
        Me.ButtonBackup.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonBackup.Image = My.Resources.Resources.Save48
        Me.ButtonBackup.Name = "ButtonBackup"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'ButtonCalculator
        '
        resources.ApplyResources(Me.ButtonCalculator, "ButtonCalculator")
        Me.ButtonCalculator.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonCalculator.Image = My.Resources.Resources.Calc32_Mil
        Me.ButtonCalculator.Name = "ButtonCalculator"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'ButtonHelp
        '
        resources.ApplyResources(Me.ButtonHelp, "ButtonHelp")
        Me.ButtonHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonHelp.Image = My.Resources.Resources.Question481
        Me.ButtonHelp.Name = "ButtonHelp"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'ButtonOff
        '
        resources.ApplyResources(Me.ButtonOff, "ButtonOff")
        Me.ButtonOff.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonOff.Image = My.Resources.Resources.OffButton48
        Me.ButtonOff.Name = "ButtonOff"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.startup_back
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem, Me.CustomersToolStripMenuItem, Me.ArticlesToolStripMenuItem, Me.SuppliersToolStripMenuItem, Me.OfferToolStripMenuItem, Me.DeliveryToolStripMenuItem, Me.InvoiceToolStripMenuItem, Me.SignatureToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.ShowcaseToolStripMenuItem, Me.InternetToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'StartToolStripMenuItem
        '
        Me.StartToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatabasePeriodToolStripMenuItem, Me.NewBusinessDatabaseToolStripMenuItem, Me.CompanyDataToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
        resources.ApplyResources(Me.StartToolStripMenuItem, "StartToolStripMenuItem")
        '
        'DatabasePeriodToolStripMenuItem
        '
        Me.DatabasePeriodToolStripMenuItem.Image = My.Resources.Resources.export2
        Me.DatabasePeriodToolStripMenuItem.Name = "DatabasePeriodToolStripMenuItem"
        resources.ApplyResources(Me.DatabasePeriodToolStripMenuItem, "DatabasePeriodToolStripMenuItem")
        '
        'NewBusinessDatabaseToolStripMenuItem
        '
        Me.NewBusinessDatabaseToolStripMenuItem.Name = "NewBusinessDatabaseToolStripMenuItem"
        resources.ApplyResources(Me.NewBusinessDatabaseToolStripMenuItem, "NewBusinessDatabaseToolStripMenuItem")
        '
        'CompanyDataToolStripMenuItem
        '
        Me.CompanyDataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HeaderToolStripMenuItem, Me.SenderToolStripMenuItem, Me.FooterToolStripMenuItem})
        Me.CompanyDataToolStripMenuItem.Name = "CompanyDataToolStripMenuItem"
        resources.ApplyResources(Me.CompanyDataToolStripMenuItem, "CompanyDataToolStripMenuItem")
        '
        'HeaderToolStripMenuItem
        '
        Me.HeaderToolStripMenuItem.Name = "HeaderToolStripMenuItem"
        resources.ApplyResources(Me.HeaderToolStripMenuItem, "HeaderToolStripMenuItem")
        '
        'SenderToolStripMenuItem
        '
        Me.SenderToolStripMenuItem.Name = "SenderToolStripMenuItem"
        resources.ApplyResources(Me.SenderToolStripMenuItem, "SenderToolStripMenuItem")
        '
        'FooterToolStripMenuItem
        '
        Me.FooterToolStripMenuItem.Name = "FooterToolStripMenuItem"
        resources.ApplyResources(Me.FooterToolStripMenuItem, "FooterToolStripMenuItem")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.OffButton48
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'CustomersToolStripMenuItem
        '
        Me.CustomersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomersToolStripMenuItem1, Me.SearchCustomerToolStripMenuItem, Me.ToolStripSeparator22, Me.SettingsToolStripMenuItem1})
        Me.CustomersToolStripMenuItem.Name = "CustomersToolStripMenuItem"
        resources.ApplyResources(Me.CustomersToolStripMenuItem, "CustomersToolStripMenuItem")
        '
        'CustomersToolStripMenuItem1
        '
        Me.CustomersToolStripMenuItem1.Image = My.Resources.Resources.Kreditoren
        Me.CustomersToolStripMenuItem1.Name = "CustomersToolStripMenuItem1"
        resources.ApplyResources(Me.CustomersToolStripMenuItem1, "CustomersToolStripMenuItem1")
        '
        'SearchCustomerToolStripMenuItem
        '
        Me.SearchCustomerToolStripMenuItem.Name = "SearchCustomerToolStripMenuItem"
        resources.ApplyResources(Me.SearchCustomerToolStripMenuItem, "SearchCustomerToolStripMenuItem")
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        resources.ApplyResources(Me.ToolStripSeparator22, "ToolStripSeparator22")
        '
        'SettingsToolStripMenuItem1
        '
        Me.SettingsToolStripMenuItem1.Image = My.Resources.Resources.repair
        Me.SettingsToolStripMenuItem1.Name = "SettingsToolStripMenuItem1"
        resources.ApplyResources(Me.SettingsToolStripMenuItem1, "SettingsToolStripMenuItem1")
        '
        'ArticlesToolStripMenuItem
        '
        Me.ArticlesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArticlesAndServicesToolStripMenuItem, Me.ToolStripSeparator18, Me.ProductSettingsToolStripMenuItem, Me.WarehouseToolStripMenuItem})
        Me.ArticlesToolStripMenuItem.Name = "ArticlesToolStripMenuItem"
        resources.ApplyResources(Me.ArticlesToolStripMenuItem, "ArticlesToolStripMenuItem")
        '
        'ArticlesAndServicesToolStripMenuItem
        '
        Me.ArticlesAndServicesToolStripMenuItem.Image = My.Resources.Resources.Schuldner2
        Me.ArticlesAndServicesToolStripMenuItem.Name = "ArticlesAndServicesToolStripMenuItem"
        resources.ApplyResources(Me.ArticlesAndServicesToolStripMenuItem, "ArticlesAndServicesToolStripMenuItem")
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        resources.ApplyResources(Me.ToolStripSeparator18, "ToolStripSeparator18")
        '
        'ProductSettingsToolStripMenuItem
        '
        Me.ProductSettingsToolStripMenuItem.Image = My.Resources.Resources.repair
        Me.ProductSettingsToolStripMenuItem.Name = "ProductSettingsToolStripMenuItem"
        resources.ApplyResources(Me.ProductSettingsToolStripMenuItem, "ProductSettingsToolStripMenuItem")
        '
        'WarehouseToolStripMenuItem
        '
        Me.WarehouseToolStripMenuItem.Name = "WarehouseToolStripMenuItem"
        resources.ApplyResources(Me.WarehouseToolStripMenuItem, "WarehouseToolStripMenuItem")
        '
        'SuppliersToolStripMenuItem
        '
        Me.SuppliersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SupplierToolStripMenuItem, Me.ToolStripSeparator20, Me.SupplierSettingsToolStripMenuItem})
        Me.SuppliersToolStripMenuItem.Name = "SuppliersToolStripMenuItem"
        resources.ApplyResources(Me.SuppliersToolStripMenuItem, "SuppliersToolStripMenuItem")
        '
        'SupplierToolStripMenuItem
        '
        Me.SupplierToolStripMenuItem.Image = My.Resources.Resources.Users
        Me.SupplierToolStripMenuItem.Name = "SupplierToolStripMenuItem"
        resources.ApplyResources(Me.SupplierToolStripMenuItem, "SupplierToolStripMenuItem")
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        resources.ApplyResources(Me.ToolStripSeparator20, "ToolStripSeparator20")
        '
        'SupplierSettingsToolStripMenuItem
        '
        Me.SupplierSettingsToolStripMenuItem.Image = My.Resources.Resources.repair
        Me.SupplierSettingsToolStripMenuItem.Name = "SupplierSettingsToolStripMenuItem"
        resources.ApplyResources(Me.SupplierSettingsToolStripMenuItem, "SupplierSettingsToolStripMenuItem")
        '
        'OfferToolStripMenuItem
        '
        Me.OfferToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewOfferToolStripMenuItem, Me.AllOffersToolStripMenuItem, Me.OffersByCustomerToolStripMenuItem, Me.ToolStripSeparator23, Me.OfferSettingsToolStripMenuItem})
        Me.OfferToolStripMenuItem.Name = "OfferToolStripMenuItem"
        resources.ApplyResources(Me.OfferToolStripMenuItem, "OfferToolStripMenuItem")
        '
        'NewOfferToolStripMenuItem
        '
        Me.NewOfferToolStripMenuItem.Name = "NewOfferToolStripMenuItem"
        resources.ApplyResources(Me.NewOfferToolStripMenuItem, "NewOfferToolStripMenuItem")
        '
        'AllOffersToolStripMenuItem
        '
        Me.AllOffersToolStripMenuItem.Name = "AllOffersToolStripMenuItem"
        resources.ApplyResources(Me.AllOffersToolStripMenuItem, "AllOffersToolStripMenuItem")
        '
        'OffersByCustomerToolStripMenuItem
        '
        Me.OffersByCustomerToolStripMenuItem.Name = "OffersByCustomerToolStripMenuItem"
        resources.ApplyResources(Me.OffersByCustomerToolStripMenuItem, "OffersByCustomerToolStripMenuItem")
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        resources.ApplyResources(Me.ToolStripSeparator23, "ToolStripSeparator23")
        '
        'OfferSettingsToolStripMenuItem
        '
        Me.OfferSettingsToolStripMenuItem.Image = My.Resources.Resources.repair
        Me.OfferSettingsToolStripMenuItem.Name = "OfferSettingsToolStripMenuItem"
        resources.ApplyResources(Me.OfferSettingsToolStripMenuItem, "OfferSettingsToolStripMenuItem")
        '
        'DeliveryToolStripMenuItem
        '
        Me.DeliveryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WriteDeliveryNotesToolStripMenuItem, Me.IssuedDeliveryNotesToolStripMenuItem, Me.DeliveryNotesByCustomerToolStripMenuItem1, Me.ToolStripSeparator19, Me.SettingsToolStripMenuItem3})
        Me.DeliveryToolStripMenuItem.Name = "DeliveryToolStripMenuItem"
        resources.ApplyResources(Me.DeliveryToolStripMenuItem, "DeliveryToolStripMenuItem")
        '
        'WriteDeliveryNotesToolStripMenuItem
        '
        Me.WriteDeliveryNotesToolStripMenuItem.Image = My.Resources.Resources.Notiz
        Me.WriteDeliveryNotesToolStripMenuItem.Name = "WriteDeliveryNotesToolStripMenuItem"
        resources.ApplyResources(Me.WriteDeliveryNotesToolStripMenuItem, "WriteDeliveryNotesToolStripMenuItem")
        '
        'IssuedDeliveryNotesToolStripMenuItem
        '
        Me.IssuedDeliveryNotesToolStripMenuItem.Name = "IssuedDeliveryNotesToolStripMenuItem"
        resources.ApplyResources(Me.IssuedDeliveryNotesToolStripMenuItem, "IssuedDeliveryNotesToolStripMenuItem")
        '
        'DeliveryNotesByCustomerToolStripMenuItem1
        '
        Me.DeliveryNotesByCustomerToolStripMenuItem1.Name = "DeliveryNotesByCustomerToolStripMenuItem1"
        resources.ApplyResources(Me.DeliveryNotesByCustomerToolStripMenuItem1, "DeliveryNotesByCustomerToolStripMenuItem1")
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        resources.ApplyResources(Me.ToolStripSeparator19, "ToolStripSeparator19")
        '
        'SettingsToolStripMenuItem3
        '
        Me.SettingsToolStripMenuItem3.Image = My.Resources.Resources.repair
        Me.SettingsToolStripMenuItem3.Name = "SettingsToolStripMenuItem3"
        resources.ApplyResources(Me.SettingsToolStripMenuItem3, "SettingsToolStripMenuItem3")
        '
        'InvoiceToolStripMenuItem
        '
        Me.InvoiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WriteInvoiceToolStripMenuItem, Me.NewCreditNoteToolStripMenuItem, Me.IssuedInvoicesListToolStripMenuItem, Me.InvoicesToolStripMenuItem, Me.CreditNotesToolStripMenuItem, Me.ToolStripSeparator17, Me.SettingsToolStripMenuItem2, Me.TaxRatesToolStripMenuItem, Me.InvoiceNumberSystemToolStripMenuItem, Me.ESignatureSoftwareToolStripMenuItem})
        Me.InvoiceToolStripMenuItem.Name = "InvoiceToolStripMenuItem"
        resources.ApplyResources(Me.InvoiceToolStripMenuItem, "InvoiceToolStripMenuItem")
        '
        'WriteInvoiceToolStripMenuItem
        '
        Me.WriteInvoiceToolStripMenuItem.Image = My.Resources.Resources.img_write_small
        Me.WriteInvoiceToolStripMenuItem.Name = "WriteInvoiceToolStripMenuItem"
        resources.ApplyResources(Me.WriteInvoiceToolStripMenuItem, "WriteInvoiceToolStripMenuItem")
        '
        'NewCreditNoteToolStripMenuItem
        '
        Me.NewCreditNoteToolStripMenuItem.Name = "NewCreditNoteToolStripMenuItem"
        resources.ApplyResources(Me.NewCreditNoteToolStripMenuItem, "NewCreditNoteToolStripMenuItem")
        '
        'IssuedInvoicesListToolStripMenuItem
        '
        Me.IssuedInvoicesListToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllInvoicesToolStripMenuItem, Me.ShowByInvoiceDateToolStripMenuItem})
        Me.IssuedInvoicesListToolStripMenuItem.Name = "IssuedInvoicesListToolStripMenuItem"
        resources.ApplyResources(Me.IssuedInvoicesListToolStripMenuItem, "IssuedInvoicesListToolStripMenuItem")
        '
        'AllInvoicesToolStripMenuItem
        '
        Me.AllInvoicesToolStripMenuItem.Name = "AllInvoicesToolStripMenuItem"
        resources.ApplyResources(Me.AllInvoicesToolStripMenuItem, "AllInvoicesToolStripMenuItem")
        '
        'ShowByInvoiceDateToolStripMenuItem
        '
        Me.ShowByInvoiceDateToolStripMenuItem.Name = "ShowByInvoiceDateToolStripMenuItem"
        resources.ApplyResources(Me.ShowByInvoiceDateToolStripMenuItem, "ShowByInvoiceDateToolStripMenuItem")
        '
        'InvoicesToolStripMenuItem
        '
        Me.InvoicesToolStripMenuItem.Name = "InvoicesToolStripMenuItem"
        resources.ApplyResources(Me.InvoicesToolStripMenuItem, "InvoicesToolStripMenuItem")
        '
        'CreditNotesToolStripMenuItem
        '
        Me.CreditNotesToolStripMenuItem.Name = "CreditNotesToolStripMenuItem"
        resources.ApplyResources(Me.CreditNotesToolStripMenuItem, "CreditNotesToolStripMenuItem")
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        resources.ApplyResources(Me.ToolStripSeparator17, "ToolStripSeparator17")
        '
        'SettingsToolStripMenuItem2
        '
        Me.SettingsToolStripMenuItem2.Image = My.Resources.Resources.repair
        Me.SettingsToolStripMenuItem2.Name = "SettingsToolStripMenuItem2"
        resources.ApplyResources(Me.SettingsToolStripMenuItem2, "SettingsToolStripMenuItem2")
        '
        'TaxRatesToolStripMenuItem
        '
        Me.TaxRatesToolStripMenuItem.Name = "TaxRatesToolStripMenuItem"
        resources.ApplyResources(Me.TaxRatesToolStripMenuItem, "TaxRatesToolStripMenuItem")
        '
        'InvoiceNumberSystemToolStripMenuItem
        '
        Me.InvoiceNumberSystemToolStripMenuItem.Name = "InvoiceNumberSystemToolStripMenuItem"
        resources.ApplyResources(Me.InvoiceNumberSystemToolStripMenuItem, "InvoiceNumberSystemToolStripMenuItem")
        '
        'ESignatureSoftwareToolStripMenuItem
        '
        Me.ESignatureSoftwareToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemDigiSigner, Me.MenuItemOther, Me.MenuItemNone})
        Me.ESignatureSoftwareToolStripMenuItem.Name = "ESignatureSoftwareToolStripMenuItem"
        resources.ApplyResources(Me.ESignatureSoftwareToolStripMenuItem, "ESignatureSoftwareToolStripMenuItem")
        '
        'MenuItemDigiSigner
        '
        Me.MenuItemDigiSigner.Checked = True
        Me.MenuItemDigiSigner.CheckOnClick = True
        Me.MenuItemDigiSigner.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuItemDigiSigner.Name = "MenuItemDigiSigner"
        resources.ApplyResources(Me.MenuItemDigiSigner, "MenuItemDigiSigner")
        '
        'MenuItemOther
        '
        Me.MenuItemOther.CheckOnClick = True
        Me.MenuItemOther.Name = "MenuItemOther"
        resources.ApplyResources(Me.MenuItemOther, "MenuItemOther")
        '
        'MenuItemNone
        '
        Me.MenuItemNone.CheckOnClick = True
        Me.MenuItemNone.Name = "MenuItemNone"
        resources.ApplyResources(Me.MenuItemNone, "MenuItemNone")
        '
        'SignatureToolStripMenuItem
        '
        Me.SignatureToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ESignatureSoftwareToolStripMenuItem1, Me.SignDocumentToolStripMenuItem})
        Me.SignatureToolStripMenuItem.Name = "SignatureToolStripMenuItem"
        resources.ApplyResources(Me.SignatureToolStripMenuItem, "SignatureToolStripMenuItem")
        '
        'ESignatureSoftwareToolStripMenuItem1
        '
        Me.ESignatureSoftwareToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DigiSignerToolStripMenuItem, Me.AloahaPDFSignatorToolStripMenuItem, Me.AsignPDFATrustToolStripMenuItem, Me.OtherSoftwareToolStripMenuItem, Me.NoneToolStripMenuItem})
        Me.ESignatureSoftwareToolStripMenuItem1.Name = "ESignatureSoftwareToolStripMenuItem1"
        resources.ApplyResources(Me.ESignatureSoftwareToolStripMenuItem1, "ESignatureSoftwareToolStripMenuItem1")
        '
        'DigiSignerToolStripMenuItem
        '
        Me.DigiSignerToolStripMenuItem.Checked = True
        Me.DigiSignerToolStripMenuItem.CheckOnClick = True
        Me.DigiSignerToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DigiSignerToolStripMenuItem.Name = "DigiSignerToolStripMenuItem"
        resources.ApplyResources(Me.DigiSignerToolStripMenuItem, "DigiSignerToolStripMenuItem")
        '
        'AloahaPDFSignatorToolStripMenuItem
        '
        Me.AloahaPDFSignatorToolStripMenuItem.CheckOnClick = True
        Me.AloahaPDFSignatorToolStripMenuItem.Name = "AloahaPDFSignatorToolStripMenuItem"
        resources.ApplyResources(Me.AloahaPDFSignatorToolStripMenuItem, "AloahaPDFSignatorToolStripMenuItem")
        '
        'AsignPDFATrustToolStripMenuItem
        '
        Me.AsignPDFATrustToolStripMenuItem.Name = "AsignPDFATrustToolStripMenuItem"
        resources.ApplyResources(Me.AsignPDFATrustToolStripMenuItem, "AsignPDFATrustToolStripMenuItem")
        '
        'OtherSoftwareToolStripMenuItem
        '
        Me.OtherSoftwareToolStripMenuItem.CheckOnClick = True
        Me.OtherSoftwareToolStripMenuItem.Name = "OtherSoftwareToolStripMenuItem"
        resources.ApplyResources(Me.OtherSoftwareToolStripMenuItem, "OtherSoftwareToolStripMenuItem")
        '
        'NoneToolStripMenuItem
        '
        Me.NoneToolStripMenuItem.CheckOnClick = True
        Me.NoneToolStripMenuItem.Name = "NoneToolStripMenuItem"
        resources.ApplyResources(Me.NoneToolStripMenuItem, "NoneToolStripMenuItem")
        '
        'SignDocumentToolStripMenuItem
        '
        Me.SignDocumentToolStripMenuItem.Name = "SignDocumentToolStripMenuItem"
        resources.ApplyResources(Me.SignDocumentToolStripMenuItem, "SignDocumentToolStripMenuItem")
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesignerToolStripMenuItem, Me.ReportFormatToolStripMenuItem, Me.ToolStripSeparator13, Me.InvoicesByPeriodAndStatusToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        resources.ApplyResources(Me.ReportsToolStripMenuItem, "ReportsToolStripMenuItem")
        '
        'DesignerToolStripMenuItem
        '
        Me.DesignerToolStripMenuItem.Image = My.Resources.Resources.SaveFormDesignHS
        Me.DesignerToolStripMenuItem.Name = "DesignerToolStripMenuItem"
        resources.ApplyResources(Me.DesignerToolStripMenuItem, "DesignerToolStripMenuItem")
        '
        'ReportFormatToolStripMenuItem
        '
        Me.ReportFormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ToolStripMenuItem, Me.LetterToolStripMenuItem})
        Me.ReportFormatToolStripMenuItem.Name = "ReportFormatToolStripMenuItem"
        resources.ApplyResources(Me.ReportFormatToolStripMenuItem, "ReportFormatToolStripMenuItem")
        '
        'A4ToolStripMenuItem
        '
        Me.A4ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A4ToolStripMenuItem.Checked = My.MySettings.Default.A4Format
        Me.A4ToolStripMenuItem.CheckOnClick = True
        Me.A4ToolStripMenuItem.Name = "A4ToolStripMenuItem"
        resources.ApplyResources(Me.A4ToolStripMenuItem, "A4ToolStripMenuItem")
        '
        'LetterToolStripMenuItem
        '
        Me.LetterToolStripMenuItem.CheckOnClick = True
        Me.LetterToolStripMenuItem.Name = "LetterToolStripMenuItem"
        resources.ApplyResources(Me.LetterToolStripMenuItem, "LetterToolStripMenuItem")
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        '
        'InvoicesByPeriodAndStatusToolStripMenuItem
        '
        Me.InvoicesByPeriodAndStatusToolStripMenuItem.Name = "InvoicesByPeriodAndStatusToolStripMenuItem"
        resources.ApplyResources(Me.InvoicesByPeriodAndStatusToolStripMenuItem, "InvoicesByPeriodAndStatusToolStripMenuItem")
        '
        'ShowcaseToolStripMenuItem
        '
        Me.ShowcaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartShowcaseToolStripMenuItem, Me.ToolStripSeparator21, Me.SettingsToolStripMenuItemShowcase})
        Me.ShowcaseToolStripMenuItem.Name = "ShowcaseToolStripMenuItem"
        resources.ApplyResources(Me.ShowcaseToolStripMenuItem, "ShowcaseToolStripMenuItem")
        '
        'StartShowcaseToolStripMenuItem
        '
        Me.StartShowcaseToolStripMenuItem.Image = My.Resources.Resources.galleryheller
        Me.StartShowcaseToolStripMenuItem.Name = "StartShowcaseToolStripMenuItem"
        resources.ApplyResources(Me.StartShowcaseToolStripMenuItem, "StartShowcaseToolStripMenuItem")
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        resources.ApplyResources(Me.ToolStripSeparator21, "ToolStripSeparator21")
        '
        'SettingsToolStripMenuItemShowcase
        '
        Me.SettingsToolStripMenuItemShowcase.Image = My.Resources.Resources.repair
        Me.SettingsToolStripMenuItemShowcase.Name = "SettingsToolStripMenuItemShowcase"
        resources.ApplyResources(Me.SettingsToolStripMenuItemShowcase, "SettingsToolStripMenuItemShowcase")
        '
        'InternetToolStripMenuItem
        '
        Me.InternetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InternetToolStripMenuItem1, Me.BankCodesIBANToolStripMenuItem, Me.VATNumberValidationToolStripMenuItem, Me.CurrencyCalculatorToolStripMenuItem, Me.ToolStripSeparator14, Me.SettingsToolStripMenuItem})
        Me.InternetToolStripMenuItem.Name = "InternetToolStripMenuItem"
        resources.ApplyResources(Me.InternetToolStripMenuItem, "InternetToolStripMenuItem")
        '
        'InternetToolStripMenuItem1
        '
        Me.InternetToolStripMenuItem1.Image = My.Resources.Resources.Icon_14
        Me.InternetToolStripMenuItem1.Name = "InternetToolStripMenuItem1"
        resources.ApplyResources(Me.InternetToolStripMenuItem1, "InternetToolStripMenuItem1")
        '
        'BankCodesIBANToolStripMenuItem
        '
        Me.BankCodesIBANToolStripMenuItem.Name = "BankCodesIBANToolStripMenuItem"
        resources.ApplyResources(Me.BankCodesIBANToolStripMenuItem, "BankCodesIBANToolStripMenuItem")
        '
        'VATNumberValidationToolStripMenuItem
        '
        Me.VATNumberValidationToolStripMenuItem.Name = "VATNumberValidationToolStripMenuItem"
        resources.ApplyResources(Me.VATNumberValidationToolStripMenuItem, "VATNumberValidationToolStripMenuItem")
        '
        'CurrencyCalculatorToolStripMenuItem
        '
        Me.CurrencyCalculatorToolStripMenuItem.Name = "CurrencyCalculatorToolStripMenuItem"
        resources.ApplyResources(Me.CurrencyCalculatorToolStripMenuItem, "CurrencyCalculatorToolStripMenuItem")
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = My.Resources.Resources.repair
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        resources.ApplyResources(Me.SettingsToolStripMenuItem, "SettingsToolStripMenuItem")
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DirectoryToolStripMenuItem, Me.LanguageToolStripMenuItem, Me.BackColorToolStripMenuItem, Me.MenuProgramSettings, Me.PasswordToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        resources.ApplyResources(Me.OptionsToolStripMenuItem, "OptionsToolStripMenuItem")
        '
        'DirectoryToolStripMenuItem
        '
        Me.DirectoryToolStripMenuItem.Name = "DirectoryToolStripMenuItem"
        resources.ApplyResources(Me.DirectoryToolStripMenuItem, "DirectoryToolStripMenuItem")
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GermanToolStripMenuItem, Me.EnglishToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Image = My.Resources.Resources.SpeechMicHS
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        resources.ApplyResources(Me.LanguageToolStripMenuItem, "LanguageToolStripMenuItem")
        '
        'GermanToolStripMenuItem
        '
        Me.GermanToolStripMenuItem.CheckOnClick = True
        Me.GermanToolStripMenuItem.Name = "GermanToolStripMenuItem"
        resources.ApplyResources(Me.GermanToolStripMenuItem, "GermanToolStripMenuItem")
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.CheckOnClick = True
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        resources.ApplyResources(Me.EnglishToolStripMenuItem, "EnglishToolStripMenuItem")
        '
        'BackColorToolStripMenuItem
        '
        Me.BackColorToolStripMenuItem.Image = My.Resources.Resources.ColorHS
        Me.BackColorToolStripMenuItem.Name = "BackColorToolStripMenuItem"
        resources.ApplyResources(Me.BackColorToolStripMenuItem, "BackColorToolStripMenuItem")
        '
        'MenuProgramSettings
        '
        Me.MenuProgramSettings.Image = My.Resources.Resources.zahnraeder
        Me.MenuProgramSettings.Name = "MenuProgramSettings"
        resources.ApplyResources(Me.MenuProgramSettings, "MenuProgramSettings")
        '
        'PasswordToolStripMenuItem
        '
        Me.PasswordToolStripMenuItem.Image = My.Resources.Resources.ProtectFormHS
        Me.PasswordToolStripMenuItem.Name = "PasswordToolStripMenuItem"
        resources.ApplyResources(Me.PasswordToolStripMenuItem, "PasswordToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.EnterProductKeyToolStripMenuItem, Me.ContactToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Image = My.Resources.Resources.help
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
        '
        'EnterProductKeyToolStripMenuItem
        '
        Me.EnterProductKeyToolStripMenuItem.Image = My.Resources.Resources.Keys
        Me.EnterProductKeyToolStripMenuItem.Name = "EnterProductKeyToolStripMenuItem"
        resources.ApplyResources(Me.EnterProductKeyToolStripMenuItem, "EnterProductKeyToolStripMenuItem")
        '
        'ContactToolStripMenuItem
        '
        Me.ContactToolStripMenuItem.Image = My.Resources.Resources.NewCardHS
        Me.ContactToolStripMenuItem.Name = "ContactToolStripMenuItem"
        resources.ApplyResources(Me.ContactToolStripMenuItem, "ContactToolStripMenuItem")
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'GroupBoxInvoices
        '
        resources.ApplyResources(Me.GroupBoxInvoices, "GroupBoxInvoices")
        Me.GroupBoxInvoices.BackColor = My.MySettings.Default.BackColor
        Me.GroupBoxInvoices.Controls.Add(Me.LinkLabelNewInvoice)
        Me.GroupBoxInvoices.Controls.Add(Me.LinkLabelInvoices)
        Me.GroupBoxInvoices.Controls.Add(Me.LabelPeriod)
        Me.GroupBoxInvoices.Controls.Add(Me.LabelTotalInvoices)
        Me.GroupBoxInvoices.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxInvoices.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "BackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxInvoices.ForeColor = My.MySettings.Default.LabelForeColor
        Me.GroupBoxInvoices.Name = "GroupBoxInvoices"
        Me.GroupBoxInvoices.TabStop = False
        '
        'LabelTotalInvoices
        '
        resources.ApplyResources(Me.LabelTotalInvoices, "LabelTotalInvoices")
        Me.LabelTotalInvoices.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelTotalInvoices.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelTotalInvoices.Name = "LabelTotalInvoices"
        '
        'GroupBoxSigner
        '
        resources.ApplyResources(Me.GroupBoxSigner, "GroupBoxSigner")
        Me.GroupBoxSigner.Controls.Add(Me.PanelSignerInstalled)
        Me.GroupBoxSigner.Controls.Add(Me.LinkLabelSigner)
        Me.GroupBoxSigner.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxSigner.ForeColor = My.MySettings.Default.LabelForeColor
        Me.GroupBoxSigner.Name = "GroupBoxSigner"
        Me.GroupBoxSigner.TabStop = False
        '
        'LabelTotalLieferscheine
        '
        resources.ApplyResources(Me.LabelTotalLieferscheine, "LabelTotalLieferscheine")
        Me.LabelTotalLieferscheine.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelTotalLieferscheine.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelTotalLieferscheine.Name = "LabelTotalLieferscheine"
        '
        'GroupBoxDatabase
        '
        resources.ApplyResources(Me.GroupBoxDatabase, "GroupBoxDatabase")
        Me.GroupBoxDatabase.Controls.Add(Me.LinkLabelDB)
        Me.GroupBoxDatabase.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxDatabase.ForeColor = My.MySettings.Default.LabelForeColor
        Me.GroupBoxDatabase.Name = "GroupBoxDatabase"
        Me.GroupBoxDatabase.TabStop = False
        '
        'GroupBoxLS
        '
        resources.ApplyResources(Me.GroupBoxLS, "GroupBoxLS")
        Me.GroupBoxLS.BackColor = My.MySettings.Default.BackColor
        Me.GroupBoxLS.Controls.Add(Me.LinkLabelNewLS)
        Me.GroupBoxLS.Controls.Add(Me.LinkLabelLS)
        Me.GroupBoxLS.Controls.Add(Me.LabelTotalLieferscheine)
        Me.GroupBoxLS.Controls.Add(Me.LabelPeriodLS)
        Me.GroupBoxLS.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxLS.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "BackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxLS.ForeColor = My.MySettings.Default.LabelForeColor
        Me.GroupBoxLS.Name = "GroupBoxLS"
        Me.GroupBoxLS.TabStop = False
        '
        'GroupBoxArticles
        '
        resources.ApplyResources(Me.GroupBoxArticles, "GroupBoxArticles")
        Me.GroupBoxArticles.Controls.Add(Me.LabelTotalArticles)
        Me.GroupBoxArticles.Controls.Add(Me.LinkLabelArticles)
        Me.GroupBoxArticles.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxArticles.ForeColor = My.MySettings.Default.LabelForeColor
        Me.GroupBoxArticles.Name = "GroupBoxArticles"
        Me.GroupBoxArticles.TabStop = False
        '
        'LabelTotalArticles
        '
        resources.ApplyResources(Me.LabelTotalArticles, "LabelTotalArticles")
        Me.LabelTotalArticles.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelTotalArticles.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelTotalArticles.Name = "LabelTotalArticles"
        '
        'GroupBoxCustomers
        '
        resources.ApplyResources(Me.GroupBoxCustomers, "GroupBoxCustomers")
        Me.GroupBoxCustomers.Controls.Add(Me.LabelTotalCust)
        Me.GroupBoxCustomers.Controls.Add(Me.LinkLabelCustomers)
        Me.GroupBoxCustomers.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxCustomers.ForeColor = My.MySettings.Default.LabelForeColor
        Me.GroupBoxCustomers.Name = "GroupBoxCustomers"
        Me.GroupBoxCustomers.TabStop = False
        '
        'LabelTotalCust
        '
        resources.ApplyResources(Me.LabelTotalCust, "LabelTotalCust")
        Me.LabelTotalCust.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelTotalCust.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelTotalCust.Name = "LabelTotalCust"
        '
        'LabelLicense
        '
        resources.ApplyResources(Me.LabelLicense, "LabelLicense")
        Me.LabelLicense.ForeColor = System.Drawing.Color.Orange
        Me.LabelLicense.Name = "LabelLicense"
        '
        'LabelTotalOfferte
        '
        resources.ApplyResources(Me.LabelTotalOfferte, "LabelTotalOfferte")
        Me.LabelTotalOfferte.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelTotalOfferte.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelTotalOfferte.Name = "LabelTotalOfferte"
        '
        'GroupBoxOfferte
        '
        resources.ApplyResources(Me.GroupBoxOfferte, "GroupBoxOfferte")
        Me.GroupBoxOfferte.BackColor = My.MySettings.Default.BackColor
        Me.GroupBoxOfferte.Controls.Add(Me.LinkLabelNewOffer)
        Me.GroupBoxOfferte.Controls.Add(Me.LabelTotalOfferte)
        Me.GroupBoxOfferte.Controls.Add(Me.LinkLabelOfferte)
        Me.GroupBoxOfferte.Controls.Add(Me.LabelPeriodOfferte)
        Me.GroupBoxOfferte.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxOfferte.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "BackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxOfferte.ForeColor = My.MySettings.Default.LabelForeColor
        Me.GroupBoxOfferte.Name = "GroupBoxOfferte"
        Me.GroupBoxOfferte.TabStop = False
        '
        'GroupBoxSuppliers
        '
        resources.ApplyResources(Me.GroupBoxSuppliers, "GroupBoxSuppliers")
        Me.GroupBoxSuppliers.Controls.Add(Me.LabelTotalSuppliers)
        Me.GroupBoxSuppliers.Controls.Add(Me.LinkLabelSuppliers)
        Me.GroupBoxSuppliers.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxSuppliers.ForeColor = My.MySettings.Default.LabelForeColor
        Me.GroupBoxSuppliers.Name = "GroupBoxSuppliers"
        Me.GroupBoxSuppliers.TabStop = False
        '
        'LabelTotalSuppliers
        '
        resources.ApplyResources(Me.LabelTotalSuppliers, "LabelTotalSuppliers")
        Me.LabelTotalSuppliers.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "LabelForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelTotalSuppliers.ForeColor = My.MySettings.Default.LabelForeColor
        Me.LabelTotalSuppliers.Name = "LabelTotalSuppliers"
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbCommandInvoices
        '
        Me.OleDbCommandInvoices.Connection = Me.OleDbConnectionInvoices
        '
        'StoreDataSetCompanyIN
        '
        Me.StoreDataSetCompanyIN.DataSetName = "StoreDataSetCompanyIN"
        Me.StoreDataSetCompanyIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.StoreDataSetCompanyIN
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CompanyTableAdapter = Me.CompanyTableAdapter
        Me.TableAdapterManager.UpdateOrder = MyBusiness.StoreDataSetCompanyINTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OleDbCommandStore
        '
        Me.OleDbCommandStore.Connection = Me.OleDbConnectionStore
        '
        'DataSet_Store_DelNoteCompany
        '
        Me.DataSet_Store_DelNoteCompany.DataSetName = "DataSet_Store_DelNoteCompany"
        Me.DataSet_Store_DelNoteCompany.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DelNoteCompanyBindingSource
        '
        Me.DelNoteCompanyBindingSource.DataMember = "DelNoteCompany"
        Me.DelNoteCompanyBindingSource.DataSource = Me.DataSet_Store_DelNoteCompany
        '
        'DelNoteCompanyTableAdapter
        '
        Me.DelNoteCompanyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerStoreDelNote
        '
        Me.TableAdapterManagerStoreDelNote.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerStoreDelNote.DelNoteCompanyTableAdapter = Me.DelNoteCompanyTableAdapter
        Me.TableAdapterManagerStoreDelNote.UpdateOrder = MyBusiness.DataSet_Store_DelNoteCompanyTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DataSet_Store_OffertCompany
        '
        Me.DataSet_Store_OffertCompany.DataSetName = "DataSet_Store_OffertCompany"
        Me.DataSet_Store_OffertCompany.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OffertCompanyBindingSource
        '
        Me.OffertCompanyBindingSource.DataMember = "OffertCompany"
        Me.OffertCompanyBindingSource.DataSource = Me.DataSet_Store_OffertCompany
        '
        'OffertCompanyTableAdapter
        '
        Me.OffertCompanyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOffert
        '
        Me.TableAdapterManagerOffert.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOffert.OffertCompanyTableAdapter = Me.OffertCompanyTableAdapter
        Me.TableAdapterManagerOffert.UpdateOrder = MyBusiness.DataSet_Store_OffertCompanyTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FORM_MAIN
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.BackColor
        Me.Controls.Add(Me.GroupBoxSuppliers)
        Me.Controls.Add(Me.GroupBoxOfferte)
        Me.Controls.Add(Me.LabelLicense)
        Me.Controls.Add(Me.GroupBoxCustomers)
        Me.Controls.Add(Me.GroupBoxArticles)
        Me.Controls.Add(Me.GroupBoxLS)
        Me.Controls.Add(Me.GroupBoxDatabase)
        Me.Controls.Add(Me.GroupBoxSigner)
        Me.Controls.Add(Me.GroupBoxInvoices)
        Me.Controls.Add(Me.LinkLabelWWW)
        Me.Controls.Add(Me.LabelMyBusiness)
        Me.Controls.Add(Me.LabelDateTime)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "BackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FORM_MAIN"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBoxInvoices.ResumeLayout(False)
        Me.GroupBoxInvoices.PerformLayout()
        Me.GroupBoxSigner.ResumeLayout(False)
        Me.GroupBoxSigner.PerformLayout()
        Me.GroupBoxDatabase.ResumeLayout(False)
        Me.GroupBoxDatabase.PerformLayout()
        Me.GroupBoxLS.ResumeLayout(False)
        Me.GroupBoxLS.PerformLayout()
        Me.GroupBoxArticles.ResumeLayout(False)
        Me.GroupBoxArticles.PerformLayout()
        Me.GroupBoxCustomers.ResumeLayout(False)
        Me.GroupBoxCustomers.PerformLayout()
        Me.GroupBoxOfferte.ResumeLayout(False)
        Me.GroupBoxOfferte.PerformLayout()
        Me.GroupBoxSuppliers.ResumeLayout(False)
        Me.GroupBoxSuppliers.PerformLayout()
        CType(Me.StoreDataSetCompanyIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Store_DelNoteCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelNoteCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Store_OffertCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffertCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
