' Declares the grid columns and a few fields of the FormWriteOffert form, one column per line-item
' value, from position and order numbers through weights, price, discount, net, tax and gross
' amounts to a stock-reduction flag and its date. The declarations hold no logic, and the
' class-level fields are visible to every part of the partial class.
Option Strict On
Option Explicit On
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormWriteOffert
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that handlers elsewhere in the partial class can bind to these
    ''' columns with Handles; each column stays Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents PositionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderNoText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductNoText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountPriceNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalPriceNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxPercent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalPriceGross As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The only check box column among these; all the others are text columns.
    ''' </summary>
    Friend WithEvents StockReduced As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents StockReducedDate As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Until assigned, DatumPrefix is Nothing and the numeric fields below start at zero.
    ''' </summary>
    Public DatumPrefix As String
    Private anzahl As Integer
    Public TotalAmountNet As Double
    Private zeile, spalte As Integer
End Class
