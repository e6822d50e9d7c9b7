<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportInvoice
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.InvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetInvoiceDetails = New MyBusiness.StoreDataSetInvoiceDetails()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetCompany = New MyBusiness.StoreDataSetCompany()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ButtonPrintLayout = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonPDF = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonPrintInvoice = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonClose = New System.Windows.Forms.ToolStripButton()
        Me.LabelSaved = New System.Windows.Forms.ToolStripLabel()
        Me.ReportViewerInvoice = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommandInvoices = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnectionInvoices = New System.Data.OleDb.OleDbConnection()
        Me.CompanyTableAdapter = New MyBusiness.StoreDataSetCompanyTableAdapters.CompanyTableAdapter()
        Me.InvoiceDetailsTableAdapter = New MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.InvoiceDetailsTableAdapter()
        CType(Me.InvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetInvoiceDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'InvoiceDetailsBindingSource
        '
        Me.InvoiceDetailsBindingSource.DataMember = "InvoiceDetails"
        Me.InvoiceDetailsBindingSource.DataSource = Me.StoreDataSetInvoiceDetails
        '
        'StoreDataSetInvoiceDetails
        '
        Me.StoreDataSetInvoiceDetails.DataSetName = "StoreDataSetInvoiceDetails"
        Me.StoreDataSetInvoiceDetails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.StoreDataSetCompany
        '
        'StoreDataSetCompany
        '
        Me.StoreDataSetCompany.DataSetName = "StoreDataSetCompany"
        Me.StoreDataSetCompany.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonPrintLayout, Me.ToolStripSeparator1, Me.ButtonPDF, Me.ToolStripSeparator2, Me.ButtonPrintInvoice, Me.ToolStripSeparator3, Me.ButtonClose, Me.LabelSaved})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(884, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'ButtonPrintLayout
        '
        Me.ButtonPrintLayout.CheckOnClick = True
        Me.ButtonPrintLayout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ButtonPrintLayout.Name = "ButtonPrintLayout"
        Me.ButtonPrintLayout.Text = "Print layout"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ButtonPDF
        '
        Me.ButtonPDF.Image = My.Resources.Resources.Save1632ico
        Me.ButtonPDF.Name = "ButtonPDF"
        Me.ButtonPDF.Text = "Save PDF"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ButtonPrintInvoice
        '
        Me.ButtonPrintInvoice.Image = My.Resources.Resources.PrintHS
        Me.ButtonPrintInvoice.Name = "ButtonPrintInvoice"
        Me.ButtonPrintInvoice.Text = "Print"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'ButtonClose
        '
        Me.ButtonClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Text = "Close"
        '
        'LabelSaved
        '
        Me.LabelSaved.ForeColor = System.Drawing.Color.Olive
        Me.LabelSaved.Name = "LabelSaved"
        Me.LabelSaved.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.LabelSaved.Text = "Saved"
        Me.LabelSaved.Visible = False
        '
        'ReportViewerInvoice
        '
        Me.ReportViewerInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "StoreDataSetInvoiceDetails_InvoiceDetails"
        ReportDataSource1.Value = Me.InvoiceDetailsBindingSource
        ReportDataSource2.Name = "StoreDataSetCompany_Company"
        ReportDataSource2.Value = Me.CompanyBindingSource
        Me.ReportViewerInvoice.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewerInvoice.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewerInvoice.LocalReport.EnableExternalImages = True
        Me.ReportViewerInvoice.Location = New System.Drawing.Point(0, 25)
        Me.ReportViewerInvoice.Name = "ReportViewerInvoice"
        Me.ReportViewerInvoice.ShowDocumentMapButton = False
        Me.ReportViewerInvoice.Size = New System.Drawing.Size(884, 636)
        Me.ReportViewerInvoice.TabIndex = 1
        Me.ReportViewerInvoice.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbCommandInvoices
        '
        Me.OleDbCommandInvoices.Connection = Me.OleDbConnectionInvoices
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'InvoiceDetailsTableAdapter
        '
        Me.InvoiceDetailsTableAdapter.ClearBeforeFill = True
        '
        'FormReportInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 661)
        Me.Controls.Add(Me.ReportViewerInvoice)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FormReportInvoice"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice"
        CType(Me.InvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetInvoiceDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ButtonPrintLayout As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonPDF As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonPrintInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents LabelSaved As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ReportViewerInvoice As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommandInvoices As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnectionInvoices As System.Data.OleDb.OleDbConnection
    Friend WithEvents StoreDataSetInvoiceDetails As MyBusiness.StoreDataSetInvoiceDetails
    Friend WithEvents InvoiceDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDetailsTableAdapter As MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.InvoiceDetailsTableAdapter
    Friend WithEvents StoreDataSetCompany As MyBusiness.StoreDataSetCompany
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As MyBusiness.StoreDataSetCompanyTableAdapters.CompanyTableAdapter
End Class
