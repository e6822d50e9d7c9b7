' Declares, as Friend WithEvents fields, the controls and data components of a Windows Forms form,
' together with a few state fields. The only code that runs here is the field initializers. The
' fields cover tool strips, a tab control with three tab pages, many DataGridViews with add and
' delete buttons, and customer text boxes. Typed datasets are declared next to BindingSource,
' table adapter and TableAdapterManager fields, and two OleDb connection and command pairs are
' declared as well. Because every control field is WithEvents, handler methods with Handles
' clauses on these names attach to whatever instance a field currently holds.
Imports System.Data.OleDb
Imports System.Drawing.Printing


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormWriteDeliveryNote
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' In VB, a WithEvents field is wrapped in a property. Assigning a new object to any of these
    ''' fields detaches Handles-clause handlers from the old object and attaches them to the new
    ''' one, so replacing a control by assignment keeps its handlers wired.
    ''' </summary>
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents TabControlMain As System.Windows.Forms.TabControl
    Friend WithEvents Positions As System.Windows.Forms.TabPage
    Friend WithEvents Customer As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripPositions As System.Windows.Forms.ToolStrip
    Friend WithEvents ButtonDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StandardText As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' LabelPositionen, LabelTotal and LabelTaxRate are ToolStripLabel items. They show text only
    ''' and raise no edit events, so any value they display has to be written to their Text property
    ''' by code.
    ''' </summary>
    Friend WithEvents LabelPositionen As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonCalc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonDeliveryPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A Process component starts nothing until Start is called with a FileName in its StartInfo.
    ''' Its Exited event, which a Handles clause on this field could catch, is raised only when
    ''' EnableRaisingEvents is True.
    ''' </summary>
    Friend WithEvents ProcessCalculator As System.Diagnostics.Process
    Friend WithEvents ButtonNewEmptyLine As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonNewArticle As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonDeliveryNote As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelTaxRate As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CheckBoxText4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxText1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each text grid in this group is declared with exactly one DataGridViewTextBoxColumn.
    ''' Introduction, Bodytext1 to Bodytext4 and Extratext1 each also have an add and a delete
    ''' Button field next to them.
    ''' </summary>
    Friend WithEvents Bodytext1DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Text1Zeile1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonAdd1 As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete1 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxTotalAmount As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxTotal As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonDeleteExtra1 As System.Windows.Forms.Button
    Friend WithEvents Extratext1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Extratext1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonAddExtra1 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIntro As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxIntroduction As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonDeleteIntro As System.Windows.Forms.Button
    Friend WithEvents ButtonAddIntro As System.Windows.Forms.Button
    Friend WithEvents IntroductionDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Introduction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxText3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxText2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonDelete4 As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd4 As System.Windows.Forms.Button
    Friend WithEvents Bodytext4DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Text1Zeile4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Bodytext2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Text1Zeile2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonAdd2 As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Bodytext3DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Text1Zeile3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonAdd3 As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete3 As System.Windows.Forms.Button
    Friend WithEvents GroupBoxIntroductionLS As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonDeleteText1 As System.Windows.Forms.Button
    Friend WithEvents ButtonAddText1 As System.Windows.Forms.Button
    ''' <summary>
    ''' DataGridViewIntroduction and DataGridView3 to DataGridView6 have no column fields declared
    ''' here. Whatever columns they show come from code or binding outside these declarations.
    ''' </summary>
    Friend WithEvents DataGridViewIntroduction As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonDeleteText2 As System.Windows.Forms.Button
    Friend WithEvents ButtonAddText2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonAddText3 As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteText3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonAddText4 As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteText4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonAddText5 As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteText5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonDeleteText6 As System.Windows.Forms.Button
    Friend WithEvents ButtonAddText6 As System.Windows.Forms.Button
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripCustomer As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelSearch As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Despite its name, ComboBoxSearch is a ToolStripTextBox. It has a Text property but no Items
    ''' list or SelectedIndex, so code must treat it as free text input.
    ''' </summary>
    Friend WithEvents ComboBoxSearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ButtonAccept As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonDeleteCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowCustomerListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideCustomerListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonDeliveryCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A BindingNavigator acts on the BindingSource assigned to it. The items assigned to its
    ''' AddNewItem, DeleteItem and Move properties call AddNew, RemoveCurrent and the Move methods
    ''' of that source without extra code. CountItem and PositionItem are kept in step with the
    ''' current record.
    ''' </summary>
    Friend WithEvents DelNoteDetailsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DelNoteDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Store_DelNoteDetails As MyBusiness.DataSet_Store_DelNoteDetails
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
    ''' <summary>
    ''' DelNoteDetailsBindingNavigatorSaveItem is not one of the BindingNavigator's built-in item
    ''' roles. Clicking it does nothing unless a handler ends pending edits and writes the dataset
    ''' back.
    ''' </summary>
    Friend WithEvents DelNoteDetailsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' In a typed dataset, the table adapter's Fill loads rows into the matching DataTable and its
    ''' Update sends added, changed and deleted rows back. The TableAdapterManager's UpdateAll does
    ''' the same across the adapters assigned to its properties.
    ''' </summary>
    Friend WithEvents DelNoteDetailsTableAdapter As MyBusiness.DataSet_Store_DelNoteDetailsTableAdapters.DelNoteDetailsTableAdapter
    Friend WithEvents TableAdapterManagerNotePositions As MyBusiness.DataSet_Store_DelNoteDetailsTableAdapters.TableAdapterManager
    Friend WithEvents DelNoteDetailsDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' StoreDataSetVAT and StoreDataSetCustomers are declared without the MyBusiness prefix that
    ''' their table adapter types carry. They resolve through the namespaces in scope for this
    ''' class.
    ''' </summary>
    Friend WithEvents StoreDataSetVAT As StoreDataSetVAT
    Friend WithEvents VATBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VATTableAdapter As MyBusiness.StoreDataSetVATTableAdapters.VATTableAdapter
    Friend WithEvents VATTableAdapterManager As MyBusiness.StoreDataSetVATTableAdapters.TableAdapterManager
    ''' <summary>
    ''' ComboBoxVATPercent is a ToolStripComboBox. Its list and selection are reached through its
    ''' Items, SelectedItem and ComboBox properties rather than the bare item.
    ''' </summary>
    Friend WithEvents ComboBoxVATPercent As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents GroupBoxCustomer As System.Windows.Forms.GroupBox
    Friend WithEvents LabelCompany As System.Windows.Forms.Label
    Friend WithEvents LabelPrivate As System.Windows.Forms.Label
    Friend WithEvents CheckBoxCompany As System.Windows.Forms.CheckBox
    Friend WithEvents LabelLastName As System.Windows.Forms.Label
    Friend WithEvents LabelType As System.Windows.Forms.Label
    Friend WithEvents GivenNameLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' These text boxes and labels form the customer fields. They are plain controls with no
    ''' BindingSource link declared here, so their values stay as typed until code reads or writes
    ''' the Text property.
    ''' </summary>
    Friend WithEvents FamilyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GivenNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelCity As System.Windows.Forms.Label
    Friend WithEvents TextBoxPostcode As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCompany As System.Windows.Forms.TextBox
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelCustomerNo As System.Windows.Forms.Label
    Friend WithEvents TextBoxCustomerNo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTitle As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUID As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTaxID As System.Windows.Forms.TextBox
    Friend WithEvents LabelTaxID As System.Windows.Forms.Label
    Friend WithEvents TextBoxCountry As System.Windows.Forms.TextBox
    Friend WithEvents LabelCountry As System.Windows.Forms.Label
    Friend WithEvents TextBoxCity As System.Windows.Forms.TextBox
    Friend WithEvents LabelPostcode As System.Windows.Forms.Label
    Friend WithEvents TextBoxStreet As System.Windows.Forms.TextBox
    Friend WithEvents LabelStreet As System.Windows.Forms.Label
    Friend WithEvents LabelAnrede As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAnrede As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxCustomerList As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonNewCustomer As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents ButtonTakeOver As System.Windows.Forms.Button
    ''' <summary>
    ''' CustomersDataGridView sits next to CustomersBindingSource over the StoreDataSetCustomers
    ''' dataset. Rows only show up in the grid after the Customers table is loaded and the source is
    ''' set as the grid's DataSource.
    ''' </summary>
    Friend WithEvents CustomersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StoreDataSetCustomers As StoreDataSetCustomers
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As MyBusiness.StoreDataSetCustomersTableAdapters.CustomersTableAdapter
    Friend WithEvents TableAdapterManagerCustomers As MyBusiness.StoreDataSetCustomersTableAdapters.TableAdapterManager
    ''' <summary>
    ''' An OleDbCommand runs against the OleDbConnection set in its Connection property. That
    ''' connection must be open when ExecuteReader, ExecuteScalar or ExecuteNonQuery is called, or
    ''' the call throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents OleDbConnectionProducts As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommandProducts As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataSet_Store_DelNoteIntroduction As MyBusiness.DataSet_Store_DelNoteIntroduction
    Friend WithEvents DelNoteIntroductionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DelNoteIntroductionTableAdapter As MyBusiness.DataSet_Store_DelNoteIntroductionTableAdapters.DelNoteIntroductionTableAdapter
    Friend WithEvents TableAdapterManagerDelNoteIntroduction As MyBusiness.DataSet_Store_DelNoteIntroductionTableAdapters.TableAdapterManager
    ''' <summary>
    ''' CheckBoxIntroduction and CheckBoxIntro are two separate CheckBox fields. Their Checked
    ''' states are independent unless code links them.
    ''' </summary>
    Friend WithEvents CheckBoxIntroduction As System.Windows.Forms.CheckBox
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' These twelve DataGridViewTextBoxColumn fields edit cells through a text box. Data binding
    ''' and string-keyed cell lookups use each column's DataPropertyName and Name, not these field
    ''' names, so renaming a field here does not change either.
    ''' </summary>
    Friend WithEvents ColumnDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUnitWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTotalWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPriceNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDiscountRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTotalPriceNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTaxID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTaxRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTaxAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTotalPriceGross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEnde As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level declares a Private field. This initializer runs for each new form
    ''' instance before the constructor body's own statements. The ResourceManager looks up the base
    ''' name MyBusiness.WinFormStrings in the executing assembly. GetString returns Nothing for a
    ''' missing key and throws MissingManifestResourceException when no resource set with that base
    ''' name can be found.
    ''' </summary>
    Dim rm As Resources.ResourceManager = _
    New Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly)
    ''' <summary>
    ''' DatumPrefix starts as Nothing until Load assigns it. LSMemoText starts empty, as the report
    ''' trims it when saving, and DialogLSMemo replaces it.
    ''' </summary>
    Public DatumPrefix As String
    Public LSMemoText As String = String.Empty
    ''' <summary>
    ''' TotalAmount and TotalAmountNet are Public Double fields that start at 0.0 on each instance.
    ''' Other forms can read or overwrite them directly, so their value is whatever was last
    ''' assigned.
    ''' </summary>
    Public TotalAmount As Double
    ''' <summary>
    ''' zeile and spalte start at 0 on each new instance, and anzahl does the same. A 0 read before
    ''' any assignment cannot be told apart from a 0 that was assigned.
    ''' </summary>
    Private zeile As Integer
    Private spalte As Integer
    ''' <summary>
    ''' IsCompany, Anrede and Title start as Nothing. VB's = operator on strings treats Nothing as
    ''' equal to "", so comparing with "" is True before any assignment, while calling a method such
    ''' as Trim on them throws NullReferenceException.
    ''' </summary>
    Private IsCompany As String
    Private Anrede As String
    Private Title As String
    ''' <summary>
    ''' NoReminder starts False and PayDays starts 0 until code assigns them.
    ''' </summary>
    Private NoReminder As Boolean
    Private PayDays As Integer
    ''' <summary>
    ''' This Public flag starts False on each new form instance. Any code holding a reference to the
    ''' form can set it, so it reflects only the last assignment, not a count of clicks.
    ''' </summary>
    Public FormWriteDelNoteButtonNewCustomerClicked As Boolean
    Private anzahl As Integer
    Public TotalAmountNet As Double

End Class
