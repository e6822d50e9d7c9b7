<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogInvoiceList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.InvoicesDataSetInvoices = New MyBusiness.InvoicesDataSetInvoices
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesTableAdapter = New MyBusiness.InvoicesDataSetInvoicesTableAdapters.InvoicesTableAdapter
        Me.InvoicesDataGridView = New System.Windows.Forms.DataGridView
        Me.strInvoiceNo = New System.Windows.Forms.DataGridViewLinkColumn
        Me.InvoiceDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoiceReceivableDebit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tax0 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxAmount0 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tax1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxAmount1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tax2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxAmount2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tax3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxAmount3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DueDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaidYN = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PaymentReceivedDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OverdueDate1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strMemoM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IssuedByCompUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.LabelPeriod = New System.Windows.Forms.Label
        Me.LabelStatus = New System.Windows.Forms.Label
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.LabelPaid = New System.Windows.Forms.Label
        Me.LabelUnpaid = New System.Windows.Forms.Label
        Me.LabelOverdue = New System.Windows.Forms.Label
        Me.ButtonCustomer = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        CType(Me.InvoicesDataSetInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'InvoicesDataSetInvoices
        '
        Me.InvoicesDataSetInvoices.DataSetName = "InvoicesDataSetInvoices"
        Me.InvoicesDataSetInvoices.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoicesBindingSource
        '
        Me.InvoicesBindingSource.DataMember = "Invoices"
        Me.InvoicesBindingSource.DataSource = Me.InvoicesDataSetInvoices
        '
        'InvoicesTableAdapter
        '
        Me.InvoicesTableAdapter.ClearBeforeFill = True
        '
        'InvoicesDataGridView
        '
        Me.InvoicesDataGridView.AllowUserToAddRows = False
        Me.InvoicesDataGridView.AllowUserToDeleteRows = False
        Me.InvoicesDataGridView.AllowUserToResizeRows = False
        Me.InvoicesDataGridView.AutoGenerateColumns = False
        Me.InvoicesDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.InvoicesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.strInvoiceNo, Me.InvoiceDate, Me.CustomerName, Me.CustomerNo, Me.InvoiceReceivableDebit, Me.tax0, Me.TaxAmount0, Me.tax1, Me.TaxAmount1, Me.tax2, Me.TaxAmount2, Me.tax3, Me.TaxAmount3, Me.DueDate, Me.PaidYN, Me.PaymentReceivedDate, Me.OverdueDate1, Me.strMemoM, Me.IssuedByCompUser})
        Me.InvoicesDataGridView.DataSource = Me.InvoicesBindingSource
        Me.InvoicesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InvoicesDataGridView.MultiSelect = False
        Me.InvoicesDataGridView.Name = "InvoicesDataGridView"
        Me.InvoicesDataGridView.ReadOnly = True
        Me.InvoicesDataGridView.RowHeadersVisible = False
        Me.InvoicesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InvoicesDataGridView.TabIndex = 0
        '
        'strInvoiceNo
        '
        Me.strInvoiceNo.DataPropertyName = "strInvoiceNo"
        Me.strInvoiceNo.HeaderText = "Number"
        Me.strInvoiceNo.Name = "strInvoiceNo"
        Me.strInvoiceNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.strInvoiceNo.Width = 110
        '
        'InvoiceDate
        '
        Me.InvoiceDate.DataPropertyName = "InvoiceDate"
        Me.InvoiceDate.HeaderText = "Date"
        Me.InvoiceDate.Name = "InvoiceDate"
        Me.InvoiceDate.Width = 80
        '
        'CustomerName
        '
        Me.CustomerName.DataPropertyName = "CustomerName"
        Me.CustomerName.HeaderText = "Customer"
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.Width = 145
        '
        'CustomerNo
        '
        Me.CustomerNo.DataPropertyName = "CustomerNo"
        Me.CustomerNo.HeaderText = "Customer no."
        Me.CustomerNo.Name = "CustomerNo"
        Me.CustomerNo.Width = 85
        '
        'InvoiceReceivableDebit
        '
        Me.InvoiceReceivableDebit.DataPropertyName = "InvoiceReceivableDebit"
        Me.InvoiceReceivableDebit.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.InvoiceReceivableDebit.DefaultCellStyle.Format = "N2"
        Me.InvoiceReceivableDebit.HeaderText = "Amount"
        Me.InvoiceReceivableDebit.Name = "InvoiceReceivableDebit"
        Me.InvoiceReceivableDebit.Width = 90
        '
        'tax0
        '
        Me.tax0.DataPropertyName = "tax0"
        Me.tax0.HeaderText = "Tax rate 1"
        Me.tax0.Name = "tax0"
        Me.tax0.Width = 70
        '
        'TaxAmount0
        '
        Me.TaxAmount0.DataPropertyName = "TaxAmount0"
        Me.TaxAmount0.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TaxAmount0.DefaultCellStyle.Format = "N2"
        Me.TaxAmount0.HeaderText = "Tax 1"
        Me.TaxAmount0.Name = "TaxAmount0"
        Me.TaxAmount0.Width = 70
        '
        'tax1
        '
        Me.tax1.DataPropertyName = "tax1"
        Me.tax1.HeaderText = "Tax rate 2"
        Me.tax1.Name = "tax1"
        Me.tax1.Width = 70
        '
        'TaxAmount1
        '
        Me.TaxAmount1.DataPropertyName = "TaxAmount1"
        Me.TaxAmount1.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TaxAmount1.DefaultCellStyle.Format = "N2"
        Me.TaxAmount1.HeaderText = "Tax 2"
        Me.TaxAmount1.Name = "TaxAmount1"
        Me.TaxAmount1.Width = 70
        '
        'tax2
        '
        Me.tax2.DataPropertyName = "tax2"
        Me.tax2.HeaderText = "Tax rate 3"
        Me.tax2.Name = "tax2"
        Me.tax2.Width = 70
        '
        'TaxAmount2
        '
        Me.TaxAmount2.DataPropertyName = "TaxAmount2"
        Me.TaxAmount2.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TaxAmount2.DefaultCellStyle.Format = "N2"
        Me.TaxAmount2.HeaderText = "Tax 3"
        Me.TaxAmount2.Name = "TaxAmount2"
        Me.TaxAmount2.Width = 70
        '
        'tax3
        '
        Me.tax3.DataPropertyName = "tax3"
        Me.tax3.HeaderText = "Tax rate 4"
        Me.tax3.Name = "tax3"
        Me.tax3.Width = 70
        '
        'TaxAmount3
        '
        Me.TaxAmount3.DataPropertyName = "TaxAmount3"
        Me.TaxAmount3.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TaxAmount3.DefaultCellStyle.Format = "N2"
        Me.TaxAmount3.HeaderText = "Tax 4"
        Me.TaxAmount3.Name = "TaxAmount3"
        Me.TaxAmount3.Width = 70
        '
        'DueDate
        '
        Me.DueDate.DataPropertyName = "DueDate"
        Me.DueDate.HeaderText = "Due"
        Me.DueDate.Name = "DueDate"
        Me.DueDate.Width = 80
        '
        'PaidYN
        '
        Me.PaidYN.DataPropertyName = "PaidYN"
        Me.PaidYN.HeaderText = "Paid"
        Me.PaidYN.Name = "PaidYN"
        Me.PaidYN.Width = 40
        '
        'PaymentReceivedDate
        '
        Me.PaymentReceivedDate.DataPropertyName = "PaymentReceivedDate"
        Me.PaymentReceivedDate.HeaderText = "Paid on"
        Me.PaymentReceivedDate.Name = "PaymentReceivedDate"
        Me.PaymentReceivedDate.Width = 80
        '
        'OverdueDate1
        '
        Me.OverdueDate1.DataPropertyName = "OverdueDate1"
        Me.OverdueDate1.HeaderText = "Overdue from"
        Me.OverdueDate1.Name = "OverdueDate1"
        Me.OverdueDate1.Width = 85
        '
        'strMemoM
        '
        Me.strMemoM.DataPropertyName = "strMemoM"
        Me.strMemoM.HeaderText = "Memo"
        Me.strMemoM.Name = "strMemoM"
        Me.strMemoM.Width = 45
        '
        'IssuedByCompUser
        '
        Me.IssuedByCompUser.DataPropertyName = "IssuedByCompUser"
        Me.IssuedByCompUser.HeaderText = "Issued by"
        Me.IssuedByCompUser.Name = "IssuedByCompUser"
        Me.IssuedByCompUser.Width = 100
        '
        'PanelTop
        '
        Me.PanelTop.Controls.Add(Me.LabelPeriod)
        Me.PanelTop.Controls.Add(Me.LabelStatus)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(900, 28)
        '
        'LabelPeriod
        '
        Me.LabelPeriod.Location = New System.Drawing.Point(8, 7)
        Me.LabelPeriod.Name = "LabelPeriod"
        Me.LabelPeriod.Size = New System.Drawing.Size(400, 16)
        '
        'LabelStatus
        '
        Me.LabelStatus.Location = New System.Drawing.Point(420, 7)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(300, 16)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.LabelPaid)
        Me.PanelBottom.Controls.Add(Me.LabelUnpaid)
        Me.PanelBottom.Controls.Add(Me.LabelOverdue)
        Me.PanelBottom.Controls.Add(Me.ButtonDelete)
        Me.PanelBottom.Controls.Add(Me.ButtonCustomer)
        Me.PanelBottom.Controls.Add(Me.ButtonClose)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(900, 44)
        '
        'LabelPaid
        '
        Me.LabelPaid.BackColor = My.MySettings.Default.ColorPaid
        Me.LabelPaid.ForeColor = My.MySettings.Default.ColorLabel
        Me.LabelPaid.Location = New System.Drawing.Point(8, 12)
        Me.LabelPaid.Name = "LabelPaid"
        Me.LabelPaid.Size = New System.Drawing.Size(90, 20)
        Me.LabelPaid.Text = "Paid"
        Me.LabelPaid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUnpaid
        '
        Me.LabelUnpaid.BackColor = My.MySettings.Default.ColorUnpaid
        Me.LabelUnpaid.ForeColor = My.MySettings.Default.ColorLabel
        Me.LabelUnpaid.Location = New System.Drawing.Point(104, 12)
        Me.LabelUnpaid.Name = "LabelUnpaid"
        Me.LabelUnpaid.Size = New System.Drawing.Size(90, 20)
        Me.LabelUnpaid.Text = "Unpaid"
        Me.LabelUnpaid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelOverdue
        '
        Me.LabelOverdue.BackColor = My.MySettings.Default.ColorOverdue
        Me.LabelOverdue.ForeColor = My.MySettings.Default.ColorLabel
        Me.LabelOverdue.Location = New System.Drawing.Point(200, 12)
        Me.LabelOverdue.Name = "LabelOverdue"
        Me.LabelOverdue.Size = New System.Drawing.Size(90, 20)
        Me.LabelOverdue.Text = "Overdue"
        Me.LabelOverdue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDelete.Location = New System.Drawing.Point(586, 10)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(100, 25)
        Me.ButtonDelete.TabIndex = 3
        Me.ButtonDelete.Text = "Delete"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'ButtonCustomer
        '
        Me.ButtonCustomer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCustomer.Location = New System.Drawing.Point(692, 10)
        Me.ButtonCustomer.Name = "ButtonCustomer"
        Me.ButtonCustomer.Size = New System.Drawing.Size(100, 25)
        Me.ButtonCustomer.TabIndex = 1
        Me.ButtonCustomer.Text = "Customer"
        Me.ButtonCustomer.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Location = New System.Drawing.Point(798, 10)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(90, 25)
        Me.ButtonClose.TabIndex = 2
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'DialogInvoiceList
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.InvoicesDataGridView)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.PanelBottom)
        Me.MinimizeBox = False
        Me.Name = "DialogInvoiceList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoices and credit notes"
        CType(Me.InvoicesDataSetInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InvoicesDataSetInvoices As MyBusiness.InvoicesDataSetInvoices
    Friend WithEvents InvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesTableAdapter As MyBusiness.InvoicesDataSetInvoicesTableAdapters.InvoicesTableAdapter
    Friend WithEvents InvoicesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents strInvoiceNo As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents InvoiceDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceReceivableDebit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tax0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxAmount0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tax1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxAmount1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tax2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxAmount2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tax3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxAmount3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaidYN As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PaymentReceivedDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OverdueDate1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents strMemoM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssuedByCompUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents LabelPeriod As System.Windows.Forms.Label
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents LabelPaid As System.Windows.Forms.Label
    Friend WithEvents LabelUnpaid As System.Windows.Forms.Label
    Friend WithEvents LabelOverdue As System.Windows.Forms.Label
    Friend WithEvents ButtonCustomer As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
