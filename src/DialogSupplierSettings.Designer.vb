<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogSupplierSettings
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogSupplierSettings))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupBoxSort = New System.Windows.Forms.GroupBox()
        Me.ComboBoxSort = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxAutoResizeRow = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSort.SuspendLayout()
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
        'GroupBoxSort
        '
        Me.GroupBoxSort.AccessibleDescription = Nothing
        Me.GroupBoxSort.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxSort, "GroupBoxSort")
        Me.GroupBoxSort.BackgroundImage = Nothing
        Me.GroupBoxSort.Controls.Add(Me.ComboBoxSort)
        Me.GroupBoxSort.Font = Nothing
        Me.GroupBoxSort.Name = "GroupBoxSort"
        Me.GroupBoxSort.TabStop = False
        '
        'ComboBoxSort
        '
        Me.ComboBoxSort.AccessibleDescription = Nothing
        Me.ComboBoxSort.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxSort, "ComboBoxSort")
        Me.ComboBoxSort.BackgroundImage = Nothing
        Me.ComboBoxSort.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SortSupplierBy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxSort.Font = Nothing
        Me.ComboBoxSort.FormattingEnabled = True
        Me.ComboBoxSort.Items.AddRange(New Object() {resources.GetString("ComboBoxSort.Items"), resources.GetString("ComboBoxSort.Items1")})
        Me.ComboBoxSort.Name = "ComboBoxSort"
        Me.ComboBoxSort.Text = My.MySettings.Default.SortSupplierBy
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.CheckBoxAutoResizeRow)
        Me.GroupBox1.Controls.Add(Me.GroupBoxSort)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CheckBoxAutoResizeRow
        '
        Me.CheckBoxAutoResizeRow.AccessibleDescription = Nothing
        Me.CheckBoxAutoResizeRow.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxAutoResizeRow, "CheckBoxAutoResizeRow")
        Me.CheckBoxAutoResizeRow.BackgroundImage = Nothing
        Me.CheckBoxAutoResizeRow.Checked = My.MySettings.Default.SupplierAutoResizeRow
        Me.CheckBoxAutoResizeRow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAutoResizeRow.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SupplierAutoResizeRow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxAutoResizeRow.Font = Nothing
        Me.CheckBoxAutoResizeRow.Name = "CheckBoxAutoResizeRow"
        Me.CheckBoxAutoResizeRow.UseVisualStyleBackColor = True
        '
        'DialogSupplierSettings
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
        Me.Name = "DialogSupplierSettings"
        Me.ShowInTaskbar = False
        Me.GroupBoxSort.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAutoResizeRow As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxSort As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSort As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
