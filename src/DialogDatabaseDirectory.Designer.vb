<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogDatabaseDirectory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogDatabaseDirectory))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.ButtonChangeDir = New System.Windows.Forms.Button()
        Me.ButtonStandard = New System.Windows.Forms.Button()
        Me.TextBoxDBDir = New System.Windows.Forms.TextBox()
        Me.LabelSelDBDir = New System.Windows.Forms.Label()
        Me.GroupBoxDBDir = New System.Windows.Forms.GroupBox()
        Me.GroupBoxImageDir = New System.Windows.Forms.GroupBox()
        Me.LabelSelImageDir = New System.Windows.Forms.Label()
        Me.TextBoxImageDir = New System.Windows.Forms.TextBox()
        Me.ButtonStandardImg = New System.Windows.Forms.Button()
        Me.ButtonChangeImageDir = New System.Windows.Forms.Button()
        Me.FolderBrowserDialogDBDir = New System.Windows.Forms.FolderBrowserDialog()
        Me.FolderBrowserDialogImgDir = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBoxDBDir.SuspendLayout()
        Me.GroupBoxImageDir.SuspendLayout()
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
        'ButtonChangeDir
        '
        Me.ButtonChangeDir.AccessibleDescription = Nothing
        Me.ButtonChangeDir.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonChangeDir, "ButtonChangeDir")
        Me.ButtonChangeDir.BackgroundImage = Nothing
        Me.ButtonChangeDir.Font = Nothing
        Me.ButtonChangeDir.Name = "ButtonChangeDir"
        Me.ButtonChangeDir.UseVisualStyleBackColor = True
        '
        'ButtonStandard
        '
        Me.ButtonStandard.AccessibleDescription = Nothing
        Me.ButtonStandard.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonStandard, "ButtonStandard")
        Me.ButtonStandard.BackgroundImage = Nothing
        Me.ButtonStandard.Font = Nothing
        Me.ButtonStandard.Name = "ButtonStandard"
        Me.ButtonStandard.UseVisualStyleBackColor = True
        '
        'TextBoxDBDir
        '
        Me.TextBoxDBDir.AccessibleDescription = Nothing
        Me.TextBoxDBDir.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxDBDir, "TextBoxDBDir")
        Me.TextBoxDBDir.BackgroundImage = Nothing
        Me.TextBoxDBDir.Font = Nothing
        Me.TextBoxDBDir.Name = "TextBoxDBDir"
        '
        'LabelSelDBDir
        '
        Me.LabelSelDBDir.AccessibleDescription = Nothing
        Me.LabelSelDBDir.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelSelDBDir, "LabelSelDBDir")
        Me.LabelSelDBDir.Font = Nothing
        Me.LabelSelDBDir.Name = "LabelSelDBDir"
        '
        'GroupBoxDBDir
        '
        Me.GroupBoxDBDir.AccessibleDescription = Nothing
        Me.GroupBoxDBDir.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxDBDir, "GroupBoxDBDir")
        Me.GroupBoxDBDir.BackgroundImage = Nothing
        Me.GroupBoxDBDir.Controls.Add(Me.ButtonStandard)
        Me.GroupBoxDBDir.Controls.Add(Me.ButtonChangeDir)
        Me.GroupBoxDBDir.Controls.Add(Me.LabelSelDBDir)
        Me.GroupBoxDBDir.Controls.Add(Me.TextBoxDBDir)
        Me.GroupBoxDBDir.Font = Nothing
        Me.GroupBoxDBDir.Name = "GroupBoxDBDir"
        Me.GroupBoxDBDir.TabStop = False
        '
        'GroupBoxImageDir
        '
        Me.GroupBoxImageDir.AccessibleDescription = Nothing
        Me.GroupBoxImageDir.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxImageDir, "GroupBoxImageDir")
        Me.GroupBoxImageDir.BackgroundImage = Nothing
        Me.GroupBoxImageDir.Controls.Add(Me.LabelSelImageDir)
        Me.GroupBoxImageDir.Controls.Add(Me.TextBoxImageDir)
        Me.GroupBoxImageDir.Controls.Add(Me.ButtonStandardImg)
        Me.GroupBoxImageDir.Controls.Add(Me.ButtonChangeImageDir)
        Me.GroupBoxImageDir.Font = Nothing
        Me.GroupBoxImageDir.Name = "GroupBoxImageDir"
        Me.GroupBoxImageDir.TabStop = False
        '
        'LabelSelImageDir
        '
        Me.LabelSelImageDir.AccessibleDescription = Nothing
        Me.LabelSelImageDir.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelSelImageDir, "LabelSelImageDir")
        Me.LabelSelImageDir.Font = Nothing
        Me.LabelSelImageDir.Name = "LabelSelImageDir"
        '
        'TextBoxImageDir
        '
        Me.TextBoxImageDir.AccessibleDescription = Nothing
        Me.TextBoxImageDir.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxImageDir, "TextBoxImageDir")
        Me.TextBoxImageDir.BackgroundImage = Nothing
        Me.TextBoxImageDir.Font = Nothing
        Me.TextBoxImageDir.Name = "TextBoxImageDir"
        '
        'ButtonStandardImg
        '
        Me.ButtonStandardImg.AccessibleDescription = Nothing
        Me.ButtonStandardImg.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonStandardImg, "ButtonStandardImg")
        Me.ButtonStandardImg.BackgroundImage = Nothing
        Me.ButtonStandardImg.Font = Nothing
        Me.ButtonStandardImg.Name = "ButtonStandardImg"
        Me.ButtonStandardImg.UseVisualStyleBackColor = True
        '
        'ButtonChangeImageDir
        '
        Me.ButtonChangeImageDir.AccessibleDescription = Nothing
        Me.ButtonChangeImageDir.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonChangeImageDir, "ButtonChangeImageDir")
        Me.ButtonChangeImageDir.BackgroundImage = Nothing
        Me.ButtonChangeImageDir.Font = Nothing
        Me.ButtonChangeImageDir.Name = "ButtonChangeImageDir"
        Me.ButtonChangeImageDir.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialogDBDir
        '
        resources.ApplyResources(Me.FolderBrowserDialogDBDir, "FolderBrowserDialogDBDir")
        '
        'FolderBrowserDialogImgDir
        '
        resources.ApplyResources(Me.FolderBrowserDialogImgDir, "FolderBrowserDialogImgDir")
        '
        'DialogDatabaseDirectory
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.GroupBoxImageDir)
        Me.Controls.Add(Me.GroupBoxDBDir)
        Me.Controls.Add(Me.OK_Button)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "DialogDatabaseDirectory"
        Me.ShowInTaskbar = False
        Me.GroupBoxDBDir.ResumeLayout(False)
        Me.GroupBoxDBDir.PerformLayout()
        Me.GroupBoxImageDir.ResumeLayout(False)
        Me.GroupBoxImageDir.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents ButtonChangeDir As System.Windows.Forms.Button
    Friend WithEvents ButtonStandard As System.Windows.Forms.Button
    Friend WithEvents TextBoxDBDir As System.Windows.Forms.TextBox
    Friend WithEvents LabelSelDBDir As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDBDir As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxImageDir As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonStandardImg As System.Windows.Forms.Button
    Friend WithEvents ButtonChangeImageDir As System.Windows.Forms.Button
    Friend WithEvents TextBoxImageDir As System.Windows.Forms.TextBox
    Friend WithEvents LabelSelImageDir As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialogDBDir As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FolderBrowserDialogImgDir As System.Windows.Forms.FolderBrowserDialog

End Class
