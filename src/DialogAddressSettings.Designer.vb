<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogAddressSettings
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
        Me.CheckBoxFirstNameFirst = New System.Windows.Forms.CheckBox
        Me.CheckBoxTitleAndName = New System.Windows.Forms.CheckBox
        Me.CheckBoxShowShippingAddress = New System.Windows.Forms.CheckBox
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CheckBoxFirstNameFirst
        '
        Me.CheckBoxFirstNameFirst.AutoSize = True
        Me.CheckBoxFirstNameFirst.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FirstNameFirst", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CheckBoxFirstNameFirst.Location = New System.Drawing.Point(12, 12)
        Me.CheckBoxFirstNameFirst.Name = "CheckBoxFirstNameFirst"
        Me.CheckBoxFirstNameFirst.TabIndex = 0
        Me.CheckBoxFirstNameFirst.Text = "First name before last name"
        Me.CheckBoxFirstNameFirst.UseVisualStyleBackColor = True
        '
        'CheckBoxTitleAndName
        '
        Me.CheckBoxTitleAndName.AutoSize = True
        Me.CheckBoxTitleAndName.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TitleAndName", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CheckBoxTitleAndName.Location = New System.Drawing.Point(12, 38)
        Me.CheckBoxTitleAndName.Name = "CheckBoxTitleAndName"
        Me.CheckBoxTitleAndName.TabIndex = 1
        Me.CheckBoxTitleAndName.Text = "Title with the name, not in the salutation"
        Me.CheckBoxTitleAndName.UseVisualStyleBackColor = True
        '
        'CheckBoxShowShippingAddress
        '
        Me.CheckBoxShowShippingAddress.AutoSize = True
        Me.CheckBoxShowShippingAddress.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowShippingAddress", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CheckBoxShowShippingAddress.Location = New System.Drawing.Point(12, 64)
        Me.CheckBoxShowShippingAddress.Name = "CheckBoxShowShippingAddress"
        Me.CheckBoxShowShippingAddress.TabIndex = 2
        Me.CheckBoxShowShippingAddress.Text = "Show the shipping address on delivery notes"
        Me.CheckBoxShowShippingAddress.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(176, 100)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(257, 100)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 4
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'DialogAddressSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(344, 135)
        Me.Controls.Add(Me.CheckBoxFirstNameFirst)
        Me.Controls.Add(Me.CheckBoxTitleAndName)
        Me.Controls.Add(Me.CheckBoxShowShippingAddress)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogAddressSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Address settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBoxFirstNameFirst As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTitleAndName As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxShowShippingAddress As System.Windows.Forms.CheckBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
