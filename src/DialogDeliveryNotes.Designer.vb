<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogDeliveryNotes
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
        Me.DataSet_Business20XX_DeliveryNotes = New MyBusiness.DataSet_Business20XX_DeliveryNotes
        Me.DeliveryNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeliveryNotesTableAdapter = New MyBusiness.DataSet_Business20XX_DeliveryNotesTableAdapters.DeliveryNotesTableAdapter
        Me.DeliveryNotesDataGridView = New System.Windows.Forms.DataGridView
        Me.strDeliveryNoteNo = New System.Windows.Forms.DataGridViewLinkColumn
        Me.DeliveryNoteDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.intCustomerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalNet = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalGross = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Invoiced = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strInvoiceNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoiceDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IssuedByCompUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.LabelNotBilled = New System.Windows.Forms.Label
        Me.LabelPartlyBilled = New System.Windows.Forms.Label
        Me.LabelBilled = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        CType(Me.DataSet_Business20XX_DeliveryNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNotesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataSet_Business20XX_DeliveryNotes
        '
        Me.DataSet_Business20XX_DeliveryNotes.DataSetName = "DataSet_Business20XX_DeliveryNotes"
        Me.DataSet_Business20XX_DeliveryNotes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeliveryNotesBindingSource
        '
        Me.DeliveryNotesBindingSource.DataMember = "DeliveryNotes"
        Me.DeliveryNotesBindingSource.DataSource = Me.DataSet_Business20XX_DeliveryNotes
        '
        'DeliveryNotesTableAdapter
        '
        Me.DeliveryNotesTableAdapter.ClearBeforeFill = True
        '
        'DeliveryNotesDataGridView
        '
        Me.DeliveryNotesDataGridView.AllowUserToAddRows = False
        Me.DeliveryNotesDataGridView.AllowUserToDeleteRows = False
        Me.DeliveryNotesDataGridView.AllowUserToResizeRows = False
        Me.DeliveryNotesDataGridView.AutoGenerateColumns = False
        Me.DeliveryNotesDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DeliveryNotesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.strDeliveryNoteNo, Me.DeliveryNoteDate, Me.CustomerName, Me.intCustomerNo, Me.TotalNet, Me.TotalGross, Me.Invoiced, Me.strInvoiceNo, Me.InvoiceDate, Me.IssuedByCompUser})
        Me.DeliveryNotesDataGridView.DataSource = Me.DeliveryNotesBindingSource
        Me.DeliveryNotesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DeliveryNotesDataGridView.MultiSelect = False
        Me.DeliveryNotesDataGridView.Name = "DeliveryNotesDataGridView"
        Me.DeliveryNotesDataGridView.ReadOnly = True
        Me.DeliveryNotesDataGridView.RowHeadersVisible = False
        Me.DeliveryNotesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DeliveryNotesDataGridView.TabIndex = 0
        '
        'strDeliveryNoteNo
        '
        Me.strDeliveryNoteNo.DataPropertyName = "strDeliveryNoteNo"
        Me.strDeliveryNoteNo.HeaderText = "Number"
        Me.strDeliveryNoteNo.Name = "strDeliveryNoteNo"
        Me.strDeliveryNoteNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.strDeliveryNoteNo.Width = 110
        '
        'DeliveryNoteDate
        '
        Me.DeliveryNoteDate.DataPropertyName = "DeliveryNoteDate"
        Me.DeliveryNoteDate.HeaderText = "Date"
        Me.DeliveryNoteDate.Name = "DeliveryNoteDate"
        Me.DeliveryNoteDate.Width = 80
        '
        'CustomerName
        '
        Me.CustomerName.DataPropertyName = "CustomerName"
        Me.CustomerName.HeaderText = "Customer"
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.Width = 160
        '
        'intCustomerNo
        '
        Me.intCustomerNo.DataPropertyName = "intCustomerNo"
        Me.intCustomerNo.HeaderText = "Customer no."
        Me.intCustomerNo.Name = "intCustomerNo"
        Me.intCustomerNo.Width = 80
        '
        'TotalNet
        '
        Me.TotalNet.DataPropertyName = "TotalNet"
        Me.TotalNet.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TotalNet.DefaultCellStyle.Format = "N2"
        Me.TotalNet.HeaderText = "Net"
        Me.TotalNet.Name = "TotalNet"
        Me.TotalNet.Width = 90
        '
        'TotalGross
        '
        Me.TotalGross.DataPropertyName = "TotalGross"
        Me.TotalGross.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TotalGross.DefaultCellStyle.Format = "N2"
        Me.TotalGross.HeaderText = "Gross"
        Me.TotalGross.Name = "TotalGross"
        Me.TotalGross.Width = 90
        '
        'Invoiced
        '
        Me.Invoiced.DataPropertyName = "Invoiced"
        Me.Invoiced.HeaderText = "Billed"
        Me.Invoiced.Name = "Invoiced"
        Me.Invoiced.Width = 45
        '
        'strInvoiceNo
        '
        Me.strInvoiceNo.DataPropertyName = "strInvoiceNo"
        Me.strInvoiceNo.HeaderText = "Invoice"
        Me.strInvoiceNo.Name = "strInvoiceNo"
        Me.strInvoiceNo.Width = 100
        '
        'InvoiceDate
        '
        Me.InvoiceDate.DataPropertyName = "InvoiceDate"
        Me.InvoiceDate.HeaderText = "Billed on"
        Me.InvoiceDate.Name = "InvoiceDate"
        Me.InvoiceDate.Width = 80
        '
        'IssuedByCompUser
        '
        Me.IssuedByCompUser.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IssuedByCompUser.DataPropertyName = "IssuedByCompUser"
        Me.IssuedByCompUser.HeaderText = "Issued by"
        Me.IssuedByCompUser.Name = "IssuedByCompUser"
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.LabelNotBilled)
        Me.PanelBottom.Controls.Add(Me.LabelPartlyBilled)
        Me.PanelBottom.Controls.Add(Me.LabelBilled)
        Me.PanelBottom.Controls.Add(Me.ButtonClose)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(900, 44)
        '
        'LabelNotBilled
        '
        Me.LabelNotBilled.BackColor = My.MySettings.Default.ColorNotBilled
        Me.LabelNotBilled.ForeColor = My.MySettings.Default.ColorLSLabel
        Me.LabelNotBilled.Location = New System.Drawing.Point(8, 12)
        Me.LabelNotBilled.Name = "LabelNotBilled"
        Me.LabelNotBilled.Size = New System.Drawing.Size(90, 20)
        Me.LabelNotBilled.Text = "Not billed"
        Me.LabelNotBilled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPartlyBilled
        '
        Me.LabelPartlyBilled.BackColor = My.MySettings.Default.ColorPartlyBilled
        Me.LabelPartlyBilled.ForeColor = My.MySettings.Default.ColorLSLabel
        Me.LabelPartlyBilled.Location = New System.Drawing.Point(104, 12)
        Me.LabelPartlyBilled.Name = "LabelPartlyBilled"
        Me.LabelPartlyBilled.Size = New System.Drawing.Size(90, 20)
        Me.LabelPartlyBilled.Text = "Partly billed"
        Me.LabelPartlyBilled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBilled
        '
        Me.LabelBilled.BackColor = My.MySettings.Default.ColorBilled
        Me.LabelBilled.ForeColor = My.MySettings.Default.ColorLSLabel
        Me.LabelBilled.Location = New System.Drawing.Point(200, 12)
        Me.LabelBilled.Name = "LabelBilled"
        Me.LabelBilled.Size = New System.Drawing.Size(90, 20)
        Me.LabelBilled.Text = "Billed"
        Me.LabelBilled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Location = New System.Drawing.Point(798, 10)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(90, 25)
        Me.ButtonClose.TabIndex = 1
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'DialogDeliveryNotes
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.DeliveryNotesDataGridView)
        Me.Controls.Add(Me.PanelBottom)
        Me.MinimizeBox = False
        Me.Name = "DialogDeliveryNotes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Delivery notes"
        CType(Me.DataSet_Business20XX_DeliveryNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNotesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet_Business20XX_DeliveryNotes As MyBusiness.DataSet_Business20XX_DeliveryNotes
    Friend WithEvents DeliveryNotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeliveryNotesTableAdapter As MyBusiness.DataSet_Business20XX_DeliveryNotesTableAdapters.DeliveryNotesTableAdapter
    Friend WithEvents DeliveryNotesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents strDeliveryNoteNo As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DeliveryNoteDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents intCustomerNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalGross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Invoiced As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents strInvoiceNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssuedByCompUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents LabelNotBilled As System.Windows.Forms.Label
    Friend WithEvents LabelPartlyBilled As System.Windows.Forms.Label
    Friend WithEvents LabelBilled As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
