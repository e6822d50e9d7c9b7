Imports System.IO
Imports System.Data.OleDb
Imports System.Threading
Imports System.ComponentModel
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FORM_MAIN
    Inherits System.Windows.Forms.Form

    'Requis par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeliveryNotesByCustomerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelLicense As System.Windows.Forms.Label
    Friend WithEvents NewCreditNoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewBusinessDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewOfferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllOffersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfferSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OffersByCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataSet_Store_OffertCompany As DataSet_Store_OffertCompany
    Friend WithEvents OffertCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OffertCompanyTableAdapter As MyBusiness.DataSet_Store_OffertCompanyTableAdapters.OffertCompanyTableAdapter
    Friend WithEvents TableAdapterManagerOffert As MyBusiness.DataSet_Store_OffertCompanyTableAdapters.TableAdapterManager
    Friend WithEvents CurrencyCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelTotalOfferte As System.Windows.Forms.Label
    Friend WithEvents LinkLabelOfferte As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBoxOfferte As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabelNewOffer As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelPeriodOfferte As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSuppliers As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTotalSuppliers As System.Windows.Forms.Label
    Friend WithEvents LinkLabelSuppliers As System.Windows.Forms.LinkLabel

    '*************************************************************
    '*
    '*       VARIABLES DEFINED AS PUBLIC TO BE USED FOR INVOICES AND DELIVERY NOTE
    '*
    '**************************************************************
    'Client information

    'Invoice information
    Public strTransDate As String
    ''' <summary>
    ''' The same holds for each Date and its string twin below: the due date and the three overdue
    ''' dates are each stored twice, and nothing here keeps the two copies in step.
    ''' </summary>
    Public prmDueDate As Date
    Public strDueDate As String
    Public OverdueDate1 As Date
    Public strOverdueDate1 As String
    Public OverdueDate2 As Date
    Public strOverdueDate2 As String
    Public OverdueDate3 As Date
    Public strOverdueDate3 As String

    'Language specific, they changed later when the came from selected language
    'Introduction to the text of the invoice.

    'Body text of the invoice

    'Period of invoices
    Public prmPeriod As String

    'Status of the Invoices
    Public prmStatus As String

    'We use this for customers: Company or DearMr. DearMrs on invoices
    Public CustomerRequestor As String

    'Variables to call the selected invoices or delivery Notes in datagridview for other forms
    'This variables will be information uses from other forms
    Public InvoiceListRequestor As String
    Public SelectedInvoicesDBName As String

    'Delivery note information
    Public strLieferscheinTransDate As String


    'Settings to invoice from delivery note

    Public LSOfferteInvoiceDate As Date

    'Fields for LS


    Public strOffertTransDate As String

    'Used to connect with the delivery note with checked not verrechnet from the invoices list

    'Variables for offert

    'When a offert transform into a delivery note

    ''' <summary>
    ''' Zaehler is Private, so only code in this class changes it. It starts at zero.
    ''' </summary>
    Private Zaehler As Integer

    'Variables for backup system source and path variables

    Private OriginalDBPathAndFileNameToSave As String
    Private TargetPath As String
    Private FileName As String
    Private TargetDBPathAndFileName As String

    ''' <summary>
    ''' CompanyID is an Integer and reads zero until assigned.
    ''' </summary>
    Public CompanyID As Integer

    'Variables to define the format of the Invoice Number Settings
    Public INYearYN As Boolean
    Public INMonthYN As Boolean
    Public INDayYN As Boolean
    Public INDigits As Integer

    Public DNYearYN As Boolean
    Public DNMonthYN As Boolean
    Public DNDayYN As Boolean
    Public DNDigits As Integer

    Public OFYearYN As Boolean
    Public OFMonthYN As Boolean
    Public OFDayYN As Boolean
    Public OFDigits As Integer


    '======================================================================================

    ''' <summary>
    ''' A Date field starts at Date.MinValue. MinDate and MaxDate, and the LS and Offerte pairs
    ''' below, hold that value at both ends until assigned, so equal bounds at Date.MinValue mean no
    ''' period was set.
    ''' </summary>
    Public MinDate As Date
    Public MaxDate As Date

    Public MinDateLS As Date
    Public MaxDateLS As Date

    Public MinDateOfferte As Date
    Public MaxDateOfferte As Date


End Class
