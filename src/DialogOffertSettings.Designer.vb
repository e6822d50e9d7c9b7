<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogOffertSettings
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
        Me.LabelWordDE = New System.Windows.Forms.Label()
        Me.TextBoxWordDE = New System.Windows.Forms.TextBox()
        Me.LabelWordEN = New System.Windows.Forms.Label()
        Me.TextBoxWordEN = New System.Windows.Forms.TextBox()
        Me.LabelPrefix = New System.Windows.Forms.Label()
        Me.OFPrefixTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxYear = New System.Windows.Forms.CheckBox()
        Me.OFD1TextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxMonth = New System.Windows.Forms.CheckBox()
        Me.OFD2TextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxDay = New System.Windows.Forms.CheckBox()
        Me.OFD3TextBox = New System.Windows.Forms.TextBox()
        Me.LabelNumber = New System.Windows.Forms.Label()
        Me.OFNumberTextBox = New System.Windows.Forms.TextBox()
        Me.LabelDigits = New System.Windows.Forms.Label()
        Me.OFDigitsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.LabelNext = New System.Windows.Forms.Label()
        Me.LabelPreview = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        CType(Me.OFDigitsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'OFPrefixTextBox
        '
        Me.OFPrefixTextBox.Location = New System.Drawing.Point(180, 64)
        Me.OFPrefixTextBox.MaxLength = 10
        Me.OFPrefixTextBox.Name = "OFPrefixTextBox"
        Me.OFPrefixTextBox.Size = New System.Drawing.Size(80, 20)
        Me.OFPrefixTextBox.TabIndex = 5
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
        'OFD1TextBox
        '
        Me.OFD1TextBox.Location = New System.Drawing.Point(180, 90)
        Me.OFD1TextBox.MaxLength = 5
        Me.OFD1TextBox.Name = "OFD1TextBox"
        Me.OFD1TextBox.Size = New System.Drawing.Size(40, 20)
        Me.OFD1TextBox.TabIndex = 7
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
        'OFD2TextBox
        '
        Me.OFD2TextBox.Location = New System.Drawing.Point(180, 116)
        Me.OFD2TextBox.MaxLength = 5
        Me.OFD2TextBox.Name = "OFD2TextBox"
        Me.OFD2TextBox.Size = New System.Drawing.Size(40, 20)
        Me.OFD2TextBox.TabIndex = 9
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
        'OFD3TextBox
        '
        Me.OFD3TextBox.Location = New System.Drawing.Point(180, 142)
        Me.OFD3TextBox.MaxLength = 5
        Me.OFD3TextBox.Name = "OFD3TextBox"
        Me.OFD3TextBox.Size = New System.Drawing.Size(40, 20)
        Me.OFD3TextBox.TabIndex = 11
        '
        'LabelNumber
        '
        Me.LabelNumber.AutoSize = True
        Me.LabelNumber.Location = New System.Drawing.Point(12, 171)
        Me.LabelNumber.Name = "LabelNumber"
        Me.LabelNumber.TabIndex = 12
        Me.LabelNumber.Text = "Last number issued:"
        '
        'OFNumberTextBox
        '
        Me.OFNumberTextBox.Location = New System.Drawing.Point(180, 168)
        Me.OFNumberTextBox.MaxLength = 10
        Me.OFNumberTextBox.Name = "OFNumberTextBox"
        Me.OFNumberTextBox.Size = New System.Drawing.Size(80, 20)
        Me.OFNumberTextBox.TabIndex = 13
        '
        'LabelDigits
        '
        Me.LabelDigits.AutoSize = True
        Me.LabelDigits.Location = New System.Drawing.Point(12, 197)
        Me.LabelDigits.Name = "LabelDigits"
        Me.LabelDigits.TabIndex = 14
        Me.LabelDigits.Text = "Digits:"
        '
        'OFDigitsNumericUpDown
        '
        Me.OFDigitsNumericUpDown.Location = New System.Drawing.Point(180, 195)
        Me.OFDigitsNumericUpDown.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.OFDigitsNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.OFDigitsNumericUpDown.Name = "OFDigitsNumericUpDown"
        Me.OFDigitsNumericUpDown.Size = New System.Drawing.Size(50, 20)
        Me.OFDigitsNumericUpDown.TabIndex = 15
        Me.OFDigitsNumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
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
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(232, 262)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 18
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(313, 262)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 19
        Me.Cancel_Button.Text = "Cancel"
        '
        'DialogOffertSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(400, 297)
        Me.Controls.Add(Me.LabelWordDE)
        Me.Controls.Add(Me.TextBoxWordDE)
        Me.Controls.Add(Me.LabelWordEN)
        Me.Controls.Add(Me.TextBoxWordEN)
        Me.Controls.Add(Me.LabelPrefix)
        Me.Controls.Add(Me.OFPrefixTextBox)
        Me.Controls.Add(Me.CheckBoxYear)
        Me.Controls.Add(Me.OFD1TextBox)
        Me.Controls.Add(Me.CheckBoxMonth)
        Me.Controls.Add(Me.OFD2TextBox)
        Me.Controls.Add(Me.CheckBoxDay)
        Me.Controls.Add(Me.OFD3TextBox)
        Me.Controls.Add(Me.LabelNumber)
        Me.Controls.Add(Me.OFNumberTextBox)
        Me.Controls.Add(Me.LabelDigits)
        Me.Controls.Add(Me.OFDigitsNumericUpDown)
        Me.Controls.Add(Me.LabelNext)
        Me.Controls.Add(Me.LabelPreview)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogOffertSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Offer settings"
        CType(Me.OFDigitsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelWordDE As System.Windows.Forms.Label
    Friend WithEvents TextBoxWordDE As System.Windows.Forms.TextBox
    Friend WithEvents LabelWordEN As System.Windows.Forms.Label
    Friend WithEvents TextBoxWordEN As System.Windows.Forms.TextBox
    Friend WithEvents LabelPrefix As System.Windows.Forms.Label
    Friend WithEvents OFPrefixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxYear As System.Windows.Forms.CheckBox
    Friend WithEvents OFD1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxMonth As System.Windows.Forms.CheckBox
    Friend WithEvents OFD2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxDay As System.Windows.Forms.CheckBox
    Friend WithEvents OFD3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelNumber As System.Windows.Forms.Label
    Friend WithEvents OFNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelDigits As System.Windows.Forms.Label
    Friend WithEvents OFDigitsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNext As System.Windows.Forms.Label
    Friend WithEvents LabelPreview As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
