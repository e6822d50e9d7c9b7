<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportCustomers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportCustomers))
        Dim ReportDataSource As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreDataSetCustomers = New MyBusiness.StoreDataSetCustomers()
        Me.ReportViewerCustomers = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.CustomersTableAdapter = New MyBusiness.StoreDataSetCustomersTableAdapters.CustomersTableAdapter()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.StoreDataSetCustomers
        '
        'StoreDataSetCustomers
        '
        Me.StoreDataSetCustomers.DataSetName = "StoreDataSetCustomers"
        Me.StoreDataSetCustomers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewerCustomers
        '
        Me.ReportViewerCustomers.AccessibleDescription = Nothing
        Me.ReportViewerCustomers.AccessibleName = Nothing
        resources.ApplyResources(Me.ReportViewerCustomers, "ReportViewerCustomers")
        Me.ReportViewerCustomers.BackgroundImage = Nothing
        Me.ReportViewerCustomers.Font = Nothing
        ReportDataSource.Name = "StoreDataSetCustomers_Customers"
        ReportDataSource.Value = Me.CustomersBindingSource
        Me.ReportViewerCustomers.LocalReport.DataSources.Add(ReportDataSource)
        Me.ReportViewerCustomers.LocalReport.ReportEmbeddedResource = "MyBusiness.Customers_A4EN.rdlc"
        Me.ReportViewerCustomers.Name = "ReportViewerCustomers"
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'FormReportCustomers
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ReportViewerCustomers)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "ReportCustomersPosition", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Location = My.MySettings.Default.ReportCustomersPosition
        Me.Name = "FormReportCustomers"
        Me.ShowIcon = False
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreDataSetCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewerCustomers As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoreDataSetCustomers As MyBusiness.StoreDataSetCustomers
    Friend WithEvents CustomersTableAdapter As MyBusiness.StoreDataSetCustomersTableAdapters.CustomersTableAdapter
End Class
