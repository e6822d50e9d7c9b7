<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogInvoiceListFilter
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
        Me.GroupBoxPeriod = New System.Windows.Forms.GroupBox
        Me.LabelFrom = New System.Windows.Forms.Label
        Me.DateTimePickerFrom = New System.Windows.Forms.DateTimePicker
        Me.LabelTo = New System.Windows.Forms.Label
        Me.DateTimePickerTo = New System.Windows.Forms.DateTimePicker
        Me.GroupBoxStatus = New System.Windows.Forms.GroupBox
        Me.RadioButtonAll = New System.Windows.Forms.RadioButton
        Me.RadioButtonPaid = New System.Windows.Forms.RadioButton
        Me.RadioButtonUnpaid = New System.Windows.Forms.RadioButton
        Me.RadioButtonOverdue = New System.Windows.Forms.RadioButton
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBoxPeriod.SuspendLayout()
        Me.GroupBoxStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxPeriod
        '
        Me.GroupBoxPeriod.Controls.Add(Me.LabelFrom)
        Me.GroupBoxPeriod.Controls.Add(Me.DateTimePickerFrom)
        Me.GroupBoxPeriod.Controls.Add(Me.LabelTo)
        Me.GroupBoxPeriod.Controls.Add(Me.DateTimePickerTo)
        Me.GroupBoxPeriod.Location = New System.Drawing.Point(12, 12)
        Me.GroupBoxPeriod.Name = "GroupBoxPeriod"
        Me.GroupBoxPeriod.Size = New System.Drawing.Size(300, 84)
        Me.GroupBoxPeriod.TabStop = False
        Me.GroupBoxPeriod.Text = "Invoice date"
        '
        'LabelFrom
        '
        Me.LabelFrom.Location = New System.Drawing.Point(12, 24)
        Me.LabelFrom.Name = "LabelFrom"
        Me.LabelFrom.Size = New System.Drawing.Size(60, 20)
        Me.LabelFrom.Text = "From"
        '
        'DateTimePickerFrom
        '
        Me.DateTimePickerFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePickerFrom.Location = New System.Drawing.Point(80, 21)
        Me.DateTimePickerFrom.Name = "DateTimePickerFrom"
        Me.DateTimePickerFrom.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerFrom.TabIndex = 0
        '
        'LabelTo
        '
        Me.LabelTo.Location = New System.Drawing.Point(12, 52)
        Me.LabelTo.Name = "LabelTo"
        Me.LabelTo.Size = New System.Drawing.Size(60, 20)
        Me.LabelTo.Text = "To"
        '
        'DateTimePickerTo
        '
        Me.DateTimePickerTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePickerTo.Location = New System.Drawing.Point(80, 49)
        Me.DateTimePickerTo.Name = "DateTimePickerTo"
        Me.DateTimePickerTo.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerTo.TabIndex = 1
        '
        'GroupBoxStatus
        '
        Me.GroupBoxStatus.Controls.Add(Me.RadioButtonAll)
        Me.GroupBoxStatus.Controls.Add(Me.RadioButtonPaid)
        Me.GroupBoxStatus.Controls.Add(Me.RadioButtonUnpaid)
        Me.GroupBoxStatus.Controls.Add(Me.RadioButtonOverdue)
        Me.GroupBoxStatus.Location = New System.Drawing.Point(12, 104)
        Me.GroupBoxStatus.Name = "GroupBoxStatus"
        Me.GroupBoxStatus.Size = New System.Drawing.Size(300, 76)
        Me.GroupBoxStatus.TabStop = False
        Me.GroupBoxStatus.Text = "Status"
        '
        'RadioButtonAll
        '
        Me.RadioButtonAll.Checked = True
        Me.RadioButtonAll.Location = New System.Drawing.Point(12, 20)
        Me.RadioButtonAll.Name = "RadioButtonAll"
        Me.RadioButtonAll.Size = New System.Drawing.Size(130, 22)
        Me.RadioButtonAll.TabIndex = 2
        Me.RadioButtonAll.TabStop = True
        Me.RadioButtonAll.Tag = "All"
        Me.RadioButtonAll.Text = "All"
        '
        'RadioButtonPaid
        '
        Me.RadioButtonPaid.Location = New System.Drawing.Point(150, 20)
        Me.RadioButtonPaid.Name = "RadioButtonPaid"
        Me.RadioButtonPaid.Size = New System.Drawing.Size(130, 22)
        Me.RadioButtonPaid.TabIndex = 3
        Me.RadioButtonPaid.Tag = "Paid"
        Me.RadioButtonPaid.Text = "Paid"
        '
        'RadioButtonUnpaid
        '
        Me.RadioButtonUnpaid.Location = New System.Drawing.Point(12, 46)
        Me.RadioButtonUnpaid.Name = "RadioButtonUnpaid"
        Me.RadioButtonUnpaid.Size = New System.Drawing.Size(130, 22)
        Me.RadioButtonUnpaid.TabIndex = 4
        Me.RadioButtonUnpaid.Tag = "Unpaid"
        Me.RadioButtonUnpaid.Text = "Unpaid"
        '
        'RadioButtonOverdue
        '
        Me.RadioButtonOverdue.Location = New System.Drawing.Point(150, 46)
        Me.RadioButtonOverdue.Name = "RadioButtonOverdue"
        Me.RadioButtonOverdue.Size = New System.Drawing.Size(130, 22)
        Me.RadioButtonOverdue.TabIndex = 5
        Me.RadioButtonOverdue.Tag = "Overdue"
        Me.RadioButtonOverdue.Text = "Overdue"
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(126, 190)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(90, 25)
        Me.OK_Button.TabIndex = 6
        Me.OK_Button.Text = "Show"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(222, 190)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(90, 25)
        Me.Cancel_Button.TabIndex = 7
        Me.Cancel_Button.Text = "Close"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'DialogInvoiceListFilter
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(324, 227)
        Me.Controls.Add(Me.GroupBoxPeriod)
        Me.Controls.Add(Me.GroupBoxStatus)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogInvoiceListFilter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoices by period and status"
        Me.GroupBoxPeriod.ResumeLayout(False)
        Me.GroupBoxStatus.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxPeriod As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFrom As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelTo As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBoxStatus As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonAll As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPaid As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonUnpaid As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonOverdue As System.Windows.Forms.RadioButton
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
