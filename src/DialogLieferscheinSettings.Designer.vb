<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogLieferscheinSettings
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageNumber = New System.Windows.Forms.TabPage()
        Me.LabelWordDE = New System.Windows.Forms.Label()
        Me.TextBoxWordDE = New System.Windows.Forms.TextBox()
        Me.LabelWordEN = New System.Windows.Forms.Label()
        Me.TextBoxWordEN = New System.Windows.Forms.TextBox()
        Me.LabelPrefix = New System.Windows.Forms.Label()
        Me.DNPrefixTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxYear = New System.Windows.Forms.CheckBox()
        Me.DND1TextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxMonth = New System.Windows.Forms.CheckBox()
        Me.DND2TextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxDay = New System.Windows.Forms.CheckBox()
        Me.DND3TextBox = New System.Windows.Forms.TextBox()
        Me.LabelNumber = New System.Windows.Forms.Label()
        Me.DNNumberTextBox = New System.Windows.Forms.TextBox()
        Me.LabelDigits = New System.Windows.Forms.Label()
        Me.DNDigitsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.LabelNext = New System.Windows.Forms.Label()
        Me.LabelPreview = New System.Windows.Forms.Label()
        Me.TabPageDisplay = New System.Windows.Forms.TabPage()
        Me.CheckBoxAmounts = New System.Windows.Forms.CheckBox()
        Me.CheckBoxWeight = New System.Windows.Forms.CheckBox()
        Me.CheckBoxCompUser = New System.Windows.Forms.CheckBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPageNumber.SuspendLayout()
        CType(Me.DNDigitsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageDisplay.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageNumber)
        Me.TabControl1.Controls.Add(Me.TabPageDisplay)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(420, 290)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageNumber
        '
        Me.TabPageNumber.Controls.Add(Me.LabelWordDE)
        Me.TabPageNumber.Controls.Add(Me.TextBoxWordDE)
        Me.TabPageNumber.Controls.Add(Me.LabelWordEN)
        Me.TabPageNumber.Controls.Add(Me.TextBoxWordEN)
        Me.TabPageNumber.Controls.Add(Me.LabelPrefix)
        Me.TabPageNumber.Controls.Add(Me.DNPrefixTextBox)
        Me.TabPageNumber.Controls.Add(Me.CheckBoxYear)
        Me.TabPageNumber.Controls.Add(Me.DND1TextBox)
        Me.TabPageNumber.Controls.Add(Me.CheckBoxMonth)
        Me.TabPageNumber.Controls.Add(Me.DND2TextBox)
        Me.TabPageNumber.Controls.Add(Me.CheckBoxDay)
        Me.TabPageNumber.Controls.Add(Me.DND3TextBox)
        Me.TabPageNumber.Controls.Add(Me.LabelNumber)
        Me.TabPageNumber.Controls.Add(Me.DNNumberTextBox)
        Me.TabPageNumber.Controls.Add(Me.LabelDigits)
        Me.TabPageNumber.Controls.Add(Me.DNDigitsNumericUpDown)
        Me.TabPageNumber.Controls.Add(Me.LabelNext)
        Me.TabPageNumber.Controls.Add(Me.LabelPreview)
        Me.TabPageNumber.Location = New System.Drawing.Point(4, 22)
        Me.TabPageNumber.Name = "TabPageNumber"
        Me.TabPageNumber.Size = New System.Drawing.Size(412, 264)
        Me.TabPageNumber.TabIndex = 0
        Me.TabPageNumber.Text = "Number system"
        Me.TabPageNumber.UseVisualStyleBackColor = True
        '
        'LabelWordDE
        '
        Me.LabelWordDE.AutoSize = True
        Me.LabelWordDE.Location = New System.Drawing.Point(12, 15)
        Me.LabelWordDE.Name = "LabelWordDE"
        Me.LabelWordDE.TabIndex = 0
        Me.LabelWordDE.Text = "Document word (German):"
        '
        'TextBoxWordDE
        '
        Me.TextBoxWordDE.Location = New System.Drawing.Point(180, 12)
        Me.TextBoxWordDE.Name = "TextBoxWordDE"
        Me.TextBoxWordDE.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxWordDE.TabIndex = 1
        '
        'LabelWordEN
        '
        Me.LabelWordEN.AutoSize = True
        Me.LabelWordEN.Location = New System.Drawing.Point(12, 41)
        Me.LabelWordEN.Name = "LabelWordEN"
        Me.LabelWordEN.TabIndex = 2
        Me.LabelWordEN.Text = "Document word (English):"
        '
        'TextBoxWordEN
        '
        Me.TextBoxWordEN.Location = New System.Drawing.Point(180, 38)
        Me.TextBoxWordEN.Name = "TextBoxWordEN"
        Me.TextBoxWordEN.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxWordEN.TabIndex = 3
        '
        'LabelPrefix
        '
        Me.LabelPrefix.AutoSize = True
        Me.LabelPrefix.Location = New System.Drawing.Point(12, 67)
        Me.LabelPrefix.Name = "LabelPrefix"
        Me.LabelPrefix.TabIndex = 4
        Me.LabelPrefix.Text = "Prefix:"
        '
        'DNPrefixTextBox
        '
        Me.DNPrefixTextBox.Location = New System.Drawing.Point(180, 64)
        Me.DNPrefixTextBox.MaxLength = 10
        Me.DNPrefixTextBox.Name = "DNPrefixTextBox"
        Me.DNPrefixTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DNPrefixTextBox.TabIndex = 5
        '
        'CheckBoxYear
        '
        Me.CheckBoxYear.AutoSize = True
        Me.CheckBoxYear.Location = New System.Drawing.Point(12, 92)
        Me.CheckBoxYear.Name = "CheckBoxYear"
        Me.CheckBoxYear.TabIndex = 6
        Me.CheckBoxYear.Text = "Year, then separator:"
        Me.CheckBoxYear.UseVisualStyleBackColor = True
        '
        'DND1TextBox
        '
        Me.DND1TextBox.Location = New System.Drawing.Point(180, 90)
        Me.DND1TextBox.MaxLength = 5
        Me.DND1TextBox.Name = "DND1TextBox"
        Me.DND1TextBox.Size = New System.Drawing.Size(40, 20)
        Me.DND1TextBox.TabIndex = 7
        '
        'CheckBoxMonth
        '
        Me.CheckBoxMonth.AutoSize = True
        Me.CheckBoxMonth.Location = New System.Drawing.Point(12, 118)
        Me.CheckBoxMonth.Name = "CheckBoxMonth"
        Me.CheckBoxMonth.TabIndex = 8
        Me.CheckBoxMonth.Text = "Month, then separator:"
        Me.CheckBoxMonth.UseVisualStyleBackColor = True
        '
        'DND2TextBox
        '
        Me.DND2TextBox.Location = New System.Drawing.Point(180, 116)
        Me.DND2TextBox.MaxLength = 5
        Me.DND2TextBox.Name = "DND2TextBox"
        Me.DND2TextBox.Size = New System.Drawing.Size(40, 20)
        Me.DND2TextBox.TabIndex = 9
        '
        'CheckBoxDay
        '
        Me.CheckBoxDay.AutoSize = True
        Me.CheckBoxDay.Location = New System.Drawing.Point(12, 144)
        Me.CheckBoxDay.Name = "CheckBoxDay"
        Me.CheckBoxDay.TabIndex = 10
        Me.CheckBoxDay.Text = "Day, then separator:"
        Me.CheckBoxDay.UseVisualStyleBackColor = True
        '
        'DND3TextBox
        '
        Me.DND3TextBox.Location = New System.Drawing.Point(180, 142)
        Me.DND3TextBox.MaxLength = 5
        Me.DND3TextBox.Name = "DND3TextBox"
        Me.DND3TextBox.Size = New System.Drawing.Size(40, 20)
        Me.DND3TextBox.TabIndex = 11
        '
        'LabelNumber
        '
        Me.LabelNumber.AutoSize = True
        Me.LabelNumber.Location = New System.Drawing.Point(12, 171)
        Me.LabelNumber.Name = "LabelNumber"
        Me.LabelNumber.TabIndex = 12
        Me.LabelNumber.Text = "Last number issued:"
        '
        'DNNumberTextBox
        '
        Me.DNNumberTextBox.Location = New System.Drawing.Point(180, 168)
        Me.DNNumberTextBox.MaxLength = 10
        Me.DNNumberTextBox.Name = "DNNumberTextBox"
        Me.DNNumberTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DNNumberTextBox.TabIndex = 13
        '
        'LabelDigits
        '
        Me.LabelDigits.AutoSize = True
        Me.LabelDigits.Location = New System.Drawing.Point(12, 197)
        Me.LabelDigits.Name = "LabelDigits"
        Me.LabelDigits.TabIndex = 14
        Me.LabelDigits.Text = "Digits:"
        '
        'DNDigitsNumericUpDown
        '
        Me.DNDigitsNumericUpDown.Location = New System.Drawing.Point(180, 195)
        Me.DNDigitsNumericUpDown.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.DNDigitsNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DNDigitsNumericUpDown.Name = "DNDigitsNumericUpDown"
        Me.DNDigitsNumericUpDown.Size = New System.Drawing.Size(50, 20)
        Me.DNDigitsNumericUpDown.TabIndex = 15
        Me.DNDigitsNumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'LabelNext
        '
        Me.LabelNext.AutoSize = True
        Me.LabelNext.Location = New System.Drawing.Point(12, 232)
        Me.LabelNext.Name = "LabelNext"
        Me.LabelNext.TabIndex = 16
        Me.LabelNext.Text = "Next number:"
        '
        'LabelPreview
        '
        Me.LabelPreview.AutoSize = True
        Me.LabelPreview.Font = New System.Drawing.Font(Me.Font, System.Drawing.FontStyle.Bold)
        Me.LabelPreview.Location = New System.Drawing.Point(180, 232)
        Me.LabelPreview.Name = "LabelPreview"
        Me.LabelPreview.TabIndex = 17
        '
        'TabPageDisplay
        '
        Me.TabPageDisplay.Controls.Add(Me.CheckBoxAmounts)
        Me.TabPageDisplay.Controls.Add(Me.CheckBoxWeight)
        Me.TabPageDisplay.Controls.Add(Me.CheckBoxCompUser)
        Me.TabPageDisplay.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDisplay.Name = "TabPageDisplay"
        Me.TabPageDisplay.Size = New System.Drawing.Size(412, 264)
        Me.TabPageDisplay.TabIndex = 1
        Me.TabPageDisplay.Text = "Display"
        Me.TabPageDisplay.UseVisualStyleBackColor = True
        '
        'CheckBoxAmounts
        '
        Me.CheckBoxAmounts.AutoSize = True
        Me.CheckBoxAmounts.Location = New System.Drawing.Point(12, 15)
        Me.CheckBoxAmounts.Name = "CheckBoxAmounts"
        Me.CheckBoxAmounts.TabIndex = 0
        Me.CheckBoxAmounts.Text = "Show prices, tax and totals of delivery notes"
        Me.CheckBoxAmounts.UseVisualStyleBackColor = True
        '
        'CheckBoxWeight
        '
        Me.CheckBoxWeight.AutoSize = True
        Me.CheckBoxWeight.Location = New System.Drawing.Point(12, 41)
        Me.CheckBoxWeight.Name = "CheckBoxWeight"
        Me.CheckBoxWeight.TabIndex = 1
        Me.CheckBoxWeight.Text = "Show the weights of delivery note lines"
        Me.CheckBoxWeight.UseVisualStyleBackColor = True
        '
        'CheckBoxCompUser
        '
        Me.CheckBoxCompUser.AutoSize = True
        Me.CheckBoxCompUser.Location = New System.Drawing.Point(12, 67)
        Me.CheckBoxCompUser.Name = "CheckBoxCompUser"
        Me.CheckBoxCompUser.TabIndex = 2
        Me.CheckBoxCompUser.Text = "Show who issued a delivery note in the customer's list"
        Me.CheckBoxCompUser.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(276, 312)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(357, 312)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "Cancel"
        '
        'DialogLieferscheinSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(444, 347)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogLieferscheinSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Delivery note settings"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageNumber.ResumeLayout(False)
        Me.TabPageNumber.PerformLayout()
        CType(Me.DNDigitsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageDisplay.ResumeLayout(False)
        Me.TabPageDisplay.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageNumber As System.Windows.Forms.TabPage
    Friend WithEvents LabelWordDE As System.Windows.Forms.Label
    Friend WithEvents TextBoxWordDE As System.Windows.Forms.TextBox
    Friend WithEvents LabelWordEN As System.Windows.Forms.Label
    Friend WithEvents TextBoxWordEN As System.Windows.Forms.TextBox
    Friend WithEvents LabelPrefix As System.Windows.Forms.Label
    Friend WithEvents DNPrefixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxYear As System.Windows.Forms.CheckBox
    Friend WithEvents DND1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxMonth As System.Windows.Forms.CheckBox
    Friend WithEvents DND2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxDay As System.Windows.Forms.CheckBox
    Friend WithEvents DND3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelNumber As System.Windows.Forms.Label
    Friend WithEvents DNNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelDigits As System.Windows.Forms.Label
    Friend WithEvents DNDigitsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNext As System.Windows.Forms.Label
    Friend WithEvents LabelPreview As System.Windows.Forms.Label
    Friend WithEvents TabPageDisplay As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxAmounts As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxWeight As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCompUser As System.Windows.Forms.CheckBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
