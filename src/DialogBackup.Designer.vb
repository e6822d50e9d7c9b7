<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogBackup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogBackup))
        Me.ButtonBackupDirectory = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxDirectoryPath = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButtonOverwrite = New System.Windows.Forms.RadioButton
        Me.RadioButtonAddNew = New System.Windows.Forms.RadioButton
        Me.GroupBoxAutoBackup = New System.Windows.Forms.GroupBox
        Me.CheckBoxConfirmBackup = New System.Windows.Forms.CheckBox
        Me.CheckBoxBMClosed = New System.Windows.Forms.CheckBox
        Me.OK_Button = New System.Windows.Forms.Button
        Me.FolderBrowserDialogBackup = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxAutoBackup.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonBackupDirectory
        '
        Me.ButtonBackupDirectory.AccessibleDescription = Nothing
        Me.ButtonBackupDirectory.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonBackupDirectory, "ButtonBackupDirectory")
        Me.ButtonBackupDirectory.BackgroundImage = Nothing
        Me.ButtonBackupDirectory.Font = Nothing
        Me.ButtonBackupDirectory.Name = "ButtonBackupDirectory"
        Me.ButtonBackupDirectory.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AccessibleDescription = Nothing
        Me.Cancel_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.BackgroundImage = Nothing
        Me.Cancel_Button.Font = Nothing
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.TextBoxDirectoryPath)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TextBoxDirectoryPath
        '
        Me.TextBoxDirectoryPath.AccessibleDescription = Nothing
        Me.TextBoxDirectoryPath.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxDirectoryPath, "TextBoxDirectoryPath")
        Me.TextBoxDirectoryPath.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxDirectoryPath.BackgroundImage = Nothing
        Me.TextBoxDirectoryPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "BackupFolder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxDirectoryPath.Font = Nothing
        Me.TextBoxDirectoryPath.Name = "TextBoxDirectoryPath"
        Me.TextBoxDirectoryPath.Text = My.MySettings.Default.BackupFolder
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.RadioButtonOverwrite)
        Me.GroupBox2.Controls.Add(Me.RadioButtonAddNew)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'RadioButtonOverwrite
        '
        Me.RadioButtonOverwrite.AccessibleDescription = Nothing
        Me.RadioButtonOverwrite.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonOverwrite, "RadioButtonOverwrite")
        Me.RadioButtonOverwrite.BackgroundImage = Nothing
        Me.RadioButtonOverwrite.Checked = My.MySettings.Default.OverwriteBackup
        Me.RadioButtonOverwrite.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OverwriteBackup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonOverwrite.Font = Nothing
        Me.RadioButtonOverwrite.Name = "RadioButtonOverwrite"
        Me.RadioButtonOverwrite.TabStop = True
        Me.RadioButtonOverwrite.UseVisualStyleBackColor = True
        '
        'RadioButtonAddNew
        '
        Me.RadioButtonAddNew.AccessibleDescription = Nothing
        Me.RadioButtonAddNew.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonAddNew, "RadioButtonAddNew")
        Me.RadioButtonAddNew.BackgroundImage = Nothing
        Me.RadioButtonAddNew.Checked = My.MySettings.Default.AddBackup
        Me.RadioButtonAddNew.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AddBackup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonAddNew.Font = Nothing
        Me.RadioButtonAddNew.Name = "RadioButtonAddNew"
        Me.RadioButtonAddNew.UseVisualStyleBackColor = True
        '
        'GroupBoxAutoBackup
        '
        Me.GroupBoxAutoBackup.AccessibleDescription = Nothing
        Me.GroupBoxAutoBackup.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxAutoBackup, "GroupBoxAutoBackup")
        Me.GroupBoxAutoBackup.BackgroundImage = Nothing
        Me.GroupBoxAutoBackup.Controls.Add(Me.CheckBoxConfirmBackup)
        Me.GroupBoxAutoBackup.Controls.Add(Me.CheckBoxBMClosed)
        Me.GroupBoxAutoBackup.Font = Nothing
        Me.GroupBoxAutoBackup.Name = "GroupBoxAutoBackup"
        Me.GroupBoxAutoBackup.TabStop = False
        '
        'CheckBoxConfirmBackup
        '
        Me.CheckBoxConfirmBackup.AccessibleDescription = Nothing
        Me.CheckBoxConfirmBackup.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxConfirmBackup, "CheckBoxConfirmBackup")
        Me.CheckBoxConfirmBackup.BackgroundImage = Nothing
        Me.CheckBoxConfirmBackup.Checked = My.MySettings.Default.ConfirmAutobackup
        Me.CheckBoxConfirmBackup.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ConfirmAutobackup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxConfirmBackup.Font = Nothing
        Me.CheckBoxConfirmBackup.Name = "CheckBoxConfirmBackup"
        Me.CheckBoxConfirmBackup.UseVisualStyleBackColor = True
        '
        'CheckBoxBMClosed
        '
        Me.CheckBoxBMClosed.AccessibleDescription = Nothing
        Me.CheckBoxBMClosed.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxBMClosed, "CheckBoxBMClosed")
        Me.CheckBoxBMClosed.BackgroundImage = Nothing
        Me.CheckBoxBMClosed.Checked = My.MySettings.Default.BackupBMClosed
        Me.CheckBoxBMClosed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBMClosed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BackupBMClosed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxBMClosed.Font = Nothing
        Me.CheckBoxBMClosed.Name = "CheckBoxBMClosed"
        Me.CheckBoxBMClosed.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.OK_Button.Font = Nothing
        Me.OK_Button.Image = My.Resources.Resources.SaveAllHS
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialogBackup
        '
        resources.ApplyResources(Me.FolderBrowserDialogBackup, "FolderBrowserDialogBackup")
        Me.FolderBrowserDialogBackup.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowserDialogBackup.SelectedPath = My.MySettings.Default.BackupFolder
        '
        'DialogBackup
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.GroupBoxAutoBackup)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.ButtonBackupDirectory)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogBackup"
        Me.ShowInTaskbar = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBoxAutoBackup.ResumeLayout(False)
        Me.GroupBoxAutoBackup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonBackupDirectory As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialogBackup As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TextBoxDirectoryPath As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonOverwrite As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAddNew As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxAutoBackup As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxConfirmBackup As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBMClosed As System.Windows.Forms.CheckBox

End Class
