<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogASignSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogASignSettings))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelInstallationPath = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.LinkLabelDownload = New System.Windows.Forms.LinkLabel
        Me.LinkLabelHomePage = New System.Windows.Forms.LinkLabel
        Me.ButtonDefault = New System.Windows.Forms.Button
        Me.TextBoxHomePage = New System.Windows.Forms.TextBox
        Me.TextBoxPath = New System.Windows.Forms.TextBox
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
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.LabelInstallationPath)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.LinkLabelDownload)
        Me.GroupBox1.Controls.Add(Me.LinkLabelHomePage)
        Me.GroupBox1.Controls.Add(Me.ButtonDefault)
        Me.GroupBox1.Controls.Add(Me.TextBoxHomePage)
        Me.GroupBox1.Controls.Add(Me.TextBoxPath)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'LabelInstallationPath
        '
        Me.LabelInstallationPath.AccessibleDescription = Nothing
        Me.LabelInstallationPath.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelInstallationPath, "LabelInstallationPath")
        Me.LabelInstallationPath.Font = Nothing
        Me.LabelInstallationPath.Name = "LabelInstallationPath"
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = Nothing
        Me.TextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BackgroundImage = Nothing
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = Nothing
        Me.TextBox1.ForeColor = System.Drawing.Color.Navy
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'LinkLabelDownload
        '
        Me.LinkLabelDownload.AccessibleDescription = Nothing
        Me.LinkLabelDownload.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabelDownload, "LinkLabelDownload")
        Me.LinkLabelDownload.Font = Nothing
        Me.LinkLabelDownload.Name = "LinkLabelDownload"
        Me.LinkLabelDownload.TabStop = True
        '
        'LinkLabelHomePage
        '
        Me.LinkLabelHomePage.AccessibleDescription = Nothing
        Me.LinkLabelHomePage.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabelHomePage, "LinkLabelHomePage")
        Me.LinkLabelHomePage.Font = Nothing
        Me.LinkLabelHomePage.Name = "LinkLabelHomePage"
        Me.LinkLabelHomePage.TabStop = True
        '
        'ButtonDefault
        '
        Me.ButtonDefault.AccessibleDescription = Nothing
        Me.ButtonDefault.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDefault, "ButtonDefault")
        Me.ButtonDefault.BackgroundImage = Nothing
        Me.ButtonDefault.Font = Nothing
        Me.ButtonDefault.Name = "ButtonDefault"
        Me.ButtonDefault.UseVisualStyleBackColor = True
        '
        'TextBoxHomePage
        '
        Me.TextBoxHomePage.AccessibleDescription = Nothing
        Me.TextBoxHomePage.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxHomePage, "TextBoxHomePage")
        Me.TextBoxHomePage.BackgroundImage = Nothing
        Me.TextBoxHomePage.Font = Nothing
        Me.TextBoxHomePage.Name = "TextBoxHomePage"
        '
        'TextBoxPath
        '
        Me.TextBoxPath.AccessibleDescription = Nothing
        Me.TextBoxPath.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxPath, "TextBoxPath")
        Me.TextBoxPath.BackgroundImage = Nothing
        Me.TextBoxPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "asignPDFStartPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxPath.Font = Nothing
        Me.TextBoxPath.Name = "TextBoxPath"
        Me.TextBoxPath.Text = My.MySettings.Default.asignPDFStartPath
        '
        'DialogASignSettings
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
        Me.Name = "DialogASignSettings"
        Me.ShowInTaskbar = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxPath As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHomePage As System.Windows.Forms.TextBox
    Friend WithEvents ButtonDefault As System.Windows.Forms.Button
    Friend WithEvents LinkLabelHomePage As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelDownload As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelInstallationPath As System.Windows.Forms.Label
End Class
