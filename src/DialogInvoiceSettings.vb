''' <summary>
''' Code part of the invoice settings dialog. InitializeComponent (DialogInvoiceSettings.Designer.vb)
''' creates the controls; DialogInvoiceSettings.TaxRates.Designer.vb declares part of them and this file the
''' rest, with the components container, the constructor and Dispose.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class DialogInvoiceSettings

    ''' <summary>
    ''' The field initializers, including loading = True, run before this body, so any change events
    ''' that InitializeComponent raises while it sets bound values return early instead of saving
    ''' the Company row or the rates.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form release its window and controls even when disposing the
        ' container throws.
        Try
            ' components stays Nothing when no designer component needed a container, and
            ' disposing is False on the finalizer path, where other managed objects must not be
            ' touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonAddMethod As System.Windows.Forms.Button
    ''' <summary>
    ''' The four colour buttons share ButtonColor_Click, which turns each button's name into a
    ''' setting name: ButtonOverdue becomes ColorOverdue and ButtonLabel becomes ColorLabel, so
    ''' renaming a button breaks the My.Settings lookup.
    ''' </summary>
    Friend WithEvents ButtonLabel As System.Windows.Forms.Button
    Friend WithEvents ButtonOverdue As System.Windows.Forms.Button
    Friend WithEvents ButtonPaid As System.Windows.Forms.Button
    Friend WithEvents ButtonRelease As System.Windows.Forms.Button
    Friend WithEvents ButtonRemoveMethod As System.Windows.Forms.Button
    Friend WithEvents ButtonUnpaid As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAllowDelete As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOverdueI As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOverdueII As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOverdueIII As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxShowUser As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' One picker serves all four colour buttons; each click first sets it to that button's current
    ''' colour.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxColors As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxMethods As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxShow As System.Windows.Forms.GroupBox
    Friend WithEvents Label As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label1Reminder As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label2Reminder As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label3Reminder As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelDays As System.Windows.Forms.Label
    Friend WithEvents LabelNKStellen As System.Windows.Forms.Label
    Friend WithEvents LabelOverdue As System.Windows.Forms.Label
    Friend WithEvents LabelPaid As System.Windows.Forms.Label
    Friend WithEvents LabelPayable As System.Windows.Forms.Label
    Friend WithEvents LabelRelease As System.Windows.Forms.Label
    Friend WithEvents LabelUnpaid As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownPayDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownReminder1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownReminder2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownReminder3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTaxFormat As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' After a colour is picked, ButtonColor_Click has all four panels read their BackColor
    ''' bindings again.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Adding a method ends the new row's edit, saves it through StoreTableAdapterManager2, fills
    ''' the table again and moves to the last row, so the grid's current row is the one just saved.
    ''' </summary>
    Friend WithEvents PayMethodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PayMethodsDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PayMethodsTableAdapter As MyBusiness.StoreDataSetPayMethodsTableAdapters.PayMethodsTableAdapter
    Friend WithEvents StoreDataSetPayMethods As MyBusiness.StoreDataSetPayMethods
    Friend WithEvents StoreTableAdapterManager2 As MyBusiness.StoreDataSetPayMethodsTableAdapters.TableAdapterManager
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Load fills this with the fixed cash entry word for the language: "BARZAHLUNG" when Language
    ''' is exactly "de", otherwise "CASH PAYMENT". Nothing in the dialog writes it back.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Read from and written to CashPaymentTextDE only when Language is exactly "de", otherwise
    ''' CashPaymentTextEN. Leaving the box changes the setting in memory; OK saves the settings.
    ''' </summary>
    Friend WithEvents TextBoxCashPaymentText As System.Windows.Forms.TextBox
End Class
