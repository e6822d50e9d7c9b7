' Declares, for the partial form class DialogCustomers, the grid columns it holds as WithEvents
' fields (text, check box and link columns), plus two public fields, a customer number and a flag,
' that other parts of the class or its callers can set and read.
Imports System.Data.OleDb          'to work with the data
Imports System.Globalization       'to get the needed information about cultures

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DialogCustomers
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, each column field rewires any Handles-bound event handlers whenever a new
    ''' column object is assigned to it.
    ''' </summary>
    Friend WithEvents ColumnTotalGross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssuedByCompUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnInvoiced As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColumnDateBilled As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoicedByCompUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents strLSMemoText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' A link column shows its cell values as links; clicking one raises the grid's
    ''' CellContentClick event rather than an event on the column.
    ''' </summary>
    Friend WithEvents ColumnstrInvoiceNo As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents ColumnPDFInvoiceID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEnde As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Neither field has an initializer, so they start as False and 0 until set.
    ''' </summary>
    Public ValidateCustomerNumber As Boolean
    Public CurrentCustomerNumber As Integer

End Class
