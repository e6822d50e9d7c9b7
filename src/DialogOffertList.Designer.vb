<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogOffertList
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
        Me.DataSet_Business20XX_Offerte = New MyBusiness.DataSet_Business20XX_Offerte
        Me.OfferteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OfferteTableAdapter = New MyBusiness.DataSet_Business20XX_OfferteTableAdapters.OfferteTableAdapter
        Me.OfferteTableAdapterManager = New MyBusiness.DataSet_Business20XX_OfferteTableAdapters.TableAdapterManager
        Me.OfferteDataGridView = New System.Windows.Forms.DataGridView
        Me.strOffertNo = New System.Windows.Forms.DataGridViewLinkColumn
        Me.OffertDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertTotalNet = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffertTotalGross = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OfferAcceptedYN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DelNoteYN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strDelNoteNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoicedYN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.strInvoiceNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IssuedByCompUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.LabelNotOrdered = New System.Windows.Forms.Label
        Me.LabelOrdered = New System.Windows.Forms.Label
        Me.LabelDelNote = New System.Windows.Forms.Label
        Me.LabelInvoiced = New System.Windows.Forms.Label
        Me.ButtonReport = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        CType(Me.DataSet_Business20XX_Offerte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfferteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfferteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataSet_Business20XX_Offerte
        '
        Me.DataSet_Business20XX_Offerte.DataSetName = "DataSet_Business20XX_Offerte"
        Me.DataSet_Business20XX_Offerte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OfferteBindingSource
        '
        Me.OfferteBindingSource.DataMember = "Offerte"
        Me.OfferteBindingSource.DataSource = Me.DataSet_Business20XX_Offerte
        '
        'OfferteTableAdapter
        '
        Me.OfferteTableAdapter.ClearBeforeFill = True
        '
        'OfferteTableAdapterManager
        '
        Me.OfferteTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.OfferteTableAdapterManager.OfferteTableAdapter = Me.OfferteTableAdapter
        Me.OfferteTableAdapterManager.UpdateOrder = MyBusiness.DataSet_Business20XX_OfferteTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OfferteDataGridView
        '
        Me.OfferteDataGridView.AllowUserToAddRows = False
        Me.OfferteDataGridView.AllowUserToDeleteRows = False
        Me.OfferteDataGridView.AllowUserToResizeRows = False
        Me.OfferteDataGridView.AutoGenerateColumns = False
        Me.OfferteDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.OfferteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.strOffertNo, Me.OffertDate, Me.CustomerName, Me.CustomerNo, Me.OffertTotalNet, Me.OffertTotalGross, Me.OfferAcceptedYN, Me.DelNoteYN, Me.strDelNoteNo, Me.InvoicedYN, Me.strInvoiceNo, Me.IssuedByCompUser})
        Me.OfferteDataGridView.DataSource = Me.OfferteBindingSource
        Me.OfferteDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OfferteDataGridView.MultiSelect = False
        Me.OfferteDataGridView.Name = "OfferteDataGridView"
        Me.OfferteDataGridView.ReadOnly = True
        Me.OfferteDataGridView.RowHeadersVisible = False
        Me.OfferteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OfferteDataGridView.TabIndex = 0
        '
        'strOffertNo
        '
        Me.strOffertNo.DataPropertyName = "strOffertNo"
        Me.strOffertNo.HeaderText = "Number"
        Me.strOffertNo.Name = "strOffertNo"
        Me.strOffertNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.strOffertNo.Width = 110
        '
        'OffertDate
        '
        Me.OffertDate.DataPropertyName = "OffertDate"
        Me.OffertDate.HeaderText = "Date"
        Me.OffertDate.Name = "OffertDate"
        Me.OffertDate.Width = 80
        '
        'CustomerName
        '
        Me.CustomerName.DataPropertyName = "CustomerName"
        Me.CustomerName.HeaderText = "Customer"
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.Width = 150
        '
        'CustomerNo
        '
        Me.CustomerNo.DataPropertyName = "CustomerNo"
        Me.CustomerNo.HeaderText = "Customer no."
        Me.CustomerNo.Name = "CustomerNo"
        Me.CustomerNo.Width = 80
        '
        'OffertTotalNet
        '
        Me.OffertTotalNet.DataPropertyName = "OffertTotalNet"
        Me.OffertTotalNet.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.OffertTotalNet.DefaultCellStyle.Format = "N2"
        Me.OffertTotalNet.HeaderText = "Net"
        Me.OffertTotalNet.Name = "OffertTotalNet"
        Me.OffertTotalNet.Width = 85
        '
        'OffertTotalGross
        '
        Me.OffertTotalGross.DataPropertyName = "OffertTotalGross"
        Me.OffertTotalGross.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.OffertTotalGross.DefaultCellStyle.Format = "N2"
        Me.OffertTotalGross.HeaderText = "Gross"
        Me.OffertTotalGross.Name = "OffertTotalGross"
        Me.OffertTotalGross.Width = 85
        '
        'OfferAcceptedYN
        '
        Me.OfferAcceptedYN.DataPropertyName = "OfferAcceptedYN"
        Me.OfferAcceptedYN.HeaderText = "Ordered"
        Me.OfferAcceptedYN.Name = "OfferAcceptedYN"
        Me.OfferAcceptedYN.Width = 55
        '
        'DelNoteYN
        '
        Me.DelNoteYN.DataPropertyName = "DelNoteYN"
        Me.DelNoteYN.HeaderText = "Delivered"
        Me.DelNoteYN.Name = "DelNoteYN"
        Me.DelNoteYN.Width = 60
        '
        'strDelNoteNo
        '
        Me.strDelNoteNo.DataPropertyName = "strDelNoteNo"
        Me.strDelNoteNo.HeaderText = "Delivery note"
        Me.strDelNoteNo.Name = "strDelNoteNo"
        Me.strDelNoteNo.Width = 90
        '
        'InvoicedYN
        '
        Me.InvoicedYN.DataPropertyName = "InvoicedYN"
        Me.InvoicedYN.HeaderText = "Invoiced"
        Me.InvoicedYN.Name = "InvoicedYN"
        Me.InvoicedYN.Width = 55
        '
        'strInvoiceNo
        '
        Me.strInvoiceNo.DataPropertyName = "strInvoiceNo"
        Me.strInvoiceNo.HeaderText = "Invoice"
        Me.strInvoiceNo.Name = "strInvoiceNo"
        Me.strInvoiceNo.Width = 90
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
        Me.PanelBottom.Controls.Add(Me.LabelNotOrdered)
        Me.PanelBottom.Controls.Add(Me.LabelOrdered)
        Me.PanelBottom.Controls.Add(Me.LabelDelNote)
        Me.PanelBottom.Controls.Add(Me.LabelInvoiced)
        Me.PanelBottom.Controls.Add(Me.ButtonReport)
        Me.PanelBottom.Controls.Add(Me.ButtonClose)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(980, 44)
        '
        'LabelNotOrdered
        '
        Me.LabelNotOrdered.BackColor = My.MySettings.Default.ColorOffertNotOrdered
        Me.LabelNotOrdered.ForeColor = My.MySettings.Default.ColorOffertText
        Me.LabelNotOrdered.Location = New System.Drawing.Point(8, 12)
        Me.LabelNotOrdered.Name = "LabelNotOrdered"
        Me.LabelNotOrdered.Size = New System.Drawing.Size(90, 20)
        Me.LabelNotOrdered.Text = "Not ordered"
        Me.LabelNotOrdered.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelOrdered
        '
        Me.LabelOrdered.BackColor = My.MySettings.Default.ColorOffertOrdered
        Me.LabelOrdered.ForeColor = My.MySettings.Default.ColorOffertText
        Me.LabelOrdered.Location = New System.Drawing.Point(104, 12)
        Me.LabelOrdered.Name = "LabelOrdered"
        Me.LabelOrdered.Size = New System.Drawing.Size(90, 20)
        Me.LabelOrdered.Text = "Ordered"
        Me.LabelOrdered.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDelNote
        '
        Me.LabelDelNote.BackColor = My.MySettings.Default.ColorOffertDelNote
        Me.LabelDelNote.ForeColor = My.MySettings.Default.ColorOffertText
        Me.LabelDelNote.Location = New System.Drawing.Point(200, 12)
        Me.LabelDelNote.Name = "LabelDelNote"
        Me.LabelDelNote.Size = New System.Drawing.Size(90, 20)
        Me.LabelDelNote.Text = "Delivery note"
        Me.LabelDelNote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInvoiced
        '
        Me.LabelInvoiced.BackColor = My.MySettings.Default.ColorOffertInvoiced
        Me.LabelInvoiced.ForeColor = My.MySettings.Default.ColorOffertText
        Me.LabelInvoiced.Location = New System.Drawing.Point(296, 12)
        Me.LabelInvoiced.Name = "LabelInvoiced"
        Me.LabelInvoiced.Size = New System.Drawing.Size(90, 20)
        Me.LabelInvoiced.Text = "Invoiced"
        Me.LabelInvoiced.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonReport
        '
        Me.ButtonReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReport.Location = New System.Drawing.Point(782, 10)
        Me.ButtonReport.Name = "ButtonReport"
        Me.ButtonReport.Size = New System.Drawing.Size(90, 25)
        Me.ButtonReport.TabIndex = 1
        Me.ButtonReport.Text = "Report"
        Me.ButtonReport.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Location = New System.Drawing.Point(878, 10)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(90, 25)
        Me.ButtonClose.TabIndex = 2
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'DialogOffertList
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(980, 520)
        Me.Controls.Add(Me.OfferteDataGridView)
        Me.Controls.Add(Me.PanelBottom)
        Me.MinimizeBox = False
        Me.Name = "DialogOffertList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Offers"
        CType(Me.DataSet_Business20XX_Offerte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfferteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfferteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet_Business20XX_Offerte As MyBusiness.DataSet_Business20XX_Offerte
    Friend WithEvents OfferteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OfferteTableAdapter As MyBusiness.DataSet_Business20XX_OfferteTableAdapters.OfferteTableAdapter
    Friend WithEvents OfferteTableAdapterManager As MyBusiness.DataSet_Business20XX_OfferteTableAdapters.TableAdapterManager
    Friend WithEvents OfferteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents strOffertNo As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents OffertDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OffertTotalNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OffertTotalGross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OfferAcceptedYN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DelNoteYN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents strDelNoteNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoicedYN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents strInvoiceNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssuedByCompUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents LabelNotOrdered As System.Windows.Forms.Label
    Friend WithEvents LabelOrdered As System.Windows.Forms.Label
    Friend WithEvents LabelDelNote As System.Windows.Forms.Label
    Friend WithEvents LabelInvoiced As System.Windows.Forms.Label
    Friend WithEvents ButtonReport As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
