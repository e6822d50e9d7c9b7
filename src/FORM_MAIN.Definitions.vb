' Holds the main window's shared working state and its top-level event handlers. Public fields
' carry the active customer, invoice, delivery note and offer data, plus number parts and
' counters, and are read and written through the form instance. Each field starts as an empty
' string, zero, False or today's date when the form is constructed. The constructor applies the
' saved UI language before InitializeComponent builds the controls, and InitializeResources later
' re-reads localized texts and then refreshes the period labels and signer info. The remaining
' handlers set language checkmarks, cycle the color scheme, update the clock label, restart
' external helper processes and open dialogs, and they mostly catch their own exceptions so a
' failing step does not propagate out of the handler.
Imports System.IO.Path
Imports System.Data
Imports System.Data.SqlClient
Imports System.ComponentModel


Partial Public Class FORM_MAIN
  Inherits System.Windows.Forms.Form

#Region "Field Definitions"

  'Public fields
  Public rm As New Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly())

  ' Global Constants
  ' ------------------------------------------------------------------------------
  Public prmCustomerNumber As String = String.Empty          'nur noch copieren für den Findstring
  ''' <summary>
  ''' The active customer's details are kept as separate public strings, each starting empty, so any
  ''' code holding this form can fill or read them field by field.
  ''' </summary>
  Public prmCustomerAnrede As String = String.Empty         'Frau oder Herr
  Public prmCompanyName As String = String.Empty           'Firmenbezeichnung oder Privat
  Public prmFirstName As String = String.Empty            'Vor und Nachname
  Public prmLastName As String = String.Empty
  Public prmCustomerAddress As String = String.Empty    'Adresse, Plz Ort, Land
  Public prmCustomerCity As String = String.Empty
  Public prmCustomerCountry As String = String.Empty
  Public prmCustomerUID As String = String.Empty
  Public prmCustomerTaxID As String = String.Empty

  'Global Constants
  'Active Invoice Data
  Public prmInvoiceNumber As String = String.Empty
  ''' <summary>
  ''' Today is evaluated once, when the form instance is created, so the value does not advance on
  ''' its own if the form stays open past midnight.
  ''' </summary>
  Public prmInvoiceDate As Date = Today
  Public prmTermsOfPayment As String = String.Empty
  ''' <summary>
  ''' PaidYN and CustomerIsCompany start False and keep that value until other code assigns them.
  ''' </summary>
  Public PaidYN As Boolean = False
  Public prmIntroduction As String = String.Empty
  Public prmTotalAmountLine As String = String.Empty
  Public prmBodytext1 As String = String.Empty
  Public prmBodytext2 As String = String.Empty
  Public prmBodytext3 As String = String.Empty
  Public prmBodytext4 As String = String.Empty
  ''' <summary>
  ''' A standard .NET numeric format string: N2 gives two decimal places with group separators, so
  ''' 1234.5 formatted under the en-US culture reads 1,234.50.
  ''' </summary>
  Public prmTaxFormat As String = "N2"
  Public CustomerIsCompany As Boolean = False


  'Global Constants 
  'Active Lieferschein Data
  Public prmLieferscheinNumber As String = String.Empty
  Public prmLieferscheinDate As Date = Today

  'Lieferschein nach der Rechnung verrechnet
  Public LieferscheinVerrechnen As Boolean = False

  ''' <summary>
  ''' These fields describe a delivery note for billing alongside the LieferscheinVerrechnen flag;
  ''' the customer number is the only numeric one and starts at zero.
  ''' </summary>
  Public LSVerrDeliveryNote As String = String.Empty
  Public LSVerrCustomerName As String = String.Empty
  Public LSVerrCustomerNo As Integer = 0
  Public LSOfferteInvoicedYN As String = String.Empty ' Lieferschein Invoiced  JA oder nein String speichern wenn verrechnet mit JA
  Public LSOffertestrInvoiceNo As String = String.Empty
  Public LSOffertePDFInvoiceID As String = String.Empty
  Public LSOfferteInvoicedByCompUser As String = String.Empty


  ''' <summary>
  ''' The delivery-note text fields follow the invoice body fields but hold five body texts instead
  ''' of four, plus delivery address, phone and comment lines.
  ''' </summary>
  Public prmLSDeliveryHeaderline As String = String.Empty
  Public prmLSDeliveryStreet As String = String.Empty
  Public prmLSDeliveryCity As String = String.Empty
  Public prmLSDeliveryPhone As String = String.Empty
  Public prmLSDeliveryComments As String = String.Empty
  Public prmLSCustomerNumber As String = String.Empty          'nur noch copieren für den Findstring
  Public prmLSIntroduction As String = String.Empty
  Public prmLSBodytext1 As String = String.Empty
  Public prmLSBodytext2 As String = String.Empty
  Public prmLSBodytext3 As String = String.Empty
  Public prmLSBodytext4 As String = String.Empty
  Public prmLSBodytext5 As String = String.Empty

  'Global Constants
  'Active Offerten Data


  Public prmOffertNumber As String = String.Empty '       ID Global String ermitteln und übergeben  
  Public prmOffertDate As Date = Today

  'Offerte nach abgabe verrechnen
  'Offerte nach dem Lieferschein verrechnet
  Public OffertVerrechnen As Boolean = False

  ''' <summary>
  ''' These fields describe an offer for billing alongside the OffertVerrechnen flag, and
  ''' OffertVerrLieferscheinID links it to a delivery note; all start empty or zero.
  ''' </summary>
  Public OffertVerrOffertID As String = String.Empty
  Public OffertVerrCustomerName As String = String.Empty
  Public OffertVerrCustomerNo As Integer = 0
  Public OffertVerrLieferscheinID As String = String.Empty

  ''' <summary>
  ''' The offer text fields use the same layout of an introduction plus five body texts as the
  ''' delivery-note fields above.
  ''' </summary>
  Public prmOffertIntroduction As String = String.Empty
  Public prmOffertBodytext1 As String = String.Empty
  Public prmOffertBodytext2 As String = String.Empty
  Public prmOffertBodytext3 As String = String.Empty
  Public prmOffertBodytext4 As String = String.Empty
  Public prmOffertBodytext5 As String = String.Empty


  'Offerte into Lieferschein

  Public OffertIntoLieferschein As Boolean = False
  ''' <summary>
  ''' This holds the offer ID that goes with the OffertIntoLieferschein flag; both start cleared.
  ''' </summary>
  Public OffertIntoLSOffertID As String = String.Empty

  'Software Control
  Public UniqueUser As String = ComputerUser()
  'for the number of the most people with same computerprofile
  Public strCompanyName As String = String.Empty

  ' 'InvoiceNumber
  Public INInvoice As String = ""
  ''' <summary>
  ''' The invoice, delivery-note and offer groups share one layout: a prefix, three D parts and a
  ''' str number string, each starting empty, plus a date field defaulting to today.
  ''' </summary>
  Public INPrefix As String = ""
  Public IND1 As String = ""
  Public IND2 As String = ""
  Public IND3 As String = ""
  Public strINumber As String = ""
  Public INDate As Date = Today

  'DeliveryNumber

  Public DNDate As Date = Today
  Public OFDate As Date = Today

  ''' <summary>
  ''' A full number string and a short number string are kept side by side for each document type,
  ''' and both start empty.
  ''' </summary>
  Public InvoiceNumber As String = ""

  Public ShortInvoiceNumber As String = ""

  Public DNLieferschein As String = ""
  Public DNPrefix As String = ""
  Public DND1 As String = ""
  Public DND2 As String = ""
  Public DND3 As String = ""
  Public strDNNumber As String = ""

  Public LieferscheinNumber As String = ""
  Public ShortLieferscheinNumber As String = ""

  'OfferNumber
  Public OFOffert As String = ""
  Public OFPrefix As String = ""
  Public OFD1 As String = ""
  Public OFD2 As String = ""
  Public OFD3 As String = ""
  Public strOFNumber As String = ""

  Public OffertNumber As String = ""
  Public ShortOffertNumber As String = ""

  'Default written invnumber allways reset allways
  Public strInvoiceNumber As String = ""
  Public strLieferscheinNumber As String = ""
  Public strOffertNumber As String = ""

  ''' <summary>
  ''' There is one writer-name string for each document type, and each starts empty.
  ''' </summary>
  Public Rechnungsschreiber As String = String.Empty

  Public Lieferscheinschreiber As String = String.Empty

  Public Offertschreiber As String = String.Empty

  ' Global Constants
  Public TotalInvoices As Integer = 0
  ''' <summary>
  ''' The counters start at zero and stay there until other code assigns them.
  ''' </summary>
  Public TotalLieferscheine As Integer = 0
  Public TotalOfferte As Integer = 0
  Public TotalArticles As Integer = 0
  Public TotalCustomers As Integer = 0
  Public TotalSuppliers As Integer = 0
  ''' <summary>
  ''' This tab index starts at zero, the first tab.
  ''' </summary>
  Public SelectedDialogInvoicesDatabaseTab As Integer = 0

#End Region

#Region "Constructor"
  Public Sub New()

    ' VB runs field initializers right after MyBase.New, so every public field above, including
    ' UniqueUser from ComputerUser, is set before the culture code below runs.
    MyBase.New()

    'error control user Culture info
    Try
      ' An unknown culture name makes the CultureInfo constructor throw, and the empty Catch then
      ' keeps the thread's existing UI culture.
      Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(My.Settings.Language)
      ' Handles ex As Exception) via try catch
    Catch ex As Exception : End Try

    Try
      'set default language ENGLISH
      If My.Settings.Language = String.Empty Then
        ' An empty setting is replaced with en and applied immediately. The change is held in
        ' My.Settings, so it lasts beyond this run only if the settings are saved.
        My.Settings.Language = "en"
        ' Both culture assignments run before InitializeComponent, so localized resources loaded
        ' while the controls are created use the selected UI culture.
        Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(My.Settings.Language)
      End If

      ' Handles ex As Exception) via try catch
    Catch ex As Exception : End Try

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

  End Sub
#End Region

#Region "Resources"

  ''' <summary>
  ''' Re-applies localized property values to the form's controls under the current UI culture, so
  ''' texts can switch language without recreating the form. Afterwards it refreshes the signer
  ''' panel, the three period labels, the group box info and the signer link label. A failure in the
  ''' outer Try, including one from the period getters, skips every step after it, while the inner
  ''' Try blocks absorb only their own failures.
  ''' </summary>
  Private Sub InitializeResources()
    'Begin Try Block
    Try
      ' ComponentResourceManager looks up entries named after the key plus the property, such as
      ' ButtonFiles.Text, and falls back to the neutral resources when the current culture has no
      ' entry.
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))

      'Buttons
      '===========================================================================
      resources.ApplyResources(Me.LabelDateTime, "LabelDateTime")
      resources.ApplyResources(Me.LabelMyBusiness, "LabelMyBusiness")
      resources.ApplyResources(Me.LinkLabelWWW, "LinkLabelWWW")


      'MENU
      '===========================================================================

      resources.ApplyResources(Me.CustomersToolStripMenuItem, "CustomersToolStripMenuItem")
      resources.ApplyResources(Me.CustomersToolStripMenuItem1, "CustomersToolStripMenuItem1")
      resources.ApplyResources(Me.SearchCustomerToolStripMenuItem, "SearchCustomerToolStripMenuItem")
      resources.ApplyResources(Me.SettingsToolStripMenuItem1, "SettingsToolStripMenuItem1")

      resources.ApplyResources(Me.ArticlesToolStripMenuItem, "ArticlesToolStripMenuItem")
      resources.ApplyResources(Me.DeliveryToolStripMenuItem, "DeliveryToolStripMenuItem")
      resources.ApplyResources(Me.WriteDeliveryNotesToolStripMenuItem, "WriteDeliveryNotesToolStripMenuItem")
      resources.ApplyResources(Me.IssuedDeliveryNotesToolStripMenuItem, "IssuedDeliveryNotesToolStripMenuItem")
      resources.ApplyResources(Me.SettingsToolStripMenuItem3, "SettingsToolStripMenuItem3")
      resources.ApplyResources(Me.ArticlesAndServicesToolStripMenuItem, "ArticlesAndServicesToolStripMenuItem")
      resources.ApplyResources(Me.ProductSettingsToolStripMenuItem, "ProductSettingsToolStripMenuItem")
      resources.ApplyResources(Me.WarehouseToolStripMenuItem, "WarehouseToolStripMenuItem")

      resources.ApplyResources(Me.InvoiceToolStripMenuItem, "InvoiceToolStripMenuItem")
      resources.ApplyResources(Me.InvoicesToolStripMenuItem, "InvoicesToolStripMenuItem")
      resources.ApplyResources(Me.WriteInvoiceToolStripMenuItem, "WriteInvoiceToolStripMenuItem")
      resources.ApplyResources(Me.NewCreditNoteToolStripMenuItem, "NewCreditNoteToolStripMenuItem")
      resources.ApplyResources(Me.IssuedInvoicesListToolStripMenuItem, "IssuedInvoicesListToolStripMenuItem")
      resources.ApplyResources(Me.AllInvoicesToolStripMenuItem, "AllInvoicesToolStripMenuItem")
      resources.ApplyResources(Me.CreditNotesToolStripMenuItem, "CreditNotesToolStripMenuItem")
      resources.ApplyResources(Me.ShowByInvoiceDateToolStripMenuItem, "ShowByInvoiceDateToolStripMenuItem")

      resources.ApplyResources(Me.SettingsToolStripMenuItem2, "SettingsToolStripMenuItem2")
      resources.ApplyResources(Me.TaxRatesToolStripMenuItem, "TaxRatesToolStripMenuItem")
      resources.ApplyResources(Me.InvoiceNumberSystemToolStripMenuItem, "InvoiceNumberSystemToolStripMenuItem")

      resources.ApplyResources(Me.ESignatureSoftwareToolStripMenuItem, "ESignatureSoftwareToolStripMenuItem")
      resources.ApplyResources(Me.SignDocumentToolStripMenuItem, "SignDocumentToolStripMenuItem")
      resources.ApplyResources(Me.ESignatureSoftwareToolStripMenuItem1, "ESignatureSoftwareToolStripMenuItem1")
      resources.ApplyResources(Me.DigiSignerToolStripMenuItem, "DigiSignerToolStripMenuItem")
      resources.ApplyResources(Me.AloahaPDFSignatorToolStripMenuItem, "AloahaPDFSignatorToolStripMenuItem")
      resources.ApplyResources(Me.AsignPDFATrustToolStripMenuItem, "AsignPDFATrustToolStripMenuItem")

      resources.ApplyResources(Me.OtherSoftwareToolStripMenuItem, "OtherSoftwareToolStripMenuItem")
      resources.ApplyResources(Me.NoneToolStripMenuItem, "NoneToolStripMenuItem")

      resources.ApplyResources(Me.SignatureToolStripMenuItem, "SignatureToolStripMenuItem")

      resources.ApplyResources(Me.MenuItemDigiSigner, "MenuItemDigiSigner")
      resources.ApplyResources(Me.MenuItemOther, "MenuItemOther")
      resources.ApplyResources(Me.MenuItemNone, "MenuItemNone")

      resources.ApplyResources(Me.DeliveryNotesByCustomerToolStripMenuItem1, "DeliveryNotesByCustomerToolStripMenuItem1")

      resources.ApplyResources(Me.StartToolStripMenuItem, "StartToolStripMenuItem")
      resources.ApplyResources(Me.DatabasePeriodToolStripMenuItem, "DatabasePeriodToolStripMenuItem")
      resources.ApplyResources(Me.NewBusinessDatabaseToolStripMenuItem, "NewBusinessDatabaseToolStripMenuItem")
      resources.ApplyResources(Me.CompanyDataToolStripMenuItem, "CompanyDataToolStripMenuItem")
      resources.ApplyResources(Me.HeaderToolStripMenuItem, "HeaderToolStripMenuItem")
      resources.ApplyResources(Me.SenderToolStripMenuItem, "SenderToolStripMenuItem")
      resources.ApplyResources(Me.FooterToolStripMenuItem, "FooterToolStripMenuItem")
      resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")

      resources.ApplyResources(Me.SuppliersToolStripMenuItem, "SuppliersToolStripMenuItem")
      resources.ApplyResources(Me.SupplierToolStripMenuItem, "SupplierToolStripMenuItem")
      resources.ApplyResources(Me.SupplierSettingsToolStripMenuItem, "SupplierSettingsToolStripMenuItem")

      resources.ApplyResources(Me.ReportsToolStripMenuItem, "ReportsToolStripMenuItem")
      resources.ApplyResources(Me.DesignerToolStripMenuItem, "DesignerToolStripMenuItem")
      resources.ApplyResources(Me.ReportFormatToolStripMenuItem, "ReportFormatToolStripMenuItem")
      resources.ApplyResources(Me.InvoicesByPeriodAndStatusToolStripMenuItem, "InvoicesByPeriodAndStatusToolStripMenuItem")
      resources.ApplyResources(Me.A4ToolStripMenuItem, "A4ToolStripMenuItem")
      resources.ApplyResources(Me.LetterToolStripMenuItem, "LetterToolStripMenuItem")
      resources.ApplyResources(Me.ShowcaseToolStripMenuItem, "ShowcaseToolStripMenuItem")
      resources.ApplyResources(Me.StartShowcaseToolStripMenuItem, "StartShowcaseToolStripMenuItem")
      resources.ApplyResources(Me.SettingsToolStripMenuItemShowcase, "SettingsToolStripMenuItemShowcase")

      resources.ApplyResources(Me.InternetToolStripMenuItem, "InternetToolStripMenuItem")
      resources.ApplyResources(Me.InternetToolStripMenuItem1, "InternetToolStripMenuItem1")
      resources.ApplyResources(Me.BankCodesIBANToolStripMenuItem, "BankCodesIBANToolStripMenuItem")
      resources.ApplyResources(Me.VATNumberValidationToolStripMenuItem, "VATNumberValidationToolStripMenuItem")
      resources.ApplyResources(Me.CurrencyCalculatorToolStripMenuItem, "CurrencyCalculatorToolStripMenuItem")

      resources.ApplyResources(Me.SettingsToolStripMenuItem, "SettingsToolStripMenuItem")
      resources.ApplyResources(Me.OptionsToolStripMenuItem, "OptionsToolStripMenuItem")
      resources.ApplyResources(Me.DirectoryToolStripMenuItem, "DirectoryToolStripMenuItem")
      resources.ApplyResources(Me.LanguageToolStripMenuItem, "LanguageToolStripMenuItem")
      resources.ApplyResources(Me.GermanToolStripMenuItem, "GermanToolStripMenuItem")
      resources.ApplyResources(Me.EnglishToolStripMenuItem, "EnglishToolStripMenuItem")
      resources.ApplyResources(Me.BackColorToolStripMenuItem, "BackColorToolStripMenuItem")
      resources.ApplyResources(Me.MenuProgramSettings, "MenuProgramSettings")
      resources.ApplyResources(Me.PasswordToolStripMenuItem, "PasswordToolStripMenuItem")

      resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
      resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
      resources.ApplyResources(Me.EnterProductKeyToolStripMenuItem, "EnterProductKeyToolStripMenuItem")
      resources.ApplyResources(Me.ContactToolStripMenuItem, "ContactToolStripMenuItem")
      resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")

      ' Toolbar buttons are localized in the same way as the menu items, each by the name passed
      ' as the key.
      resources.ApplyResources(Me.ButtonFiles, "ButtonFiles")
      resources.ApplyResources(Me.ButtonCustomers, "ButtonCustomers")
      resources.ApplyResources(Me.ButtonProducts, "ButtonProducts")
      resources.ApplyResources(Me.ButtonSupplier, "ButtonSupplier")
      resources.ApplyResources(Me.ButtonLieferschein, "ButtonLieferschein")
      resources.ApplyResources(Me.ButtonInvoice, "ButtonInvoice")
      resources.ApplyResources(Me.ButtonInvoiceList, "ButtonInvoiceList")
      resources.ApplyResources(Me.ToolStripButtonShowcase, "ToolStripButtonShowcase")

      resources.ApplyResources(Me.ButtonAccountServer, "ButtonAccountServer")
      resources.ApplyResources(Me.ButtonBackup, "ButtonBackup")
      resources.ApplyResources(Me.ButtonCalculator, "ButtonCalculator")
      resources.ApplyResources(Me.ButtonHelp, "ButtonHelp")
      resources.ApplyResources(Me.ButtonOff, "ButtonOff")

      resources.ApplyResources(Me.OfferToolStripMenuItem, "OfferToolStripMenuItem")
      resources.ApplyResources(Me.NewOfferToolStripMenuItem, "NewOfferToolStripMenuItem")
      resources.ApplyResources(Me.AllOffersToolStripMenuItem, "AllOffersToolStripMenuItem")
      resources.ApplyResources(Me.OffersByCustomerToolStripMenuItem, "OffersByCustomerToolStripMenuItem")
      resources.ApplyResources(Me.OfferSettingsToolStripMenuItem, "OfferSettingsToolStripMenuItem")

      'LinkLabel GroupBox
      '==================
      resources.ApplyResources(Me.GroupBoxSigner, "GroupBoxSigner")
      resources.ApplyResources(Me.GroupBoxInvoices, "GroupBoxInvoices")
      resources.ApplyResources(Me.GroupBoxDatabase, "GroupBoxDatabase")

      resources.ApplyResources(Me.GroupBoxLS, "GroupBoxLS")
      resources.ApplyResources(Me.GroupBoxArticles, "GroupBoxArticles")
      resources.ApplyResources(Me.GroupBoxCustomers, "GroupBoxCustomers")
      resources.ApplyResources(Me.GroupBoxOfferte, "GroupBoxOfferte")
      resources.ApplyResources(Me.GroupBoxSuppliers, "GroupBoxSuppliers")


      'LinkLabels
      '==========
      resources.ApplyResources(Me.LinkLabelNewLS, "LinkLabelNewLS")
      resources.ApplyResources(Me.LinkLabelLS, "LinkLabelLS")
      resources.ApplyResources(Me.LabelPeriod, "LabelPeriod")

      resources.ApplyResources(Me.LabelPeriodLS, "LabelPeriodLS")
      resources.ApplyResources(Me.LabelPeriodOfferte, "LabelPeriodOfferte")
      resources.ApplyResources(Me.LinkLabelNewInvoice, "LinkLabelNewInvoice")
      resources.ApplyResources(Me.LinkLabelInvoices, "LinkLabelInvoices")
      resources.ApplyResources(Me.LinkLabelDB, "LinkLabelDB")
      resources.ApplyResources(Me.LinkLabelSigner, "LinkLabelSigner")

      resources.ApplyResources(Me.LinkLabelNewOffer, "LinkLabelNewOffer")
      resources.ApplyResources(Me.LinkLabelOfferte, "LinkLabelOfferte")
      resources.ApplyResources(Me.LabelPeriodOfferte, "LabelPeriodOfferte")

      resources.ApplyResources(Me.LinkLabelNewLS, "LinkLabelNewLS")

      resources.ApplyResources(Me.LinkLabelNewLS, "LinkLabelNewLS")
      resources.ApplyResources(Me.LinkLabelLS, "LinkLabelLS")
      resources.ApplyResources(Me.LabelPeriodLS, "LabelPeriodLS")
      resources.ApplyResources(Me.LinkLabelNewInvoice, "LinkLabelNewInvoice")

      resources.ApplyResources(Me.LinkLabelInvoices, "LinkLabelInvoices")
      resources.ApplyResources(Me.LabelPeriod, "LabelPeriod")

      resources.ApplyResources(Me.LinkLabelSuppliers, "LinkLabelSuppliers")
      resources.ApplyResources(Me.LinkLabelArticles, "LinkLabelArticles")
      resources.ApplyResources(Me.LinkLabelCustomers, "LinkLabelCustomers")
      resources.ApplyResources(Me.LabelLicense, "LabelLicense")

      '----------------------------------------------------------------------------------
      resources.ApplyResources(Me.GroupBoxOfferte, "GroupBoxOfferte")

      'Begin Try Block
      Try
        '----------------------------------------------------------------------------------
        resources.ApplyResources(Me.PanelSignerInstalled, "PanelSignerInstalled")

        'SubProzedur  SignerInstalledCheck
        SignerSoftwareInstalledCheck()

        'Catch
      Catch ex As Exception
      End Try

      ' This call reads LinkLabelDB's properties from entries stored under the name LinkLabel1, so
      ' those values replace the ones applied earlier under the LinkLabelDB key.
      resources.ApplyResources(Me.LinkLabelDB, "LinkLabel1")

      'procedure
      GetInvoicesPeriod()
      '----------------------------------------------------------------------------------
      GetLieferscheinPeriod()
      '----------------------------------------------------------------------------------
      GetOffertePeriod()
      '----------------------------------------------------------------------------------

      'Begin Try Block
      Try
        'Update the LinkLabel Offerte
        RefreshGroupBoxInfo()

        'Catch
      Catch ex As Exception
      End Try

      'Begin Try Block
      Try
        'update the linklabel signer
        UpdateLinkLabelSigner()

      Catch ex As Exception
      End Try

      '-------------------------------------------------------

      'Catch
    Catch ex As Exception
    End Try
  End Sub
#End Region

#Region "Menu Event Handlers"

#Region "OptionsToolStripMenuItem_DropDownOpening"
  ''' <summary>
  ''' Runs just before the Options submenu opens, so the checkmarks match the Language setting at
  ''' that moment. Any value other than the four listed leaves both checkmarks as they were.
  ''' </summary>
  Private Sub OptionsToolStripMenuItem_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.DropDownOpening
    'Check the active language
    Select Case My.Settings.Language
      Case "de", "de-DE"
        GermanToolStripMenuItem.Checked = True
        EnglishToolStripMenuItem.Checked = False
      Case "en", "en-EN"
        GermanToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = True
    End Select
  End Sub
#End Region

#Region "Help Menu"

#Region "BackColorToolStripMenuItem_Click"
  ''' <summary>
  ''' Moves through three color schemes, one step per click, and uses the saved label fore color to
  ''' find where the cycle currently stands.
  ''' </summary>
  Private Sub BackColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackColorToolStripMenuItem.Click
    'Update toolstrip
    ToolStrip1.Refresh()

    ' Maps the saved fore color back to a step: Lavender gives 2, DarkBlue gives 3 and
    ' DarkSlateBlue gives 1. Any other color leaves Zaehler at its previous value.
    Select Case My.Settings.LabelForeColor
      Case Color.Lavender : Zaehler = 2
      Case Color.DarkBlue : Zaehler = 3
      Case Color.DarkSlateBlue : Zaehler = 1
    End Select

    ' Each step writes the next scheme and moves Zaehler on. Trace: with Lavender text, step 2
    ' sets the custom back color with DarkBlue text; the next click finds DarkBlue and runs step
    ' 3, giving LightSteelBlue with DarkSlateBlue text; the click after that runs step 1 and gives
    ' Lavender text again.
    Select Case Zaehler
      Case 1 : My.Settings.BackColor = Color.DarkSlateBlue : My.Settings.LabelForeColor = Color.Lavender : Zaehler = 2
      Case 2

        ' The color is built from explicit alpha, red, green and blue components, and an alpha of
        ' 255 makes it fully opaque.
        Dim CustomColor As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 153, 153, 204)

        My.Settings.BackColor = CustomColor : My.Settings.LabelForeColor = Color.DarkBlue : Zaehler = 3

      Case 3 : My.Settings.BackColor = Color.LightSteelBlue : My.Settings.LabelForeColor = Color.DarkSlateBlue : Zaehler = 1


    End Select

    ' Handles ex As Exception) via try catch
    Try
      ' The signer check runs after the colors change, and any exception it raises is discarded.
      SignerSoftwareInstalledCheck()
    Catch ex As Exception : End Try

  End Sub
#End Region

#Region "Timer1_Tick"
  ''' <summary>
  ''' Rebuilds the date and time label on every tick from today's date and the local clock.
  ''' </summary>
  Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    'Show Current Date-Time
    Dim ActDate = Today

    ' String.Format uses the thread's CurrentCulture, not CurrentUICulture, so this day name
    ' follows the regional format rather than the Language setting.
    Dim sDay As String = String.Format("{0:dddd}", ActDate)

    Select Case My.Settings.Language
      Case "en", "en-US"

        ' DayOfWeek.ToString returns the enum member name, which is English under any culture, for
        ' example Monday.
        sDay = ActDate.DayOfWeek.ToString()

        ' The short date pattern d under en-US puts the month first, then the day, then the year.
        ' vbLf moves the time onto a second line, and ToShortTimeString formats it with the
        ' current culture.
        LabelDateTime.Text = sDay & ", " & Date.Today.ToString("d", New System.Globalization.CultureInfo("en-US")) & vbLf & "Time:  " & My.Computer.Clock.LocalTime.ToShortTimeString
        'todays-(Day; Month; Year (datum))

      Case "de", "de-DE"
        ' The German day name depends on the thread's CurrentCulture being German; under another
        ' culture it comes out in that culture's language.
        sDay = String.Format("{0:dddd}", ActDate)

        ' The short date under de-DE is ordered day, month, year, and the time goes on a second
        ' line labeled Zeit.
        LabelDateTime.Text = sDay & ", " & Date.Today.ToString("d", New System.Globalization.CultureInfo("de-DE")) & vbLf & "Zeit:  " & My.Computer.Clock.LocalTime.ToShortTimeString
        'todays-(Day; Month; Year (datum))

      Case Else
        ' Any other Language value, including en-EN, which the Options menu treats as English,
        ' lands here and gets the English layout.
        sDay = ActDate.DayOfWeek.ToString()

        LabelDateTime.Text = sDay & ", " & Date.Today.ToString("d", New System.Globalization.CultureInfo("en-US")) & vbLf & "Time:  " & My.Computer.Clock.LocalTime.ToShortTimeString
        'todays-(Day; Month; Year (datum))

    End Select

  End Sub
#End Region

#Region "ButtonAccountServer_Click"
  ''' <summary>
  ''' Restarts the external AccountServer program. The existing process is killed first, and the
  ''' Finally block starts it again whether or not the kill succeeded.
  ''' </summary>
  Private Sub ButtonAccountServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAccountServer.Click
    'Close a running instance first
    Try
      ' Kill throws when no process is associated with this component, for example on the first
      ' click, and the empty Catch ignores that.
      ProcessAccountServer.Kill()
    Catch ex As Exception
    Finally
      'Start the program again
      Try
        ' The setting chooses between a path derived from the startup folder and an explicit path
        ' taken from settings.
        Select Case My.Settings.ASUseConfigSettingsPath
          Case False
            ' Replace removes every occurrence of that folder name. For example, a startup path of
            ' C:\Apps\My Business becomes C:\Apps\, so the program is expected at
            ' C:\Apps\AccountServer\AccountServer.exe.
            Dim ProgramPath As String = Application.StartupPath.Replace("My Business", "")
            ProcessAccountServer.StartInfo.WorkingDirectory = ProgramPath & "AccountServer\"
            ProcessAccountServer.StartInfo.FileName = ProgramPath & "AccountServer\AccountServer.exe"
          Case True
            ' Only the file name is set here, so the working directory keeps whatever StartInfo
            ' already held.
            ProcessAccountServer.StartInfo.FileName = My.Settings.AccountServerProgramPath.ToString()
        End Select

        ProcessAccountServer.Start()
      Catch ex As Exception
        ' Any start failure, such as a missing executable, shows a localized message built from
        ' the resource strings.
        MessageBox.Show(rm.GetString("String3"), rm.GetString("String4"), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
      End Try
    End Try
  End Sub
#End Region

#Region "DesignerToolStripMenuItem_Click"
  ''' <summary>
  ''' Restarts the report designer from the startup folder, with the report path as its working
  ''' directory. Each step has its own Try, so a failed kill or a failing settings read does not
  ''' stop the launch.
  ''' </summary>
  Private Sub DesignerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignerToolStripMenuItem.Click
    'Update toolstrip
    ToolStrip1.Refresh()

    Try
      ' Kill fails when no designer process is associated yet, and that failure is ignored.
      ProcessRDLDesigner.Kill()
    Catch ex As Exception
    End Try

    Try
      ProcessRDLDesigner.StartInfo.WorkingDirectory = My.Settings.ReportPath
    Catch ex As Exception
    End Try

    Try
      ' A failure to start, such as a missing executable, is caught without any message to the
      ' user.
      ProcessRDLDesigner.StartInfo.FileName = Application.StartupPath & "\reportFU_Designer.exe"
      ProcessRDLDesigner.Start()
    Catch ex As Exception
    End Try

    Try
      ProcessRDLDesigner.StartInfo.WorkingDirectory = My.Settings.ReportPath
    Catch ex As Exception
    End Try
  End Sub
#End Region

#Region "AboutToolStripMenuItem_Click"
  Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
    'Update toolstrip
    ToolStrip1.Refresh()

    ' Show opens the about box modelessly, so the main window stays usable while it is open.
    AboutBox1.Show()
  End Sub
#End Region

#Region "EnterProductKeyToolStripMenuItem_Click"
  ''' <summary>
  ''' Disposes the license dialog and then shows it modally. Exceptions from either call are
  ''' discarded, so a failure produces nothing visible.
  ''' </summary>
  Private Sub EnterProductKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterProductKeyToolStripMenuItem.Click
    ToolStrip1.Refresh()
    Try
      DialogLicense.Dispose()
    Catch ex As Exception
    End Try
    Try
      ' ShowDialog blocks this handler until the dialog closes.
      DialogLicense.ShowDialog()
    Catch ex As Exception
    End Try
  End Sub
#End Region

#Region "ContactToolStripMenuItem_Click"
  ''' <summary>
  ''' Opens the default mail client with a prefilled message built as a mailto URI.
  ''' </summary>
  Private Sub ContactToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactToolStripMenuItem.Click
    'Update toolstrip
    ToolStrip1.Refresh()

    'Email Begin
    Dim prmSubject As String = String.Empty

    Try

      ' prmSubject is empty, so the subject starts with a space followed by the localized text.
      ' Process.Start passes the URI to the shell, which opens it with the registered mailto
      ' handler.
      Process.Start("mailto:info@vendor.example?subject=" + prmSubject + " " + rm.GetString("String7") + " vendor.example&Body=" + rm.GetString("String8"))


      ' Handles ex As Exception) via try catch
    Catch ex As Exception
      ' Shown when starting the mail handler fails, for example when none is registered; the two
      ' localized lines are joined by a line feed.
      MsgBox(rm.GetString("String5") & vbLf & rm.GetString("String6"), MsgBoxStyle.Information)
    End Try
    'Email End
  End Sub
#End Region

#End Region

#Region "ButtonCustomers_Click"
  ''' <summary>
  ''' Opens the customers dialog modelessly after disposing any previous instance, and shows a wait
  ''' message first.
  ''' </summary>
  Private Sub ButtonCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCustomers.Click
    'Update toolstrip
    ToolStrip1.Refresh()

    'Dialog Customer
    StatusLabelWait.Text = rm.GetString("String20")
    StatusLabelWait.Visible = True
    ' Refresh repaints the status strip right away; otherwise the wait text would not appear until
    ' the handler returned.
    StatusStrip1.Refresh()

    ' The wait cursor and the status text are switched on here, but this handler resets them
    ' only when opening the dialog fails.
    Me.Cursor = Cursors.WaitCursor

    'Begin Try Block
    Try
      ' Exceptions from Dispose are ignored, so the Show below still runs.
      DialogCustomers.Dispose()
      'Catch
    Catch ex As Exception
    End Try

    'Begin Try Block
    Try
      'Decision if the search was initiated through the navigation or the search panel
      CustomerRequestor = "ButtonCustomers"

      ' CustomerRequestor is assigned before Show so the dialog can read which entry point opened
      ' it. This handler and the menu handler both store ButtonCustomers.
      DialogCustomers.Show()
      'Catch
    Catch ex As Exception
      ' On failure, the wait cursor and the status label are reset, and the exception message is
      ' shown under the form's title.
      Me.Cursor = Cursors.Default
      StatusLabelWait.Visible = False
      MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub
#End Region

#Region "CustomersToolStripMenuItem1_Click"
  ''' <summary>
  ''' Performs the same steps as ButtonCustomers_Click, with the same requestor value, so the menu
  ''' entry and the toolbar button open the dialog in the same mode.
  ''' </summary>
  Private Sub CustomersToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersToolStripMenuItem1.Click
    'Update toolstrip
    ToolStrip1.Refresh()

    'Dialog Customer
    StatusLabelWait.Text = rm.GetString("String20")
    StatusLabelWait.Visible = True
    ' Repaints the status strip at once, for the same reason as in the toolbar handler.
    StatusStrip1.Refresh()

    Me.Cursor = Cursors.WaitCursor

    'Begin Try Block
    Try
      DialogCustomers.Dispose()
      'Catch
    Catch ex As Exception
    End Try

    'Begin Try Block
    Try
      'Decision if the search was initiated through the navigation or the search panel
      CustomerRequestor = "ButtonCustomers"

      ' Show returns immediately, and the dialog stays open alongside the main window.
      DialogCustomers.Show()
      'Catch
    Catch ex As Exception
      ' The cursor and status label are reset here only when Show fails, as in the toolbar
      ' handler.
      Me.Cursor = Cursors.Default
      StatusLabelWait.Visible = False
      MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub
#End Region

#End Region

End Class
