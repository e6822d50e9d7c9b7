<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogNewOffertNumber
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogNewOffertNumber))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonYes = New System.Windows.Forms.Button
        Me.GroupBoxPrevious = New System.Windows.Forms.GroupBox
        Me.ButtonNo = New System.Windows.Forms.Button
        Me.TextBoxPreviousNumber = New System.Windows.Forms.TextBox
        Me.GroupBoxDate = New System.Windows.Forms.GroupBox
        Me.DateTimePickerDate = New System.Windows.Forms.DateTimePicker
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxPrevious.SuspendLayout()
        Me.GroupBoxDate.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.ButtonYes)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ButtonYes
        '
        Me.ButtonYes.AccessibleDescription = Nothing
        Me.ButtonYes.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonYes, "ButtonYes")
        Me.ButtonYes.BackgroundImage = Nothing
        Me.ButtonYes.Font = Nothing
        Me.ButtonYes.Image = My.Resources.Resources.OK
        Me.ButtonYes.Name = "ButtonYes"
        Me.ButtonYes.UseVisualStyleBackColor = True
        '
        'GroupBoxPrevious
        '
        Me.GroupBoxPrevious.AccessibleDescription = Nothing
        Me.GroupBoxPrevious.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxPrevious, "GroupBoxPrevious")
        Me.GroupBoxPrevious.BackgroundImage = Nothing
        Me.GroupBoxPrevious.Controls.Add(Me.ButtonNo)
        Me.GroupBoxPrevious.Controls.Add(Me.TextBoxPreviousNumber)
        Me.GroupBoxPrevious.Font = Nothing
        Me.GroupBoxPrevious.Name = "GroupBoxPrevious"
        Me.GroupBoxPrevious.TabStop = False
        '
        'ButtonNo
        '
        Me.ButtonNo.AccessibleDescription = Nothing
        Me.ButtonNo.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonNo, "ButtonNo")
        Me.ButtonNo.BackgroundImage = Nothing
        Me.ButtonNo.Font = Nothing
        Me.ButtonNo.Name = "ButtonNo"
        Me.ButtonNo.UseVisualStyleBackColor = True
        '
        'TextBoxPreviousNumber
        '
        Me.TextBoxPreviousNumber.AccessibleDescription = Nothing
        Me.TextBoxPreviousNumber.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxPreviousNumber, "TextBoxPreviousNumber")
        Me.TextBoxPreviousNumber.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxPreviousNumber.BackgroundImage = Nothing
        Me.TextBoxPreviousNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxPreviousNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBoxPreviousNumber.Name = "TextBoxPreviousNumber"
        '
        'GroupBoxDate
        '
        Me.GroupBoxDate.AccessibleDescription = Nothing
        Me.GroupBoxDate.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxDate, "GroupBoxDate")
        Me.GroupBoxDate.BackgroundImage = Nothing
        Me.GroupBoxDate.Controls.Add(Me.DateTimePickerDate)
        Me.GroupBoxDate.Font = Nothing
        Me.GroupBoxDate.Name = "GroupBoxDate"
        Me.GroupBoxDate.TabStop = False
        '
        'DateTimePickerDate
        '
        Me.DateTimePickerDate.AccessibleDescription = Nothing
        Me.DateTimePickerDate.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerDate, "DateTimePickerDate")
        Me.DateTimePickerDate.BackgroundImage = Nothing
        Me.DateTimePickerDate.CalendarFont = Nothing
        Me.DateTimePickerDate.CustomFormat = Nothing
        Me.DateTimePickerDate.Font = Nothing
        Me.DateTimePickerDate.Name = "DateTimePickerDate"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.AccessibleDescription = Nothing
        Me.ButtonCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.BackgroundImage = Nothing
        Me.ButtonCancel.Font = Nothing
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'DialogNewOffertNumber
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.GroupBoxDate)
        Me.Controls.Add(Me.GroupBoxPrevious)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogNewOffertNumber"
        Me.ShowInTaskbar = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBoxPrevious.ResumeLayout(False)
        Me.GroupBoxPrevious.PerformLayout()
        Me.GroupBoxDate.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonYes As System.Windows.Forms.Button
    Friend WithEvents GroupBoxPrevious As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonNo As System.Windows.Forms.Button
    Friend WithEvents TextBoxPreviousNumber As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxDate As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePickerDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
