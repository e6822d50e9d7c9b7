<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportProducts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportProducts))
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetProducts = New MyBusiness.StoreDataSetProducts()
        Me.ReportViewerProducts = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ProductsTableAdapter = New MyBusiness.StoreDataSetProductsTableAdapters.ProductsTableAdapter()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.StoreDataSetProducts
        '
        'StoreDataSetProducts
        '
        Me.StoreDataSetProducts.DataSetName = "StoreDataSetProducts"
        Me.StoreDataSetProducts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewerProducts
        '
        resources.ApplyResources(Me.ReportViewerProducts, "ReportViewerProducts")
        ReportDataSource6.Name = "StoreDataSetProducts_Products"
        ReportDataSource6.Value = Me.ProductsBindingSource
        Me.ReportViewerProducts.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewerProducts.LocalReport.ReportEmbeddedResource = "MyBusiness.Products.rdlc"
        Me.ReportViewerProducts.Name = "ReportViewerProducts"
        Me.ReportViewerProducts.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'FormReportProducts
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ReportViewerProducts)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "ReportProductsPosition", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Location = My.MySettings.Default.ReportProductsPosition
        Me.Name = "FormReportProducts"
        Me.ShowIcon = False
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewerProducts As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoreDataSetProducts As MyBusiness.StoreDataSetProducts
    Friend WithEvents ProductsTableAdapter As MyBusiness.StoreDataSetProductsTableAdapters.ProductsTableAdapter
End Class
