<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogSelectLSCustomer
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
        Me.StoreDataSetCustomers = New MyBusiness.StoreDataSetCustomers
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New MyBusiness.StoreDataSetCustomersTableAdapters.CustomersTableAdapter
        Me.CustomersDataGridView = New System.Windows.Forms.DataGridView
        Me.ColumnCustomerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnCompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFamilyName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnCity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StoreDataSetCustomers
        '
        Me.StoreDataSetCustomers.DataSetName = "StoreDataSetCustomers"
        Me.StoreDataSetCustomers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.StoreDataSetCustomers
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'CustomersDataGridView
        '
        Me.CustomersDataGridView.AllowUserToAddRows = False
        Me.CustomersDataGridView.AllowUserToDeleteRows = False
        Me.CustomersDataGridView.AllowUserToResizeRows = False
        Me.CustomersDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomersDataGridView.AutoGenerateColumns = False
        Me.CustomersDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.CustomersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnCustomerNo, Me.ColumnCompanyName, Me.ColumnFamilyName, Me.ColumnCity})
        Me.CustomersDataGridView.DataSource = Me.CustomersBindingSource
        Me.CustomersDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.CustomersDataGridView.MultiSelect = False
        Me.CustomersDataGridView.Name = "CustomersDataGridView"
        Me.CustomersDataGridView.ReadOnly = True
        Me.CustomersDataGridView.RowHeadersVisible = False
        Me.CustomersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomersDataGridView.Size = New System.Drawing.Size(436, 330)
        Me.CustomersDataGridView.TabIndex = 0
        '
        'ColumnCustomerNo
        '
        Me.ColumnCustomerNo.DataPropertyName = "CustomerNo"
        Me.ColumnCustomerNo.HeaderText = "Number"
        Me.ColumnCustomerNo.Name = "ColumnCustomerNo"
        Me.ColumnCustomerNo.Width = 70
        '
        'ColumnCompanyName
        '
        Me.ColumnCompanyName.DataPropertyName = "CompanyName"
        Me.ColumnCompanyName.HeaderText = "Customer"
        Me.ColumnCompanyName.Name = "ColumnCompanyName"
        Me.ColumnCompanyName.Width = 160
        '
        'ColumnFamilyName
        '
        Me.ColumnFamilyName.DataPropertyName = "FamilyName"
        Me.ColumnFamilyName.HeaderText = "Family name"
        Me.ColumnFamilyName.Name = "ColumnFamilyName"
        Me.ColumnFamilyName.Width = 120
        '
        'ColumnCity
        '
        Me.ColumnCity.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnCity.DataPropertyName = "City"
        Me.ColumnCity.HeaderText = "City"
        Me.ColumnCity.Name = "ColumnCity"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(262, 352)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(90, 25)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "Show"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(358, 352)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(90, 25)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "Close"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'DialogSelectLSCustomer
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(460, 389)
        Me.Controls.Add(Me.CustomersDataGridView)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogSelectLSCustomer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Delivery notes by customer"
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StoreDataSetCustomers As MyBusiness.StoreDataSetCustomers
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As MyBusiness.StoreDataSetCustomersTableAdapters.CustomersTableAdapter
    Friend WithEvents CustomersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnCustomerNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFamilyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
