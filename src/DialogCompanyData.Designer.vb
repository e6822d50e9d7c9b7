<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogCompanyData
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
        Me.StoreDataSetCompany = New MyBusiness.StoreDataSetCompany
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New MyBusiness.StoreDataSetCompanyTableAdapters.CompanyTableAdapter
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageHeader = New System.Windows.Forms.TabPage
        Me.LabelCompName1 = New System.Windows.Forms.Label
        Me.TextBoxCompName1 = New System.Windows.Forms.TextBox
        Me.LabelCompName2 = New System.Windows.Forms.Label
        Me.TextBoxCompName2 = New System.Windows.Forms.TextBox
        Me.LabelAddress1 = New System.Windows.Forms.Label
        Me.TextBoxAddress1 = New System.Windows.Forms.TextBox
        Me.LabelAddress2 = New System.Windows.Forms.Label
        Me.TextBoxAddress2 = New System.Windows.Forms.TextBox
        Me.LabelCity = New System.Windows.Forms.Label
        Me.TextBoxCity = New System.Windows.Forms.TextBox
        Me.LabelCountry = New System.Windows.Forms.Label
        Me.TextBoxCountry = New System.Windows.Forms.TextBox
        Me.LabelPhone1 = New System.Windows.Forms.Label
        Me.TextBoxPhone1 = New System.Windows.Forms.TextBox
        Me.LabelFax = New System.Windows.Forms.Label
        Me.TextBoxFax = New System.Windows.Forms.TextBox
        Me.LabelEMail1 = New System.Windows.Forms.Label
        Me.TextBoxEMail1 = New System.Windows.Forms.TextBox
        Me.LabelInternet1 = New System.Windows.Forms.Label
        Me.TextBoxInternet1 = New System.Windows.Forms.TextBox
        Me.LabelTaxID = New System.Windows.Forms.Label
        Me.TextBoxTaxID = New System.Windows.Forms.TextBox
        Me.LabelLogo1 = New System.Windows.Forms.Label
        Me.TextBoxLogo1 = New System.Windows.Forms.TextBox
        Me.TabPageSender = New System.Windows.Forms.TabPage
        Me.LabelSender = New System.Windows.Forms.Label
        Me.TextBoxSender = New System.Windows.Forms.TextBox
        Me.TabPageFooter = New System.Windows.Forms.TabPage
        Me.LabelFooter1 = New System.Windows.Forms.Label
        Me.TextBoxFooter1 = New System.Windows.Forms.TextBox
        Me.LabelFooter2 = New System.Windows.Forms.Label
        Me.TextBoxFooter2 = New System.Windows.Forms.TextBox
        Me.LabelFooter3 = New System.Windows.Forms.Label
        Me.TextBoxFooter3 = New System.Windows.Forms.TextBox
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        CType(Me.StoreDataSetCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageHeader.SuspendLayout()
        Me.TabPageSender.SuspendLayout()
        Me.TabPageFooter.SuspendLayout()
        Me.SuspendLayout()
        '
        'StoreDataSetCompany
        '
        Me.StoreDataSetCompany.DataSetName = "StoreDataSetCompany"
        Me.StoreDataSetCompany.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.StoreDataSetCompany
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageHeader)
        Me.TabControl1.Controls.Add(Me.TabPageSender)
        Me.TabControl1.Controls.Add(Me.TabPageFooter)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(460, 370)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageHeader
        '
        Me.TabPageHeader.Controls.Add(Me.LabelCompName1)
        Me.TabPageHeader.Controls.Add(Me.TextBoxCompName1)
        Me.TabPageHeader.Controls.Add(Me.LabelCompName2)
        Me.TabPageHeader.Controls.Add(Me.TextBoxCompName2)
        Me.TabPageHeader.Controls.Add(Me.LabelAddress1)
        Me.TabPageHeader.Controls.Add(Me.TextBoxAddress1)
        Me.TabPageHeader.Controls.Add(Me.LabelAddress2)
        Me.TabPageHeader.Controls.Add(Me.TextBoxAddress2)
        Me.TabPageHeader.Controls.Add(Me.LabelCity)
        Me.TabPageHeader.Controls.Add(Me.TextBoxCity)
        Me.TabPageHeader.Controls.Add(Me.LabelCountry)
        Me.TabPageHeader.Controls.Add(Me.TextBoxCountry)
        Me.TabPageHeader.Controls.Add(Me.LabelPhone1)
        Me.TabPageHeader.Controls.Add(Me.TextBoxPhone1)
        Me.TabPageHeader.Controls.Add(Me.LabelFax)
        Me.TabPageHeader.Controls.Add(Me.TextBoxFax)
        Me.TabPageHeader.Controls.Add(Me.LabelEMail1)
        Me.TabPageHeader.Controls.Add(Me.TextBoxEMail1)
        Me.TabPageHeader.Controls.Add(Me.LabelInternet1)
        Me.TabPageHeader.Controls.Add(Me.TextBoxInternet1)
        Me.TabPageHeader.Controls.Add(Me.LabelTaxID)
        Me.TabPageHeader.Controls.Add(Me.TextBoxTaxID)
        Me.TabPageHeader.Controls.Add(Me.LabelLogo1)
        Me.TabPageHeader.Controls.Add(Me.TextBoxLogo1)
        Me.TabPageHeader.Name = "TabPageHeader"
        Me.TabPageHeader.Text = "Header"
        Me.TabPageHeader.UseVisualStyleBackColor = True
        '
        'LabelCompName1
        '
        Me.LabelCompName1.AutoSize = True
        Me.LabelCompName1.Location = New System.Drawing.Point(8, 15)
        Me.LabelCompName1.Name = "LabelCompName1"
        Me.LabelCompName1.Text = "Company name:"
        '
        'TextBoxCompName1
        '
        Me.TextBoxCompName1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "CompName1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxCompName1.Location = New System.Drawing.Point(190, 12)
        Me.TextBoxCompName1.Name = "TextBoxCompName1"
        Me.TextBoxCompName1.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxCompName1.TabIndex = 0
        '
        'LabelCompName2
        '
        Me.LabelCompName2.AutoSize = True
        Me.LabelCompName2.Location = New System.Drawing.Point(8, 43)
        Me.LabelCompName2.Name = "LabelCompName2"
        Me.LabelCompName2.Text = "Company name 2:"
        '
        'TextBoxCompName2
        '
        Me.TextBoxCompName2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "CompName2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxCompName2.Location = New System.Drawing.Point(190, 40)
        Me.TextBoxCompName2.Name = "TextBoxCompName2"
        Me.TextBoxCompName2.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxCompName2.TabIndex = 1
        '
        'LabelAddress1
        '
        Me.LabelAddress1.AutoSize = True
        Me.LabelAddress1.Location = New System.Drawing.Point(8, 71)
        Me.LabelAddress1.Name = "LabelAddress1"
        Me.LabelAddress1.Text = "Address:"
        '
        'TextBoxAddress1
        '
        Me.TextBoxAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Address1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAddress1.Location = New System.Drawing.Point(190, 68)
        Me.TextBoxAddress1.Name = "TextBoxAddress1"
        Me.TextBoxAddress1.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxAddress1.TabIndex = 2
        '
        'LabelAddress2
        '
        Me.LabelAddress2.AutoSize = True
        Me.LabelAddress2.Location = New System.Drawing.Point(8, 99)
        Me.LabelAddress2.Name = "LabelAddress2"
        Me.LabelAddress2.Text = "Address 2:"
        '
        'TextBoxAddress2
        '
        Me.TextBoxAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Address2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAddress2.Location = New System.Drawing.Point(190, 96)
        Me.TextBoxAddress2.Name = "TextBoxAddress2"
        Me.TextBoxAddress2.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxAddress2.TabIndex = 3
        '
        'LabelCity
        '
        Me.LabelCity.AutoSize = True
        Me.LabelCity.Location = New System.Drawing.Point(8, 127)
        Me.LabelCity.Name = "LabelCity"
        Me.LabelCity.Text = "City:"
        '
        'TextBoxCity
        '
        Me.TextBoxCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "City", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxCity.Location = New System.Drawing.Point(190, 124)
        Me.TextBoxCity.Name = "TextBoxCity"
        Me.TextBoxCity.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxCity.TabIndex = 4
        '
        'LabelCountry
        '
        Me.LabelCountry.AutoSize = True
        Me.LabelCountry.Location = New System.Drawing.Point(8, 155)
        Me.LabelCountry.Name = "LabelCountry"
        Me.LabelCountry.Text = "Country:"
        '
        'TextBoxCountry
        '
        Me.TextBoxCountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Country", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxCountry.Location = New System.Drawing.Point(190, 152)
        Me.TextBoxCountry.Name = "TextBoxCountry"
        Me.TextBoxCountry.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxCountry.TabIndex = 5
        '
        'LabelPhone1
        '
        Me.LabelPhone1.AutoSize = True
        Me.LabelPhone1.Location = New System.Drawing.Point(8, 183)
        Me.LabelPhone1.Name = "LabelPhone1"
        Me.LabelPhone1.Text = "Phone:"
        '
        'TextBoxPhone1
        '
        Me.TextBoxPhone1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Phone1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxPhone1.Location = New System.Drawing.Point(190, 180)
        Me.TextBoxPhone1.Name = "TextBoxPhone1"
        Me.TextBoxPhone1.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxPhone1.TabIndex = 6
        '
        'LabelFax
        '
        Me.LabelFax.AutoSize = True
        Me.LabelFax.Location = New System.Drawing.Point(8, 211)
        Me.LabelFax.Name = "LabelFax"
        Me.LabelFax.Text = "Fax:"
        '
        'TextBoxFax
        '
        Me.TextBoxFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Fax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFax.Location = New System.Drawing.Point(190, 208)
        Me.TextBoxFax.Name = "TextBoxFax"
        Me.TextBoxFax.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxFax.TabIndex = 7
        '
        'LabelEMail1
        '
        Me.LabelEMail1.AutoSize = True
        Me.LabelEMail1.Location = New System.Drawing.Point(8, 239)
        Me.LabelEMail1.Name = "LabelEMail1"
        Me.LabelEMail1.Text = "E-mail:"
        '
        'TextBoxEMail1
        '
        Me.TextBoxEMail1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "EMail1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxEMail1.Location = New System.Drawing.Point(190, 236)
        Me.TextBoxEMail1.Name = "TextBoxEMail1"
        Me.TextBoxEMail1.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxEMail1.TabIndex = 8
        '
        'LabelInternet1
        '
        Me.LabelInternet1.AutoSize = True
        Me.LabelInternet1.Location = New System.Drawing.Point(8, 267)
        Me.LabelInternet1.Name = "LabelInternet1"
        Me.LabelInternet1.Text = "Internet:"
        '
        'TextBoxInternet1
        '
        Me.TextBoxInternet1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Internet1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxInternet1.Location = New System.Drawing.Point(190, 264)
        Me.TextBoxInternet1.Name = "TextBoxInternet1"
        Me.TextBoxInternet1.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxInternet1.TabIndex = 9
        '
        'LabelTaxID
        '
        Me.LabelTaxID.AutoSize = True
        Me.LabelTaxID.Location = New System.Drawing.Point(8, 295)
        Me.LabelTaxID.Name = "LabelTaxID"
        Me.LabelTaxID.Text = "Tax ID:"
        '
        'TextBoxTaxID
        '
        Me.TextBoxTaxID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "TaxID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxTaxID.Location = New System.Drawing.Point(190, 292)
        Me.TextBoxTaxID.Name = "TextBoxTaxID"
        Me.TextBoxTaxID.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxTaxID.TabIndex = 10
        '
        'LabelLogo1
        '
        Me.LabelLogo1.AutoSize = True
        Me.LabelLogo1.Location = New System.Drawing.Point(8, 323)
        Me.LabelLogo1.Name = "LabelLogo1"
        Me.LabelLogo1.Text = "Logo (file in the image folder):"
        '
        'TextBoxLogo1
        '
        Me.TextBoxLogo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Logo1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxLogo1.Location = New System.Drawing.Point(190, 320)
        Me.TextBoxLogo1.Name = "TextBoxLogo1"
        Me.TextBoxLogo1.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxLogo1.TabIndex = 11
        '
        'TabPageSender
        '
        Me.TabPageSender.Controls.Add(Me.LabelSender)
        Me.TabPageSender.Controls.Add(Me.TextBoxSender)
        Me.TabPageSender.Name = "TabPageSender"
        Me.TabPageSender.Text = "Sender"
        Me.TabPageSender.UseVisualStyleBackColor = True
        '
        'LabelSender
        '
        Me.LabelSender.AutoSize = True
        Me.LabelSender.Location = New System.Drawing.Point(8, 15)
        Me.LabelSender.Name = "LabelSender"
        Me.LabelSender.Text = "Sender line:"
        '
        'TextBoxSender
        '
        Me.TextBoxSender.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Sender", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSender.Location = New System.Drawing.Point(190, 12)
        Me.TextBoxSender.Name = "TextBoxSender"
        Me.TextBoxSender.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxSender.TabIndex = 0
        '
        'TabPageFooter
        '
        Me.TabPageFooter.Controls.Add(Me.LabelFooter1)
        Me.TabPageFooter.Controls.Add(Me.TextBoxFooter1)
        Me.TabPageFooter.Controls.Add(Me.LabelFooter2)
        Me.TabPageFooter.Controls.Add(Me.TextBoxFooter2)
        Me.TabPageFooter.Controls.Add(Me.LabelFooter3)
        Me.TabPageFooter.Controls.Add(Me.TextBoxFooter3)
        Me.TabPageFooter.Name = "TabPageFooter"
        Me.TabPageFooter.Text = "Footer"
        Me.TabPageFooter.UseVisualStyleBackColor = True
        '
        'LabelFooter1
        '
        Me.LabelFooter1.AutoSize = True
        Me.LabelFooter1.Location = New System.Drawing.Point(8, 15)
        Me.LabelFooter1.Name = "LabelFooter1"
        Me.LabelFooter1.Text = "Footer line 1:"
        '
        'TextBoxFooter1
        '
        Me.TextBoxFooter1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Footer1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFooter1.Location = New System.Drawing.Point(190, 12)
        Me.TextBoxFooter1.Name = "TextBoxFooter1"
        Me.TextBoxFooter1.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxFooter1.TabIndex = 0
        '
        'LabelFooter2
        '
        Me.LabelFooter2.AutoSize = True
        Me.LabelFooter2.Location = New System.Drawing.Point(8, 43)
        Me.LabelFooter2.Name = "LabelFooter2"
        Me.LabelFooter2.Text = "Footer line 2:"
        '
        'TextBoxFooter2
        '
        Me.TextBoxFooter2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Footer2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFooter2.Location = New System.Drawing.Point(190, 40)
        Me.TextBoxFooter2.Name = "TextBoxFooter2"
        Me.TextBoxFooter2.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxFooter2.TabIndex = 1
        '
        'LabelFooter3
        '
        Me.LabelFooter3.AutoSize = True
        Me.LabelFooter3.Location = New System.Drawing.Point(8, 71)
        Me.LabelFooter3.Name = "LabelFooter3"
        Me.LabelFooter3.Text = "Footer line 3:"
        '
        'TextBoxFooter3
        '
        Me.TextBoxFooter3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Footer3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFooter3.Location = New System.Drawing.Point(190, 68)
        Me.TextBoxFooter3.Name = "TextBoxFooter3"
        Me.TextBoxFooter3.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxFooter3.TabIndex = 2
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(316, 392)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(397, 392)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'DialogCompanyData
        '
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(484, 427)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogCompanyData"
        Me.ShowInTaskbar = False
        Me.Text = "Company data"
        CType(Me.StoreDataSetCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageHeader.ResumeLayout(False)
        Me.TabPageHeader.PerformLayout()
        Me.TabPageSender.ResumeLayout(False)
        Me.TabPageSender.PerformLayout()
        Me.TabPageFooter.ResumeLayout(False)
        Me.TabPageFooter.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StoreDataSetCompany As MyBusiness.StoreDataSetCompany
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As MyBusiness.StoreDataSetCompanyTableAdapters.CompanyTableAdapter
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageHeader As System.Windows.Forms.TabPage
    Friend WithEvents LabelCompName1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCompName1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelCompName2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCompName2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAddress1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAddress2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelCity As System.Windows.Forms.Label
    Friend WithEvents TextBoxCity As System.Windows.Forms.TextBox
    Friend WithEvents LabelCountry As System.Windows.Forms.Label
    Friend WithEvents TextBoxCountry As System.Windows.Forms.TextBox
    Friend WithEvents LabelPhone1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPhone1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFax As System.Windows.Forms.Label
    Friend WithEvents TextBoxFax As System.Windows.Forms.TextBox
    Friend WithEvents LabelEMail1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEMail1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelInternet1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxInternet1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelTaxID As System.Windows.Forms.Label
    Friend WithEvents TextBoxTaxID As System.Windows.Forms.TextBox
    Friend WithEvents LabelLogo1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLogo1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPageSender As System.Windows.Forms.TabPage
    Friend WithEvents LabelSender As System.Windows.Forms.Label
    Friend WithEvents TextBoxSender As System.Windows.Forms.TextBox
    Friend WithEvents TabPageFooter As System.Windows.Forms.TabPage
    Friend WithEvents LabelFooter1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFooter1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFooter2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFooter2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFooter3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFooter3 As System.Windows.Forms.TextBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
