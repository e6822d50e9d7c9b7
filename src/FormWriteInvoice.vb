' Declares the components of the invoice form: tab pages named StandardText, Customer and
' Positions, the tool strips and buttons on them, and typed datasets with binding sources and
' table adapters for invoice details, VAT rates, customers, standard texts, introductions, extra
' texts and pay methods, several of which feed DataGridViews. Three OLE DB connection and command
' pairs and a Process component sit alongside. Private fields keep values between event calls.
' Public fields let code outside the form reach the invoice prefix, the memo text, both totals and
' a new-customer flag. The two Imports let types from System.Drawing.Printing and members of Math,
' such as Round, be named without qualification in this file.
Imports System.Drawing.Printing
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormWriteInvoice
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each of these fields reachable from any code in the same assembly, not only
    ''' from this form. WithEvents subscribes a method declared with a Handles clause on the field
    ''' to that field's events. Assigning a new object to the field detaches those handlers from the
    ''' old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents StandardText As System.Windows.Forms.TabPage
    Friend WithEvents Customer As System.Windows.Forms.TabPage
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ButtonInvoicePreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Positions As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Typed datasets work this way: a TableAdapter's Fill loads database rows into a table of the
    ''' dataset. The BindingSource stands between that table and the bound controls and tracks the
    ''' current row. TableAdapterManager.UpdateAll writes pending inserts, updates and deletes of
    ''' its tables back in dependency order.
    ''' </summary>
    Friend WithEvents StoreDataSetInvoiceDetails As MyBusiness.StoreDataSetInvoiceDetails
    Friend WithEvents InvoiceDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDetailsTableAdapter As MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.InvoiceDetailsTableAdapter
    Friend WithEvents TableAdapterManager As MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.TableAdapterManager
    ''' <summary>
    ''' When assigned to the navigator's matching properties, these items drive the bound
    ''' BindingSource. The move buttons change its Position. The position box shows that position
    ''' counted from one, the count label shows the row count, and the add and delete items call
    ''' AddNew and RemoveCurrent. The save item has no built-in action and acts only through a Click
    ''' handler.
    ''' </summary>
    Friend WithEvents InvoiceDetailsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents InvoiceDetailsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents InvoiceDetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonNewEmptyLine As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonNewArticle As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' An OleDbCommand runs its CommandText over its Connection. That connection must be open
    ''' before ExecuteReader, ExecuteScalar or ExecuteNonQuery is called, or the call throws
    ''' InvalidOperationException. The same rule holds for the Products and Business pairs below.
    ''' </summary>
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' VAT rates get a dataset, a binding source and an adapter but no DataGridView; the
    ''' ToolStripComboBox ComboBoxVATPercent below is the control declared for them on the tool
    ''' strip.
    ''' </summary>
    Friend WithEvents StoreDataSetVAT As MyBusiness.StoreDataSetVAT
    Friend WithEvents VATBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VATTableAdapter As MyBusiness.StoreDataSetVATTableAdapters.VATTableAdapter
    Friend WithEvents LabelTaxRate As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ComboBoxVATPercent As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents LabelPositionen As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonCalc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A Process component starts nothing until Start is called, and what it runs comes from its
    ''' StartInfo. After the program exits, the object keeps the exit data until Close or Dispose
    ''' releases it.
    ''' </summary>
    Friend WithEvents ProcessCalculator As System.Diagnostics.Process
    Friend WithEvents ToolStripCustomer As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonInvoiceCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonDeleteCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelSearch As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GroupBoxCustomer As System.Windows.Forms.GroupBox
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents TextBoxCompany As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxAnrede As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxCountry As System.Windows.Forms.TextBox
    Friend WithEvents LabelCountry As System.Windows.Forms.Label
    Friend WithEvents TextBoxCity As System.Windows.Forms.TextBox
    Friend WithEvents LabelPostcode As System.Windows.Forms.Label
    Friend WithEvents TextBoxStreet As System.Windows.Forms.TextBox
    Friend WithEvents LabelStreet As System.Windows.Forms.Label
    Friend WithEvents LabelAnrede As System.Windows.Forms.Label
    Friend WithEvents TextBoxTaxID As System.Windows.Forms.TextBox
    Friend WithEvents LabelTaxID As System.Windows.Forms.Label
    Friend WithEvents ButtonAccept As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBoxUID As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTitle As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Customers follow the typed-dataset pattern with their own TableAdapterManager1. The grid
    ''' below lists the rows, and the text boxes in GroupBoxCustomer show a single customer's
    ''' fields.
    ''' </summary>
    Friend WithEvents StoreDataSetCustomers As MyBusiness.StoreDataSetCustomers
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As MyBusiness.StoreDataSetCustomersTableAdapters.CustomersTableAdapter
    Friend WithEvents LabelCustomerNo As System.Windows.Forms.Label
    Friend WithEvents TextBoxCustomerNo As System.Windows.Forms.TextBox
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents TextBoxPostcode As System.Windows.Forms.TextBox
    Friend WithEvents LabelCity As System.Windows.Forms.Label
    ''' <summary>
    ''' These two text boxes are named in the opposite word order from the other customer fields, so
    ''' a search for the TextBox prefix misses them.
    ''' </summary>
    Friend WithEvents FamilyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GivenNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GivenNameLabel As System.Windows.Forms.Label
    Friend WithEvents LabelType As System.Windows.Forms.Label
    Friend WithEvents LabelLastName As System.Windows.Forms.Label
    Friend WithEvents CustomersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TableAdapterManager1 As MyBusiness.StoreDataSetCustomersTableAdapters.TableAdapterManager
    Friend WithEvents GroupBoxCustomerList As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonTakeOver As System.Windows.Forms.Button
    Friend WithEvents CheckBoxCompany As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    ''' <summary>
    ''' Despite its name this is a ToolStripTextBox, not a combo box, so it has a Text property but
    ''' no Items list or SelectedIndex.
    ''' </summary>
    Friend WithEvents ComboBoxSearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ShowCustomerListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideCustomerListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonDelete1 As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Standard texts come as four tables, Bodytext1 to Bodytext4, in one dataset saved through
    ''' TableAdapterManager2. Each table has its own adapter, binding source and grid, plus an add
    ''' button, a delete button and a CheckBoxText control carrying the same digit. The first grid's
    ''' name ends in an extra 1.
    ''' </summary>
    Friend WithEvents StoreDataSetStandardText As MyBusiness.StoreDataSetStandardText
    Friend WithEvents Bodytext1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bodytext1TableAdapter As MyBusiness.StoreDataSetStandardTextTableAdapters.Bodytext1TableAdapter
    Friend WithEvents TableAdapterManager2 As MyBusiness.StoreDataSetStandardTextTableAdapters.TableAdapterManager
    Friend WithEvents Bodytext1DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Bodytext2TableAdapter As MyBusiness.StoreDataSetStandardTextTableAdapters.Bodytext2TableAdapter
    Friend WithEvents Bodytext2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bodytext2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonDelete2 As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxText1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxText2 As System.Windows.Forms.CheckBox
    Friend WithEvents Bodytext3TableAdapter As MyBusiness.StoreDataSetStandardTextTableAdapters.Bodytext3TableAdapter
    Friend WithEvents Bodytext3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bodytext3DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Bodytext4TableAdapter As MyBusiness.StoreDataSetStandardTextTableAdapters.Bodytext4TableAdapter
    Friend WithEvents Bodytext4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bodytext4DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonDelete4 As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd4 As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete3 As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd3 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxText4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxText3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Introductions use the same pattern with a single table, their own TableAdapterManager3, and
    ''' one grid, add button, delete button and check box.
    ''' </summary>
    Friend WithEvents StoreDataSetIntroduction As MyBusiness.StoreDataSetIntroduction
    Friend WithEvents IntroductionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IntroductionTableAdapter As MyBusiness.StoreDataSetIntroductionTableAdapters.IntroductionTableAdapter
    Friend WithEvents TableAdapterManager3 As MyBusiness.StoreDataSetIntroductionTableAdapters.TableAdapterManager
    Friend WithEvents IntroductionDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBoxIntroduction As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxIntro As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonDeleteIntro As System.Windows.Forms.Button
    Friend WithEvents ButtonAddIntro As System.Windows.Forms.Button
    Friend WithEvents GroupBoxTotal As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Extra texts also use one table, saved through TableAdapterManager4, with one grid, an add
    ''' button, a delete button and the CheckBoxTotalAmount check box declared next to them.
    ''' </summary>
    Friend WithEvents StoreDataSetExtratext As MyBusiness.StoreDataSetExtratext
    Friend WithEvents Extratext1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Extratext1TableAdapter As MyBusiness.StoreDataSetExtratextTableAdapters.Extratext1TableAdapter
    Friend WithEvents TableAdapterManager4 As MyBusiness.StoreDataSetExtratextTableAdapters.TableAdapterManager
    Friend WithEvents Extratext1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonDeleteExtra1 As System.Windows.Forms.Button
    Friend WithEvents ButtonAddExtra1 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxTotalAmount As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPayment As System.Windows.Forms.GroupBox
    Friend WithEvents LabelDaysReminder As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown's Value is Decimal and bounded by Minimum and Maximum. Setting Value outside
    ''' that range throws ArgumentOutOfRangeException instead of clamping it.
    ''' </summary>
    Friend WithEvents NumericUpDownReminder As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelDaysPayable As System.Windows.Forms.Label
    Friend WithEvents NoReminderCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxReminder As System.Windows.Forms.GroupBox
    Friend WithEvents PayDaysNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelPrivate As System.Windows.Forms.Label
    Friend WithEvents LabelCompany As System.Windows.Forms.Label
    Friend WithEvents ListBoxPayment As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Pay methods are shown in a ListBox rather than a grid. When bound through
    ''' PayMethodsBindingSource, SelectedValue depends on the ValueMember that is set and is Nothing
    ''' while no item is selected.
    ''' </summary>
    Friend WithEvents StoreDataSetPayMethods As MyBusiness.StoreDataSetPayMethods
    Friend WithEvents PayMethodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PayMethodsTableAdapter As MyBusiness.StoreDataSetPayMethodsTableAdapters.PayMethodsTableAdapter
    Friend WithEvents TableAdapterManager5 As MyBusiness.StoreDataSetPayMethodsTableAdapters.TableAdapterManager
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxDeadline As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDueDate As System.Windows.Forms.Label
    Friend WithEvents TextBoxDeadline As System.Windows.Forms.TextBox
    Friend WithEvents LabelPayable As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Customer grid columns. The last six keep the designer's numbered names, so each one's bound
    ''' field has to be read from its DataPropertyName.
    ''' </summary>
    Friend WithEvents CustomerNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustCompName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelDeadline As System.Windows.Forms.Label
    Friend WithEvents OleDbCommandProducts As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnectionProducts As System.Data.OleDb.OleDbConnection
    Friend WithEvents ButtonNewCustomer As System.Windows.Forms.Button
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonMemo As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Text columns of the standard-text, extra-text and introduction grids, one column per field.
    ''' A cell bound to a database null holds DBNull.Value, not an empty string.
    ''' </summary>
    Friend WithEvents Text1Zeile1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Extratext1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Introduction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Text1Zeile4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Text1Zeile2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Text1Zeile3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OleDbConnectionBusiness As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommandBusiness As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Position grid columns. Through data binding a cell bound to an empty numeric database field
    ''' holds DBNull.Value, not zero, so arithmetic on a cell's Value has to test for it first.
    ''' </summary>
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Units As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductNoText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalPriceNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxPercent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalPriceGross As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A check box column's cell value is a Boolean when set, but when the cell is bound to a null
    ''' database field it holds DBNull.Value, neither True nor False.
    ''' </summary>
    Friend WithEvents ColumnStockReduced As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColumnStockReducedDate As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes this field private to the form. It reads the program's messages
    ''' (WinFormStrings), as in the offer editor.
    ''' </summary>
    Dim rm As System.Resources.ResourceManager = New System.Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly)
    ''' <summary>
    ''' A String field starts as Nothing, unlike InvoiceMemoText below. Concatenating it gives an
    ''' empty piece, but calling a member such as Length on it throws NullReferenceException until
    ''' something assigns it.
    ''' </summary>
    Public DatumPrefix As String 'Rechnungsnummer
    ''' <summary>
    ''' Starts as String.Empty, so it can be tested with Length or compared before anything assigns
    ''' it.
    ''' </summary>
    Public InvoiceMemoText As String = String.Empty
    ''' <summary>
    ''' Dim at class level makes these Integers private to the form. They start at 0 and keep their
    ''' values between event handler calls, so one handler sees what another left behind.
    ''' </summary>
    Dim zeile As Integer
    Dim spalte As Integer
    Dim anzahl As Integer
    ''' <summary>
    ''' Both totals are Double, which holds most cent amounts only approximately. For example, 0.1 +
    ''' 0.2 gives 0.30000000000000004, so shown or stored amounts need Round(x, 2). Round defaults
    ''' to round-half-to-even: Round(0.125, 2) gives 0.12, and Round(0.375, 2) gives 0.38.
    ''' </summary>
    Public TotalAmount As Double 'Total amount incl Tax
    Public TotalAmountNet As Double 'Total amount exl Tax

    ''' <summary>
    ''' Private fields that start as Nothing for the Strings and False for the Boolean. IsCompany is
    ''' a String, not a Boolean, so any test on it compares text.
    ''' </summary>
    Dim IsCompany As String
    Dim Anrede As String
    Dim Title As String
    Dim NoReminder As Boolean
    ''' <summary>
    ''' PayDays is an Integer while NumericUpDown.Value is Decimal, so copying between them needs a
    ''' conversion. CInt rounds half to even: CInt(14.5D) gives 14 and CInt(15.5D) gives 16.
    ''' </summary>
    Dim PayDays As Integer
    ''' <summary>
    ''' Public and False until something sets it, so code outside the form can read or set it.
    ''' </summary>
    Public FormWriteInvoiceButtonNewCustomerClicked As Boolean
End Class
