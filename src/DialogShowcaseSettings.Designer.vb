<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogShowcaseSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogShowcaseSettings))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.GroupBoxText = New System.Windows.Forms.GroupBox
        Me.TextBoxFont = New System.Windows.Forms.TextBox
        Me.LabelPadding = New System.Windows.Forms.Label
        Me.NumericUpDownPadding = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownDistance = New System.Windows.Forms.NumericUpDown
        Me.LabelDistance = New System.Windows.Forms.Label
        Me.ButtonFontDialog = New System.Windows.Forms.Button
        Me.GroupBoxColors = New System.Windows.Forms.GroupBox
        Me.PanelTextColor = New System.Windows.Forms.Panel
        Me.PanelTextBackColor = New System.Windows.Forms.Panel
        Me.ButtonTextColor = New System.Windows.Forms.Button
        Me.ButtonTextBack = New System.Windows.Forms.Button
        Me.PanelBackground = New System.Windows.Forms.Panel
        Me.ButtonBackColor = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.LabelSpeed = New System.Windows.Forms.Label
        Me.GroupBoxSpeed = New System.Windows.Forms.GroupBox
        Me.LabelSeconds = New System.Windows.Forms.Label
        Me.NumericUpDownSpeed = New System.Windows.Forms.NumericUpDown
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ButtonStandard = New System.Windows.Forms.Button
        Me.GroupBoxText.SuspendLayout()
        CType(Me.NumericUpDownPadding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxColors.SuspendLayout()
        Me.GroupBoxSpeed.SuspendLayout()
        CType(Me.NumericUpDownSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'GroupBoxText
        '
        Me.GroupBoxText.AccessibleDescription = Nothing
        Me.GroupBoxText.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxText, "GroupBoxText")
        Me.GroupBoxText.BackgroundImage = Nothing
        Me.GroupBoxText.Controls.Add(Me.TextBoxFont)
        Me.GroupBoxText.Controls.Add(Me.LabelPadding)
        Me.GroupBoxText.Controls.Add(Me.NumericUpDownPadding)
        Me.GroupBoxText.Controls.Add(Me.NumericUpDownDistance)
        Me.GroupBoxText.Controls.Add(Me.LabelDistance)
        Me.GroupBoxText.Controls.Add(Me.ButtonFontDialog)
        Me.GroupBoxText.Font = Nothing
        Me.GroupBoxText.Name = "GroupBoxText"
        Me.GroupBoxText.TabStop = False
        '
        'TextBoxFont
        '
        Me.TextBoxFont.AccessibleDescription = Nothing
        Me.TextBoxFont.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxFont, "TextBoxFont")
        Me.TextBoxFont.BackgroundImage = Nothing
        Me.TextBoxFont.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxFont.Font = Nothing
        Me.TextBoxFont.Name = "TextBoxFont"
        Me.TextBoxFont.ReadOnly = True
        '
        'LabelPadding
        '
        Me.LabelPadding.AccessibleDescription = Nothing
        Me.LabelPadding.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelPadding, "LabelPadding")
        Me.LabelPadding.Font = Nothing
        Me.LabelPadding.Name = "LabelPadding"
        '
        'NumericUpDownPadding
        '
        Me.NumericUpDownPadding.AccessibleDescription = Nothing
        Me.NumericUpDownPadding.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownPadding, "NumericUpDownPadding")
        Me.NumericUpDownPadding.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SCTextLabelPaddingValue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPadding.Font = Nothing
        Me.NumericUpDownPadding.Name = "NumericUpDownPadding"
        Me.NumericUpDownPadding.Value = My.MySettings.Default.SCTextLabelPaddingValue
        '
        'NumericUpDownDistance
        '
        Me.NumericUpDownDistance.AccessibleDescription = Nothing
        Me.NumericUpDownDistance.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownDistance, "NumericUpDownDistance")
        Me.NumericUpDownDistance.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "BottomDistance", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownDistance.Font = Nothing
        Me.NumericUpDownDistance.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownDistance.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownDistance.Name = "NumericUpDownDistance"
        Me.NumericUpDownDistance.TabStop = False
        Me.NumericUpDownDistance.Value = My.MySettings.Default.BottomDistance
        '
        'LabelDistance
        '
        Me.LabelDistance.AccessibleDescription = Nothing
        Me.LabelDistance.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDistance, "LabelDistance")
        Me.LabelDistance.Font = Nothing
        Me.LabelDistance.Name = "LabelDistance"
        '
        'ButtonFontDialog
        '
        Me.ButtonFontDialog.AccessibleDescription = Nothing
        Me.ButtonFontDialog.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonFontDialog, "ButtonFontDialog")
        Me.ButtonFontDialog.BackgroundImage = Nothing
        Me.ButtonFontDialog.Font = Nothing
        Me.ButtonFontDialog.Name = "ButtonFontDialog"
        Me.ButtonFontDialog.UseVisualStyleBackColor = True
        '
        'GroupBoxColors
        '
        Me.GroupBoxColors.AccessibleDescription = Nothing
        Me.GroupBoxColors.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxColors, "GroupBoxColors")
        Me.GroupBoxColors.BackgroundImage = Nothing
        Me.GroupBoxColors.Controls.Add(Me.PanelTextColor)
        Me.GroupBoxColors.Controls.Add(Me.PanelTextBackColor)
        Me.GroupBoxColors.Controls.Add(Me.ButtonTextColor)
        Me.GroupBoxColors.Controls.Add(Me.ButtonTextBack)
        Me.GroupBoxColors.Controls.Add(Me.PanelBackground)
        Me.GroupBoxColors.Controls.Add(Me.ButtonBackColor)
        Me.GroupBoxColors.Font = Nothing
        Me.GroupBoxColors.Name = "GroupBoxColors"
        Me.GroupBoxColors.TabStop = False
        '
        'PanelTextColor
        '
        Me.PanelTextColor.AccessibleDescription = Nothing
        Me.PanelTextColor.AccessibleName = Nothing
        resources.ApplyResources(Me.PanelTextColor, "PanelTextColor")
        Me.PanelTextColor.BackColor = My.MySettings.Default.SCTextForeColor
        Me.PanelTextColor.BackgroundImage = Nothing
        Me.PanelTextColor.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "SCTextForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PanelTextColor.Font = Nothing
        Me.PanelTextColor.Name = "PanelTextColor"
        '
        'PanelTextBackColor
        '
        Me.PanelTextBackColor.AccessibleDescription = Nothing
        Me.PanelTextBackColor.AccessibleName = Nothing
        resources.ApplyResources(Me.PanelTextBackColor, "PanelTextBackColor")
        Me.PanelTextBackColor.BackColor = My.MySettings.Default.SCTextBackColor
        Me.PanelTextBackColor.BackgroundImage = Nothing
        Me.PanelTextBackColor.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "SCTextBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PanelTextBackColor.Font = Nothing
        Me.PanelTextBackColor.Name = "PanelTextBackColor"
        '
        'ButtonTextColor
        '
        Me.ButtonTextColor.AccessibleDescription = Nothing
        Me.ButtonTextColor.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonTextColor, "ButtonTextColor")
        Me.ButtonTextColor.BackgroundImage = Nothing
        Me.ButtonTextColor.Font = Nothing
        Me.ButtonTextColor.Name = "ButtonTextColor"
        Me.ButtonTextColor.UseVisualStyleBackColor = True
        '
        'ButtonTextBack
        '
        Me.ButtonTextBack.AccessibleDescription = Nothing
        Me.ButtonTextBack.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonTextBack, "ButtonTextBack")
        Me.ButtonTextBack.BackgroundImage = Nothing
        Me.ButtonTextBack.Font = Nothing
        Me.ButtonTextBack.Name = "ButtonTextBack"
        Me.ButtonTextBack.UseVisualStyleBackColor = True
        '
        'PanelBackground
        '
        Me.PanelBackground.AccessibleDescription = Nothing
        Me.PanelBackground.AccessibleName = Nothing
        resources.ApplyResources(Me.PanelBackground, "PanelBackground")
        Me.PanelBackground.BackColor = My.MySettings.Default.SCPictureBoxBackColor
        Me.PanelBackground.BackgroundImage = Nothing
        Me.PanelBackground.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "SCPictureBoxBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PanelBackground.Font = Nothing
        Me.PanelBackground.Name = "PanelBackground"
        '
        'ButtonBackColor
        '
        Me.ButtonBackColor.AccessibleDescription = Nothing
        Me.ButtonBackColor.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonBackColor, "ButtonBackColor")
        Me.ButtonBackColor.BackgroundImage = Nothing
        Me.ButtonBackColor.Font = Nothing
        Me.ButtonBackColor.Name = "ButtonBackColor"
        Me.ButtonBackColor.UseVisualStyleBackColor = True
        '
        'LabelSpeed
        '
        Me.LabelSpeed.AccessibleDescription = Nothing
        Me.LabelSpeed.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelSpeed, "LabelSpeed")
        Me.LabelSpeed.Font = Nothing
        Me.LabelSpeed.Name = "LabelSpeed"
        '
        'GroupBoxSpeed
        '
        Me.GroupBoxSpeed.AccessibleDescription = Nothing
        Me.GroupBoxSpeed.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxSpeed, "GroupBoxSpeed")
        Me.GroupBoxSpeed.BackgroundImage = Nothing
        Me.GroupBoxSpeed.Controls.Add(Me.LabelSeconds)
        Me.GroupBoxSpeed.Controls.Add(Me.NumericUpDownSpeed)
        Me.GroupBoxSpeed.Controls.Add(Me.LabelSpeed)
        Me.GroupBoxSpeed.Font = Nothing
        Me.GroupBoxSpeed.Name = "GroupBoxSpeed"
        Me.GroupBoxSpeed.TabStop = False
        '
        'LabelSeconds
        '
        Me.LabelSeconds.AccessibleDescription = Nothing
        Me.LabelSeconds.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelSeconds, "LabelSeconds")
        Me.LabelSeconds.Font = Nothing
        Me.LabelSeconds.ForeColor = System.Drawing.Color.Navy
        Me.LabelSeconds.Name = "LabelSeconds"
        '
        'NumericUpDownSpeed
        '
        Me.NumericUpDownSpeed.AccessibleDescription = Nothing
        Me.NumericUpDownSpeed.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownSpeed, "NumericUpDownSpeed")
        Me.NumericUpDownSpeed.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ShowcaseSpeed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownSpeed.Font = Nothing
        Me.NumericUpDownSpeed.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownSpeed.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDownSpeed.Minimum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownSpeed.Name = "NumericUpDownSpeed"
        Me.NumericUpDownSpeed.Value = New Decimal(New Integer() {3000, 0, 0, 0})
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
        'DialogShowcaseSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ButtonStandard)
        Me.Controls.Add(Me.GroupBoxColors)
        Me.Controls.Add(Me.GroupBoxText)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.GroupBoxSpeed)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogShowcaseSettings"
        Me.ShowInTaskbar = False
        Me.GroupBoxText.ResumeLayout(False)
        Me.GroupBoxText.PerformLayout()
        CType(Me.NumericUpDownPadding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDistance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxColors.ResumeLayout(False)
        Me.GroupBoxSpeed.ResumeLayout(False)
        Me.GroupBoxSpeed.PerformLayout()
        CType(Me.NumericUpDownSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBoxText As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxColors As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonBackColor As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PanelBackground As System.Windows.Forms.Panel
    Friend WithEvents PanelTextBackColor As System.Windows.Forms.Panel
    Friend WithEvents ButtonTextColor As System.Windows.Forms.Button
    Friend WithEvents ButtonTextBack As System.Windows.Forms.Button
    Friend WithEvents PanelTextColor As System.Windows.Forms.Panel
    Friend WithEvents LabelSpeed As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSpeed As System.Windows.Forms.GroupBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ButtonFontDialog As System.Windows.Forms.Button
    Friend WithEvents LabelDistance As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDistance As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownPadding As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelPadding As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelSeconds As System.Windows.Forms.Label
    Friend WithEvents TextBoxFont As System.Windows.Forms.TextBox
    Friend WithEvents ButtonStandard As System.Windows.Forms.Button

End Class
