<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogOtherSignerSettings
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogOtherSignerSettings))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelSignerExt = New System.Windows.Forms.Label
        Me.TextBoxFileExtension = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.LinkLabelHomePage = New System.Windows.Forms.LinkLabel
        Me.LabelInstallationPath = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBoxPath = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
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
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.LabelSignerExt)
        Me.GroupBox1.Controls.Add(Me.TextBoxFileExtension)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.LinkLabelHomePage)
        Me.GroupBox1.Controls.Add(Me.LabelInstallationPath)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBoxPath)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'LabelSignerExt
        '
        Me.LabelSignerExt.AccessibleDescription = Nothing
        Me.LabelSignerExt.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelSignerExt, "LabelSignerExt")
        Me.LabelSignerExt.Font = Nothing
        Me.LabelSignerExt.Name = "LabelSignerExt"
        Me.ToolTip1.SetToolTip(Me.LabelSignerExt, resources.GetString("LabelSignerExt.ToolTip"))
        '
        'TextBoxFileExtension
        '
        Me.TextBoxFileExtension.AccessibleDescription = Nothing
        Me.TextBoxFileExtension.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxFileExtension, "TextBoxFileExtension")
        Me.TextBoxFileExtension.BackgroundImage = Nothing
        Me.TextBoxFileExtension.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SignerFileExtension", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFileExtension.Font = Nothing
        Me.TextBoxFileExtension.Name = "TextBoxFileExtension"
        Me.TextBoxFileExtension.Text = My.MySettings.Default.SignerFileExtension
        Me.ToolTip1.SetToolTip(Me.TextBoxFileExtension, resources.GetString("TextBoxFileExtension.ToolTip"))
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleDescription = Nothing
        Me.TextBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BackgroundImage = Nothing
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = Nothing
        Me.TextBox3.ForeColor = System.Drawing.Color.Navy
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.TextBox3, resources.GetString("TextBox3.ToolTip"))
        '
        'LinkLabelHomePage
        '
        Me.LinkLabelHomePage.AccessibleDescription = Nothing
        Me.LinkLabelHomePage.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabelHomePage, "LinkLabelHomePage")
        Me.LinkLabelHomePage.Font = Nothing
        Me.LinkLabelHomePage.Name = "LinkLabelHomePage"
        Me.LinkLabelHomePage.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabelHomePage, resources.GetString("LinkLabelHomePage.ToolTip"))
        '
        'LabelInstallationPath
        '
        Me.LabelInstallationPath.AccessibleDescription = Nothing
        Me.LabelInstallationPath.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelInstallationPath, "LabelInstallationPath")
        Me.LabelInstallationPath.Font = Nothing
        Me.LabelInstallationPath.Name = "LabelInstallationPath"
        Me.ToolTip1.SetToolTip(Me.LabelInstallationPath, resources.GetString("LabelInstallationPath.ToolTip"))
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = Nothing
        Me.TextBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.BackgroundImage = Nothing
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "OtherSigningSoftwareHomepage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Font = Nothing
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Text = My.MySettings.Default.OtherSigningSoftwareHomepage
        Me.ToolTip1.SetToolTip(Me.TextBox2, resources.GetString("TextBox2.ToolTip"))
        '
        'TextBoxPath
        '
        Me.TextBoxPath.AccessibleDescription = Nothing
        Me.TextBoxPath.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxPath, "TextBoxPath")
        Me.TextBoxPath.BackgroundImage = Nothing
        Me.TextBoxPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "OtherSigningSoftwareStartPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxPath.Font = Nothing
        Me.TextBoxPath.Name = "TextBoxPath"
        Me.TextBoxPath.Text = My.MySettings.Default.OtherSigningSoftwareStartPath
        Me.ToolTip1.SetToolTip(Me.TextBoxPath, resources.GetString("TextBoxPath.ToolTip"))
        '
        'DialogOtherSignerSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OK_Button)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "DialogOtherSignerSettings"
        Me.ShowInTaskbar = False
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabelHomePage As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelInstallationPath As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPath As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSignerExt As System.Windows.Forms.Label
    Friend WithEvents TextBoxFileExtension As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
