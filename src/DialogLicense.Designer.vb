<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogLicense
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
        Me.LabelCompany = New System.Windows.Forms.Label
        Me.TextBoxCompany = New System.Windows.Forms.TextBox
        Me.LabelKey = New System.Windows.Forms.Label
        Me.TextBoxKey1 = New System.Windows.Forms.TextBox
        Me.TextBoxKey2 = New System.Windows.Forms.TextBox
        Me.TextBoxKey3 = New System.Windows.Forms.TextBox
        Me.TextBoxKey4 = New System.Windows.Forms.TextBox
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelCompany
        '
        Me.LabelCompany.AutoSize = True
        Me.LabelCompany.Location = New System.Drawing.Point(12, 15)
        Me.LabelCompany.Name = "LabelCompany"
        Me.LabelCompany.Text = "Company name:"
        '
        'TextBoxCompany
        '
        Me.TextBoxCompany.Location = New System.Drawing.Point(110, 12)
        Me.TextBoxCompany.Name = "TextBoxCompany"
        Me.TextBoxCompany.Size = New System.Drawing.Size(320, 20)
        Me.TextBoxCompany.TabIndex = 0
        '
        'LabelKey
        '
        Me.LabelKey.AutoSize = True
        Me.LabelKey.Location = New System.Drawing.Point(12, 45)
        Me.LabelKey.Name = "LabelKey"
        Me.LabelKey.Text = "Product key:"
        '
        'TextBoxKey1
        '
        Me.TextBoxKey1.Location = New System.Drawing.Point(110, 42)
        Me.TextBoxKey1.Name = "TextBoxKey1"
        Me.TextBoxKey1.Size = New System.Drawing.Size(74, 20)
        Me.TextBoxKey1.TabIndex = 1
        '
        'TextBoxKey2
        '
        Me.TextBoxKey2.Location = New System.Drawing.Point(192, 42)
        Me.TextBoxKey2.Name = "TextBoxKey2"
        Me.TextBoxKey2.Size = New System.Drawing.Size(74, 20)
        Me.TextBoxKey2.TabIndex = 2
        '
        'TextBoxKey3
        '
        Me.TextBoxKey3.Location = New System.Drawing.Point(274, 42)
        Me.TextBoxKey3.Name = "TextBoxKey3"
        Me.TextBoxKey3.Size = New System.Drawing.Size(74, 20)
        Me.TextBoxKey3.TabIndex = 3
        '
        'TextBoxKey4
        '
        Me.TextBoxKey4.Location = New System.Drawing.Point(356, 42)
        Me.TextBoxKey4.Name = "TextBoxKey4"
        Me.TextBoxKey4.Size = New System.Drawing.Size(74, 20)
        Me.TextBoxKey4.TabIndex = 4
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(274, 80)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 5
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(355, 80)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 6
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'DialogLicense
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(444, 115)
        Me.Controls.Add(Me.LabelCompany)
        Me.Controls.Add(Me.TextBoxCompany)
        Me.Controls.Add(Me.LabelKey)
        Me.Controls.Add(Me.TextBoxKey1)
        Me.Controls.Add(Me.TextBoxKey2)
        Me.Controls.Add(Me.TextBoxKey3)
        Me.Controls.Add(Me.TextBoxKey4)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogLicense"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enter product key"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelCompany As System.Windows.Forms.Label
    Friend WithEvents TextBoxCompany As System.Windows.Forms.TextBox
    Friend WithEvents LabelKey As System.Windows.Forms.Label
    Friend WithEvents TextBoxKey1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKey2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKey3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKey4 As System.Windows.Forms.TextBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
