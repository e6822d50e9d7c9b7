Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportOffert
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportOffert))
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.InvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetInvoiceDetails = New MyBusiness.StoreDataSetInvoiceDetails
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetCompany = New MyBusiness.StoreDataSetCompany
        Me.OffertDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Store_OffertDetails = New MyBusiness.DataSet_Store_OffertDetails
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonPrintLayout = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonPrintOffert = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.LabelStatus = New System.Windows.Forms.ToolStripLabel
        Me.LabelSaved = New System.Windows.Forms.ToolStripLabel
        Me.ReportViewerOffert = New Microsoft.Reporting.WinForms.ReportViewer
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnectionInvoices = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommandInvoices = New System.Data.OleDb.OleDbCommand
        Me.OffertDetailsTableAdapter = New MyBusiness.DataSet_Store_OffertDetailsTableAdapters.OffertDetailsTableAdapter
        Me.CompanyTableAdapter = New MyBusiness.StoreDataSetCompanyTableAdapters.CompanyTableAdapter
        Me.InvoiceDetailsTableAdapter = New MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.InvoiceDetailsTableAdapter
        CType(Me.InvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetInvoiceDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffertDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Store_OffertDetails, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'OffertDetailsBindingSource
        '
        Me.OffertDetailsBindingSource.DataMember = "OffertDetails"
        Me.OffertDetailsBindingSource.DataSource = Me.DataSet_Store_OffertDetails
        '
        'DataSet_Store_OffertDetails
        '
        Me.DataSet_Store_OffertDetails.DataSetName = "DataSet_Store_OffertDetails"
        Me.DataSet_Store_OffertDetails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = Global.MyBusiness.My.Resources.Resources.silverbar
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ButtonPrintLayout, Me.ToolStripSeparator2, Me.ButtonSave, Me.ToolStripSeparator3, Me.ButtonPrintOffert, Me.ToolStripSeparator5, Me.ButtonClose, Me.ToolStripSeparator4, Me.LabelStatus, Me.LabelSaved})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ButtonPrintLayout
        '
        Me.ButtonPrintLayout.AccessibleDescription = Nothing
        Me.ButtonPrintLayout.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPrintLayout, "ButtonPrintLayout")
        Me.ButtonPrintLayout.BackgroundImage = Nothing
        Me.ButtonPrintLayout.CheckOnClick = True
        Me.ButtonPrintLayout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ButtonPrintLayout.Name = "ButtonPrintLayout"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ButtonSave
        '
        Me.ButtonSave.AccessibleDescription = Nothing
        Me.ButtonSave.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.BackgroundImage = Nothing
        Me.ButtonSave.Image = Global.MyBusiness.My.Resources.Resources.Save1632ico
        Me.ButtonSave.Name = "ButtonSave"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'ButtonPrintOffert
        '
        Me.ButtonPrintOffert.AccessibleDescription = Nothing
        Me.ButtonPrintOffert.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPrintOffert, "ButtonPrintOffert")
        Me.ButtonPrintOffert.BackgroundImage = Nothing
        Me.ButtonPrintOffert.Image = Global.MyBusiness.My.Resources.Resources.PrintHS
        Me.ButtonPrintOffert.Name = "ButtonPrintOffert"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AccessibleDescription = Nothing
        Me.ToolStripSeparator5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'ButtonClose
        '
        Me.ButtonClose.AccessibleDescription = Nothing
        Me.ButtonClose.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.BackgroundImage = Nothing
        Me.ButtonClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ButtonClose.Name = "ButtonClose"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AccessibleDescription = Nothing
        Me.ToolStripSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'LabelStatus
        '
        Me.LabelStatus.AccessibleDescription = Nothing
        Me.LabelStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelStatus, "LabelStatus")
        Me.LabelStatus.BackgroundImage = Nothing
        Me.LabelStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LabelStatus.Name = "LabelStatus"
        '
        'LabelSaved
        '
        Me.LabelSaved.AccessibleDescription = Nothing
        Me.LabelSaved.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelSaved, "LabelSaved")
        Me.LabelSaved.BackgroundImage = Nothing
        Me.LabelSaved.ForeColor = System.Drawing.Color.Olive
        Me.LabelSaved.Name = "LabelSaved"
        Me.LabelSaved.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        '
        'ReportViewerOffert
        '
        Me.ReportViewerOffert.AccessibleDescription = Nothing
        Me.ReportViewerOffert.AccessibleName = Nothing
        resources.ApplyResources(Me.ReportViewerOffert, "ReportViewerOffert")
        Me.ReportViewerOffert.BackgroundImage = Nothing
        Me.ReportViewerOffert.Font = Nothing
        ReportDataSource6.Name = "StoreDataSetInvoiceDetails_InvoiceDetails"
        ReportDataSource6.Value = Me.InvoiceDetailsBindingSource
        ReportDataSource7.Name = "StoreDataSetCompany_Company"
        ReportDataSource7.Value = Me.CompanyBindingSource
        ReportDataSource8.Name = "DataSet_Store_OffertDetails_OffertDetails"
        ReportDataSource8.Value = Me.OffertDetailsBindingSource
        Me.ReportViewerOffert.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewerOffert.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewerOffert.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewerOffert.LocalReport.EnableExternalImages = True
        Me.ReportViewerOffert.LocalReport.ReportEmbeddedResource = "MyBusiness.Offert_A4EN.rdlc"
        Me.ReportViewerOffert.Name = "ReportViewerOffert"
        '
        'OleDbConnection1
        '
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnectionInvoices
        '
        '
        'OleDbCommandInvoices
        '
        Me.OleDbCommandInvoices.Connection = Me.OleDbConnectionInvoices
        '
        'OffertDetailsTableAdapter
        '
        Me.OffertDetailsTableAdapter.ClearBeforeFill = True
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'InvoiceDetailsTableAdapter
        '
        Me.InvoiceDetailsTableAdapter.ClearBeforeFill = True
        '
        'FormReportOffert
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ReportViewerOffert)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "FormReportOffert"
        Me.ShowIcon = False
        CType(Me.InvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetInvoiceDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffertDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Store_OffertDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonPrintLayout As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonPrintOffert As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LabelSaved As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ReportViewerOffert As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnectionInvoices As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommandInvoices As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataSet_Store_OffertDetails As MyBusiness.DataSet_Store_OffertDetails
    Friend WithEvents OffertDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OffertDetailsTableAdapter As MyBusiness.DataSet_Store_OffertDetailsTableAdapters.OffertDetailsTableAdapter
    Friend WithEvents StoreDataSetCompany As MyBusiness.StoreDataSetCompany
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As MyBusiness.StoreDataSetCompanyTableAdapters.CompanyTableAdapter
    Friend WithEvents InvoiceDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoreDataSetInvoiceDetails As MyBusiness.StoreDataSetInvoiceDetails
    Friend WithEvents InvoiceDetailsTableAdapter As MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.InvoiceDetailsTableAdapter
End Class
