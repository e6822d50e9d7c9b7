<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportDeliveryNote
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportDeliveryNote))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.InvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetInvoiceDetails = New MyBusiness.StoreDataSetInvoiceDetails()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetCompany = New MyBusiness.StoreDataSetCompany()
        Me.DelNoteDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Store_DelNoteDetails = New MyBusiness.DataSet_Store_DelNoteDetails()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonPrintLayout = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonPDF = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonPrintNote = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelStatus = New System.Windows.Forms.ToolStripLabel()
        Me.LabelSaved = New System.Windows.Forms.ToolStripLabel()
        Me.ReportViewerLieferschein = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommandInvoices = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnectionInvoices = New System.Data.OleDb.OleDbConnection()
        Me.CompanyTableAdapter = New MyBusiness.StoreDataSetCompanyTableAdapters.CompanyTableAdapter()
        Me.DelNoteDetailsTableAdapter = New MyBusiness.DataSet_Store_DelNoteDetailsTableAdapters.DelNoteDetailsTableAdapter()
        Me.InvoiceDetailsTableAdapter = New MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.InvoiceDetailsTableAdapter()
        CType(Me.InvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetInvoiceDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelNoteDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Store_DelNoteDetails, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DelNoteDetailsBindingSource
        '
        Me.DelNoteDetailsBindingSource.DataMember = "DelNoteDetails"
        Me.DelNoteDetailsBindingSource.DataSource = Me.DataSet_Store_DelNoteDetails
        '
        'DataSet_Store_DelNoteDetails
        '
        Me.DataSet_Store_DelNoteDetails.DataSetName = "DataSet_Store_DelNoteDetails"
        Me.DataSet_Store_DelNoteDetails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ButtonPrintLayout, Me.ToolStripSeparator2, Me.ButtonPDF, Me.ToolStripSeparator3, Me.ButtonPrintNote, Me.ToolStripSeparator5, Me.ButtonClose, Me.ToolStripSeparator4, Me.LabelStatus, Me.LabelSaved})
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
        'ButtonPDF
        '
        Me.ButtonPDF.AccessibleDescription = Nothing
        Me.ButtonPDF.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPDF, "ButtonPDF")
        Me.ButtonPDF.BackgroundImage = Nothing
        Me.ButtonPDF.Image = My.Resources.Resources.Save1632ico
        Me.ButtonPDF.Name = "ButtonPDF"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'ButtonPrintNote
        '
        Me.ButtonPrintNote.AccessibleDescription = Nothing
        Me.ButtonPrintNote.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPrintNote, "ButtonPrintNote")
        Me.ButtonPrintNote.BackgroundImage = Nothing
        Me.ButtonPrintNote.Image = My.Resources.Resources.PrintHS
        Me.ButtonPrintNote.Name = "ButtonPrintNote"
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
        'ReportViewerLieferschein
        '
        Me.ReportViewerLieferschein.AccessibleDescription = Nothing
        Me.ReportViewerLieferschein.AccessibleName = Nothing
        resources.ApplyResources(Me.ReportViewerLieferschein, "ReportViewerLieferschein")
        Me.ReportViewerLieferschein.BackgroundImage = Nothing
        Me.ReportViewerLieferschein.Font = Nothing
        ReportDataSource1.Name = "StoreDataSetInvoiceDetails_InvoiceDetails"
        ReportDataSource1.Value = Me.InvoiceDetailsBindingSource
        ReportDataSource2.Name = "StoreDataSetCompany_Company"
        ReportDataSource2.Value = Me.CompanyBindingSource
        ReportDataSource3.Name = "DataSet_Store_DelNoteDetails_DelNoteDetails"
        ReportDataSource3.Value = Me.DelNoteDetailsBindingSource
        Me.ReportViewerLieferschein.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewerLieferschein.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewerLieferschein.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewerLieferschein.LocalReport.EnableExternalImages = True
        Me.ReportViewerLieferschein.LocalReport.ReportEmbeddedResource = "MyBusiness.Lieferschein_A4DE.rdlc"
        Me.ReportViewerLieferschein.Name = "ReportViewerLieferschein"
        Me.ReportViewerLieferschein.ShowDocumentMapButton = False
        Me.ReportViewerLieferschein.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        '
        'OleDbCommandInvoices
        '
        Me.OleDbCommandInvoices.Connection = Me.OleDbConnectionInvoices
        '
        'OleDbConnectionInvoices
        '
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'DelNoteDetailsTableAdapter
        '
        Me.DelNoteDetailsTableAdapter.ClearBeforeFill = True
        '
        'InvoiceDetailsTableAdapter
        '
        Me.InvoiceDetailsTableAdapter.ClearBeforeFill = True
        '
        'FormReportDeliveryNote
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ReportViewerLieferschein)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "FormReportDeliveryNote"
        Me.ShowIcon = False
        CType(Me.InvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetInvoiceDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelNoteDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Store_DelNoteDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonPrintLayout As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonPDF As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonPrintNote As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LabelSaved As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ReportViewerLieferschein As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents StoreDataSetCompany As MyBusiness.StoreDataSetCompany
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As MyBusiness.StoreDataSetCompanyTableAdapters.CompanyTableAdapter
    Friend WithEvents OleDbCommandInvoices As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnectionInvoices As System.Data.OleDb.OleDbConnection
    Friend WithEvents DataSet_Store_DelNoteDetails As MyBusiness.DataSet_Store_DelNoteDetails
    Friend WithEvents DelNoteDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DelNoteDetailsTableAdapter As MyBusiness.DataSet_Store_DelNoteDetailsTableAdapters.DelNoteDetailsTableAdapter
    Friend WithEvents InvoiceDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoreDataSetInvoiceDetails As MyBusiness.StoreDataSetInvoiceDetails
    Friend WithEvents InvoiceDetailsTableAdapter As MyBusiness.StoreDataSetInvoiceDetailsTableAdapters.InvoiceDetailsTableAdapter
End Class
