<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportAngebotsListe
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.OfferteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Business20XX_Offerte = New MyBusiness.DataSet_Business20XX_Offerte
        Me.ReportViewerAngebotsliste = New Microsoft.Reporting.WinForms.ReportViewer
        Me.OfferteTableAdapter = New MyBusiness.DataSet_Business20XX_OfferteTableAdapters.OfferteTableAdapter
        CType(Me.OfferteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Business20XX_Offerte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OfferteBindingSource
        '
        Me.OfferteBindingSource.DataMember = "Offerte"
        Me.OfferteBindingSource.DataSource = Me.DataSet_Business20XX_Offerte
        '
        'DataSet_Business20XX_Offerte
        '
        Me.DataSet_Business20XX_Offerte.DataSetName = "DataSet_Business20XX_Offerte"
        Me.DataSet_Business20XX_Offerte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewerAngebotsliste
        '
        Me.ReportViewerAngebotsliste.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet_Business20XX_Offerte_Offerte"
        ReportDataSource1.Value = Me.OfferteBindingSource
        Me.ReportViewerAngebotsliste.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewerAngebotsliste.LocalReport.ReportEmbeddedResource = "MyBusiness.OffertList_A4DE.rdlc"
        Me.ReportViewerAngebotsliste.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerAngebotsliste.Name = "ReportViewerAngebotsliste"
        Me.ReportViewerAngebotsliste.Size = New System.Drawing.Size(884, 514)
        Me.ReportViewerAngebotsliste.TabIndex = 0
        '
        'OfferteTableAdapter
        '
        Me.OfferteTableAdapter.ClearBeforeFill = True
        '
        'FormReportAngebotsListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 514)
        Me.Controls.Add(Me.ReportViewerAngebotsliste)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", Global.MyBusiness.My.MySettings.Default, "OffertListReportLoc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Location = Global.MyBusiness.My.MySettings.Default.OffertListReportLoc
        Me.Name = "FormReportAngebotsListe"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Angebotsliste"
        CType(Me.OfferteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Business20XX_Offerte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewerAngebotsliste As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents OfferteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Business20XX_Offerte As MyBusiness.DataSet_Business20XX_Offerte
    Friend WithEvents OfferteTableAdapter As MyBusiness.DataSet_Business20XX_OfferteTableAdapters.OfferteTableAdapter
End Class
