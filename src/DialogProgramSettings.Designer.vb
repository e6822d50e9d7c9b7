<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogProgramSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogProgramSettings))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.GroupBoxBrowser = New System.Windows.Forms.GroupBox
        Me.LabelSearchEngine = New System.Windows.Forms.Label
        Me.TextBoxSearchEngine = New System.Windows.Forms.TextBox
        Me.LinkLabelAccountServer = New System.Windows.Forms.LinkLabel
        Me.RadioButtonIntBrowser = New System.Windows.Forms.RadioButton
        Me.RadioButtonUseInstBrowser = New System.Windows.Forms.RadioButton
        Me.TabControlColumns = New System.Windows.Forms.TabControl
        Me.Internet = New System.Windows.Forms.TabPage
        Me.GUI = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBoxArtCustInfoBox = New System.Windows.Forms.CheckBox
        Me.CheckBoxShowSigner = New System.Windows.Forms.CheckBox
        Me.LabelMyBusiness = New System.Windows.Forms.Label
        Me.LinkLabelMyHomepage = New System.Windows.Forms.LinkLabel
        Me.TextBoxMyHomePage = New System.Windows.Forms.TextBox
        Me.TextBoxMyBusiness = New System.Windows.Forms.TextBox
        Me.CheckBoxAccountServerButton = New System.Windows.Forms.CheckBox
        Me.Maintenance = New System.Windows.Forms.TabPage
        Me.GroupBoxDB = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonCompact = New System.Windows.Forms.Button
        Me.CheckBoxDBCompact = New System.Windows.Forms.CheckBox
        Me.GUIColumns = New System.Windows.Forms.TabPage
        Me.GroupBoxGUIColumns = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CheckBoxDGVCol = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBoxBrowser.SuspendLayout()
        Me.TabControlColumns.SuspendLayout()
        Me.Internet.SuspendLayout()
        Me.GUI.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Maintenance.SuspendLayout()
        Me.GroupBoxDB.SuspendLayout()
        Me.GUIColumns.SuspendLayout()
        Me.GroupBoxGUIColumns.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.OK_Button.Font = Nothing
        Me.OK_Button.Name = "OK_Button"
        Me.ToolTip1.SetToolTip(Me.OK_Button, resources.GetString("OK_Button.ToolTip"))
        '
        'GroupBoxBrowser
        '
        Me.GroupBoxBrowser.AccessibleDescription = Nothing
        Me.GroupBoxBrowser.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxBrowser, "GroupBoxBrowser")
        Me.GroupBoxBrowser.BackgroundImage = Nothing
        Me.GroupBoxBrowser.Controls.Add(Me.LabelSearchEngine)
        Me.GroupBoxBrowser.Controls.Add(Me.TextBoxSearchEngine)
        Me.GroupBoxBrowser.Controls.Add(Me.LinkLabelAccountServer)
        Me.GroupBoxBrowser.Controls.Add(Me.RadioButtonIntBrowser)
        Me.GroupBoxBrowser.Controls.Add(Me.RadioButtonUseInstBrowser)
        Me.GroupBoxBrowser.Font = Nothing
        Me.GroupBoxBrowser.Name = "GroupBoxBrowser"
        Me.GroupBoxBrowser.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxBrowser, resources.GetString("GroupBoxBrowser.ToolTip"))
        '
        'LabelSearchEngine
        '
        Me.LabelSearchEngine.AccessibleDescription = Nothing
        Me.LabelSearchEngine.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelSearchEngine, "LabelSearchEngine")
        Me.LabelSearchEngine.Font = Nothing
        Me.LabelSearchEngine.Name = "LabelSearchEngine"
        Me.ToolTip1.SetToolTip(Me.LabelSearchEngine, resources.GetString("LabelSearchEngine.ToolTip"))
        '
        'TextBoxSearchEngine
        '
        Me.TextBoxSearchEngine.AccessibleDescription = Nothing
        Me.TextBoxSearchEngine.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxSearchEngine, "TextBoxSearchEngine")
        Me.TextBoxSearchEngine.BackgroundImage = Nothing
        Me.TextBoxSearchEngine.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "GoogleAddress", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSearchEngine.Font = Nothing
        Me.TextBoxSearchEngine.Name = "TextBoxSearchEngine"
        Me.TextBoxSearchEngine.Text = My.MySettings.Default.GoogleAddress
        Me.ToolTip1.SetToolTip(Me.TextBoxSearchEngine, resources.GetString("TextBoxSearchEngine.ToolTip"))
        '
        'LinkLabelAccountServer
        '
        Me.LinkLabelAccountServer.AccessibleDescription = Nothing
        Me.LinkLabelAccountServer.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabelAccountServer, "LinkLabelAccountServer")
        Me.LinkLabelAccountServer.Font = Nothing
        Me.LinkLabelAccountServer.Name = "LinkLabelAccountServer"
        Me.LinkLabelAccountServer.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelAccountServer, resources.GetString("LinkLabelAccountServer.ToolTip"))
        '
        'RadioButtonIntBrowser
        '
        Me.RadioButtonIntBrowser.AccessibleDescription = Nothing
        Me.RadioButtonIntBrowser.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonIntBrowser, "RadioButtonIntBrowser")
        Me.RadioButtonIntBrowser.BackgroundImage = Nothing
        Me.RadioButtonIntBrowser.Checked = My.MySettings.Default.UseInternalBrowser
        Me.RadioButtonIntBrowser.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseInternalBrowser", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonIntBrowser.Font = Nothing
        Me.RadioButtonIntBrowser.Name = "RadioButtonIntBrowser"
        Me.RadioButtonIntBrowser.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButtonIntBrowser, resources.GetString("RadioButtonIntBrowser.ToolTip"))
        Me.RadioButtonIntBrowser.UseVisualStyleBackColor = True
        '
        'RadioButtonUseInstBrowser
        '
        Me.RadioButtonUseInstBrowser.AccessibleDescription = Nothing
        Me.RadioButtonUseInstBrowser.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonUseInstBrowser, "RadioButtonUseInstBrowser")
        Me.RadioButtonUseInstBrowser.BackgroundImage = Nothing
        Me.RadioButtonUseInstBrowser.Font = Nothing
        Me.RadioButtonUseInstBrowser.Name = "RadioButtonUseInstBrowser"
        Me.ToolTip1.SetToolTip(Me.RadioButtonUseInstBrowser, resources.GetString("RadioButtonUseInstBrowser.ToolTip"))
        Me.RadioButtonUseInstBrowser.UseVisualStyleBackColor = True
        '
        'TabControlColumns
        '
        Me.TabControlColumns.AccessibleDescription = Nothing
        Me.TabControlColumns.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControlColumns, "TabControlColumns")
        Me.TabControlColumns.BackgroundImage = Nothing
        Me.TabControlColumns.Controls.Add(Me.Internet)
        Me.TabControlColumns.Controls.Add(Me.GUI)
        Me.TabControlColumns.Controls.Add(Me.Maintenance)
        Me.TabControlColumns.Controls.Add(Me.GUIColumns)
        Me.TabControlColumns.Font = Nothing
        Me.TabControlColumns.Multiline = True
        Me.TabControlColumns.Name = "TabControlColumns"
        Me.TabControlColumns.SelectedIndex = 0
        Me.TabControlColumns.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.ToolTip1.SetToolTip(Me.TabControlColumns, resources.GetString("TabControlColumns.ToolTip"))
        '
        'Internet
        '
        Me.Internet.AccessibleDescription = Nothing
        Me.Internet.AccessibleName = Nothing
        resources.ApplyResources(Me.Internet, "Internet")
        Me.Internet.BackgroundImage = Nothing
        Me.Internet.Controls.Add(Me.GroupBoxBrowser)
        Me.Internet.Font = Nothing
        Me.Internet.Name = "Internet"
        Me.ToolTip1.SetToolTip(Me.Internet, resources.GetString("Internet.ToolTip"))
        Me.Internet.UseVisualStyleBackColor = True
        '
        'GUI
        '
        Me.GUI.AccessibleDescription = Nothing
        Me.GUI.AccessibleName = Nothing
        resources.ApplyResources(Me.GUI, "GUI")
        Me.GUI.BackgroundImage = Nothing
        Me.GUI.Controls.Add(Me.GroupBox1)
        Me.GUI.Font = Nothing
        Me.GUI.Name = "GUI"
        Me.ToolTip1.SetToolTip(Me.GUI, resources.GetString("GUI.ToolTip"))
        Me.GUI.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.CheckBoxArtCustInfoBox)
        Me.GroupBox1.Controls.Add(Me.CheckBoxShowSigner)
        Me.GroupBox1.Controls.Add(Me.LabelMyBusiness)
        Me.GroupBox1.Controls.Add(Me.LinkLabelMyHomepage)
        Me.GroupBox1.Controls.Add(Me.TextBoxMyHomePage)
        Me.GroupBox1.Controls.Add(Me.TextBoxMyBusiness)
        Me.GroupBox1.Controls.Add(Me.CheckBoxAccountServerButton)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'CheckBoxArtCustInfoBox
        '
        Me.CheckBoxArtCustInfoBox.AccessibleDescription = Nothing
        Me.CheckBoxArtCustInfoBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxArtCustInfoBox, "CheckBoxArtCustInfoBox")
        Me.CheckBoxArtCustInfoBox.BackgroundImage = Nothing
        Me.CheckBoxArtCustInfoBox.Checked = My.MySettings.Default.ShowArticlesandCustInfoBox
        Me.CheckBoxArtCustInfoBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxArtCustInfoBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowArticlesandCustInfoBox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxArtCustInfoBox.Font = Nothing
        Me.CheckBoxArtCustInfoBox.Name = "CheckBoxArtCustInfoBox"
        Me.ToolTip1.SetToolTip(Me.CheckBoxArtCustInfoBox, resources.GetString("CheckBoxArtCustInfoBox.ToolTip"))
        Me.CheckBoxArtCustInfoBox.UseVisualStyleBackColor = True
        '
        'CheckBoxShowSigner
        '
        Me.CheckBoxShowSigner.AccessibleDescription = Nothing
        Me.CheckBoxShowSigner.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxShowSigner, "CheckBoxShowSigner")
        Me.CheckBoxShowSigner.BackgroundImage = Nothing
        Me.CheckBoxShowSigner.Checked = My.MySettings.Default.ShowSignerInfoBox
        Me.CheckBoxShowSigner.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxShowSigner.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowSignerInfoBox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxShowSigner.Font = Nothing
        Me.CheckBoxShowSigner.Name = "CheckBoxShowSigner"
        Me.ToolTip1.SetToolTip(Me.CheckBoxShowSigner, resources.GetString("CheckBoxShowSigner.ToolTip"))
        Me.CheckBoxShowSigner.UseVisualStyleBackColor = True
        '
        'LabelMyBusiness
        '
        Me.LabelMyBusiness.AccessibleDescription = Nothing
        Me.LabelMyBusiness.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelMyBusiness, "LabelMyBusiness")
        Me.LabelMyBusiness.Font = Nothing
        Me.LabelMyBusiness.Name = "LabelMyBusiness"
        Me.ToolTip1.SetToolTip(Me.LabelMyBusiness, resources.GetString("LabelMyBusiness.ToolTip"))
        '
        'LinkLabelMyHomepage
        '
        Me.LinkLabelMyHomepage.AccessibleDescription = Nothing
        Me.LinkLabelMyHomepage.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabelMyHomepage, "LinkLabelMyHomepage")
        Me.LinkLabelMyHomepage.Font = Nothing
        Me.LinkLabelMyHomepage.Name = "LinkLabelMyHomepage"
        Me.LinkLabelMyHomepage.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelMyHomepage, resources.GetString("LinkLabelMyHomepage.ToolTip"))
        '
        'TextBoxMyHomePage
        '
        Me.TextBoxMyHomePage.AccessibleDescription = Nothing
        Me.TextBoxMyHomePage.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMyHomePage, "TextBoxMyHomePage")
        Me.TextBoxMyHomePage.BackgroundImage = Nothing
        Me.TextBoxMyHomePage.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MyHomepage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxMyHomePage.Font = Nothing
        Me.TextBoxMyHomePage.Name = "TextBoxMyHomePage"
        Me.TextBoxMyHomePage.Text = My.MySettings.Default.MyHomepage
        Me.ToolTip1.SetToolTip(Me.TextBoxMyHomePage, resources.GetString("TextBoxMyHomePage.ToolTip"))
        '
        'TextBoxMyBusiness
        '
        Me.TextBoxMyBusiness.AccessibleDescription = Nothing
        Me.TextBoxMyBusiness.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMyBusiness, "TextBoxMyBusiness")
        Me.TextBoxMyBusiness.BackgroundImage = Nothing
        Me.TextBoxMyBusiness.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MyBusiness", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxMyBusiness.Font = Nothing
        Me.TextBoxMyBusiness.Name = "TextBoxMyBusiness"
        Me.TextBoxMyBusiness.Text = My.MySettings.Default.MyBusiness
        Me.ToolTip1.SetToolTip(Me.TextBoxMyBusiness, resources.GetString("TextBoxMyBusiness.ToolTip"))
        '
        'CheckBoxAccountServerButton
        '
        Me.CheckBoxAccountServerButton.AccessibleDescription = Nothing
        Me.CheckBoxAccountServerButton.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxAccountServerButton, "CheckBoxAccountServerButton")
        Me.CheckBoxAccountServerButton.BackgroundImage = Nothing
        Me.CheckBoxAccountServerButton.Checked = My.MySettings.Default.ShowAccountServerButton
        Me.CheckBoxAccountServerButton.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAccountServerButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowAccountServerButton", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxAccountServerButton.Font = Nothing
        Me.CheckBoxAccountServerButton.Name = "CheckBoxAccountServerButton"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAccountServerButton, resources.GetString("CheckBoxAccountServerButton.ToolTip"))
        Me.CheckBoxAccountServerButton.UseVisualStyleBackColor = True
        '
        'Maintenance
        '
        Me.Maintenance.AccessibleDescription = Nothing
        Me.Maintenance.AccessibleName = Nothing
        resources.ApplyResources(Me.Maintenance, "Maintenance")
        Me.Maintenance.BackgroundImage = Nothing
        Me.Maintenance.Controls.Add(Me.GroupBoxDB)
        Me.Maintenance.Font = Nothing
        Me.Maintenance.Name = "Maintenance"
        Me.ToolTip1.SetToolTip(Me.Maintenance, resources.GetString("Maintenance.ToolTip"))
        Me.Maintenance.UseVisualStyleBackColor = True
        '
        'GroupBoxDB
        '
        Me.GroupBoxDB.AccessibleDescription = Nothing
        Me.GroupBoxDB.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxDB, "GroupBoxDB")
        Me.GroupBoxDB.BackgroundImage = Nothing
        Me.GroupBoxDB.Controls.Add(Me.Panel1)
        Me.GroupBoxDB.Controls.Add(Me.ButtonCompact)
        Me.GroupBoxDB.Controls.Add(Me.CheckBoxDBCompact)
        Me.GroupBoxDB.Font = Nothing
        Me.GroupBoxDB.Name = "GroupBoxDB"
        Me.GroupBoxDB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxDB, resources.GetString("GroupBoxDB.ToolTip"))
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = Nothing
        Me.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackgroundImage = My.Resources.Resources.Defraggross_gray
        Me.Panel1.Font = Nothing
        Me.Panel1.Name = "Panel1"
        Me.ToolTip1.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
        '
        'ButtonCompact
        '
        Me.ButtonCompact.AccessibleDescription = Nothing
        Me.ButtonCompact.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonCompact, "ButtonCompact")
        Me.ButtonCompact.BackgroundImage = Nothing
        Me.ButtonCompact.Font = Nothing
        Me.ButtonCompact.Name = "ButtonCompact"
        Me.ToolTip1.SetToolTip(Me.ButtonCompact, resources.GetString("ButtonCompact.ToolTip"))
        Me.ButtonCompact.UseVisualStyleBackColor = True
        '
        'CheckBoxDBCompact
        '
        Me.CheckBoxDBCompact.AccessibleDescription = Nothing
        Me.CheckBoxDBCompact.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxDBCompact, "CheckBoxDBCompact")
        Me.CheckBoxDBCompact.BackgroundImage = Nothing
        Me.CheckBoxDBCompact.Checked = My.MySettings.Default.CompactDB
        Me.CheckBoxDBCompact.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDBCompact.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CompactDB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDBCompact.Font = Nothing
        Me.CheckBoxDBCompact.Name = "CheckBoxDBCompact"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDBCompact, resources.GetString("CheckBoxDBCompact.ToolTip"))
        Me.CheckBoxDBCompact.UseVisualStyleBackColor = True
        '
        'GUIColumns
        '
        Me.GUIColumns.AccessibleDescription = Nothing
        Me.GUIColumns.AccessibleName = Nothing
        resources.ApplyResources(Me.GUIColumns, "GUIColumns")
        Me.GUIColumns.BackgroundImage = Nothing
        Me.GUIColumns.Controls.Add(Me.GroupBoxGUIColumns)
        Me.GUIColumns.Font = Nothing
        Me.GUIColumns.Name = "GUIColumns"
        Me.ToolTip1.SetToolTip(Me.GUIColumns, resources.GetString("GUIColumns.ToolTip"))
        Me.GUIColumns.UseVisualStyleBackColor = True
        '
        'GroupBoxGUIColumns
        '
        Me.GroupBoxGUIColumns.AccessibleDescription = Nothing
        Me.GroupBoxGUIColumns.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxGUIColumns, "GroupBoxGUIColumns")
        Me.GroupBoxGUIColumns.BackgroundImage = Nothing
        Me.GroupBoxGUIColumns.Controls.Add(Me.TextBox1)
        Me.GroupBoxGUIColumns.Controls.Add(Me.CheckBoxDGVCol)
        Me.GroupBoxGUIColumns.Font = Nothing
        Me.GroupBoxGUIColumns.Name = "GroupBoxGUIColumns"
        Me.GroupBoxGUIColumns.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxGUIColumns, resources.GetString("GroupBoxGUIColumns.ToolTip"))
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = Nothing
        Me.TextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackgroundImage = Nothing
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = Nothing
        Me.TextBox1.ForeColor = System.Drawing.Color.Teal
        Me.TextBox1.Name = "TextBox1"
        Me.ToolTip1.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip"))
        '
        'CheckBoxDGVCol
        '
        Me.CheckBoxDGVCol.AccessibleDescription = Nothing
        Me.CheckBoxDGVCol.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxDGVCol, "CheckBoxDGVCol")
        Me.CheckBoxDGVCol.BackgroundImage = Nothing
        Me.CheckBoxDGVCol.Checked = My.MySettings.Default.ShowLSEndColumn
        Me.CheckBoxDGVCol.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowLSEndColumn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDGVCol.Font = Nothing
        Me.CheckBoxDGVCol.Name = "CheckBoxDGVCol"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDGVCol, resources.GetString("CheckBoxDGVCol.ToolTip"))
        Me.CheckBoxDGVCol.UseVisualStyleBackColor = True
        '
        'DialogProgramSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TabControlColumns)
        Me.Controls.Add(Me.OK_Button)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "DialogProgramSettings"
        Me.ShowInTaskbar = False
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBoxBrowser.ResumeLayout(False)
        Me.GroupBoxBrowser.PerformLayout()
        Me.TabControlColumns.ResumeLayout(False)
        Me.Internet.ResumeLayout(False)
        Me.GUI.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Maintenance.ResumeLayout(False)
        Me.GroupBoxDB.ResumeLayout(False)
        Me.GroupBoxDB.PerformLayout()
        Me.GUIColumns.ResumeLayout(False)
        Me.GroupBoxGUIColumns.ResumeLayout(False)
        Me.GroupBoxGUIColumns.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBoxBrowser As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonIntBrowser As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonUseInstBrowser As System.Windows.Forms.RadioButton
    Friend WithEvents LabelSearchEngine As System.Windows.Forms.Label
    Friend WithEvents TextBoxSearchEngine As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxAccountServerButton As System.Windows.Forms.CheckBox
    Friend WithEvents TabControlColumns As System.Windows.Forms.TabControl
    Friend WithEvents Internet As System.Windows.Forms.TabPage
    Friend WithEvents Maintenance As System.Windows.Forms.TabPage
    Friend WithEvents GUI As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxDB As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxDBCompact As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCompact As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabelAccountServer As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBoxMyBusiness As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMyHomePage As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabelMyHomepage As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelMyBusiness As System.Windows.Forms.Label
    Friend WithEvents CheckBoxShowSigner As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxArtCustInfoBox As System.Windows.Forms.CheckBox
    Friend WithEvents GUIColumns As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxGUIColumns As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxDGVCol As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
