<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogCustomersSettings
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogCustomersSettings))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupBoxDisplayFirst = New System.Windows.Forms.GroupBox()
        Me.CheckBoxDisplayAutomatic = New System.Windows.Forms.CheckBox()
        Me.RadioButtonCustomerDetails = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSearchList = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBoxUserText = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxUserDate2 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserDate1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxUserText2 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserText1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelCustomerButton = New System.Windows.Forms.Label()
        Me.CheckBoxButton = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxShowState = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoResizeRows = New System.Windows.Forms.CheckBox()
        Me.GroupBoxDisplayFirst.SuspendLayout()
        Me.GroupBoxUserText.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        Me.ToolTip1.SetToolTip(Me.OK_Button, resources.GetString("OK_Button.ToolTip"))
        '
        'GroupBoxDisplayFirst
        '
        Me.GroupBoxDisplayFirst.AccessibleDescription = Nothing
        Me.GroupBoxDisplayFirst.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxDisplayFirst, "GroupBoxDisplayFirst")
        Me.GroupBoxDisplayFirst.BackgroundImage = Nothing
        Me.GroupBoxDisplayFirst.Controls.Add(Me.CheckBoxDisplayAutomatic)
        Me.GroupBoxDisplayFirst.Controls.Add(Me.RadioButtonCustomerDetails)
        Me.GroupBoxDisplayFirst.Controls.Add(Me.RadioButtonSearchList)
        Me.GroupBoxDisplayFirst.Font = Nothing
        Me.GroupBoxDisplayFirst.Name = "GroupBoxDisplayFirst"
        Me.GroupBoxDisplayFirst.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxDisplayFirst, resources.GetString("GroupBoxDisplayFirst.ToolTip"))
        '
        'CheckBoxDisplayAutomatic
        '
        Me.CheckBoxDisplayAutomatic.AccessibleDescription = Nothing
        Me.CheckBoxDisplayAutomatic.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxDisplayAutomatic, "CheckBoxDisplayAutomatic")
        Me.CheckBoxDisplayAutomatic.BackgroundImage = Nothing
        Me.CheckBoxDisplayAutomatic.Checked = My.MySettings.Default.DisplayCustomerAutomatic
        Me.CheckBoxDisplayAutomatic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDisplayAutomatic.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DisplayCustomerAutomatic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDisplayAutomatic.Font = Nothing
        Me.CheckBoxDisplayAutomatic.Name = "CheckBoxDisplayAutomatic"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDisplayAutomatic, resources.GetString("CheckBoxDisplayAutomatic.ToolTip"))
        Me.CheckBoxDisplayAutomatic.UseVisualStyleBackColor = True
        '
        'RadioButtonCustomerDetails
        '
        Me.RadioButtonCustomerDetails.AccessibleDescription = Nothing
        Me.RadioButtonCustomerDetails.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonCustomerDetails, "RadioButtonCustomerDetails")
        Me.RadioButtonCustomerDetails.BackgroundImage = Nothing
        Me.RadioButtonCustomerDetails.Font = Nothing
        Me.RadioButtonCustomerDetails.Name = "RadioButtonCustomerDetails"
        Me.ToolTip1.SetToolTip(Me.RadioButtonCustomerDetails, resources.GetString("RadioButtonCustomerDetails.ToolTip"))
        Me.RadioButtonCustomerDetails.UseVisualStyleBackColor = True
        '
        'RadioButtonSearchList
        '
        Me.RadioButtonSearchList.AccessibleDescription = Nothing
        Me.RadioButtonSearchList.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonSearchList, "RadioButtonSearchList")
        Me.RadioButtonSearchList.BackgroundImage = Nothing
        Me.RadioButtonSearchList.Checked = My.MySettings.Default.DisplayCustomerSearchFirst
        Me.RadioButtonSearchList.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DisplayCustomerSearchFirst", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonSearchList.Font = Nothing
        Me.RadioButtonSearchList.Name = "RadioButtonSearchList"
        Me.RadioButtonSearchList.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButtonSearchList, resources.GetString("RadioButtonSearchList.ToolTip"))
        Me.RadioButtonSearchList.UseVisualStyleBackColor = True
        '
        'GroupBoxUserText
        '
        Me.GroupBoxUserText.AccessibleDescription = Nothing
        Me.GroupBoxUserText.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxUserText, "GroupBoxUserText")
        Me.GroupBoxUserText.BackgroundImage = Nothing
        Me.GroupBoxUserText.Controls.Add(Me.Label4)
        Me.GroupBoxUserText.Controls.Add(Me.Label3)
        Me.GroupBoxUserText.Controls.Add(Me.TextBoxUserDate2)
        Me.GroupBoxUserText.Controls.Add(Me.TextBoxUserDate1)
        Me.GroupBoxUserText.Controls.Add(Me.Label2)
        Me.GroupBoxUserText.Controls.Add(Me.Label1)
        Me.GroupBoxUserText.Controls.Add(Me.TextBoxUserText2)
        Me.GroupBoxUserText.Controls.Add(Me.TextBoxUserText1)
        Me.GroupBoxUserText.Font = Nothing
        Me.GroupBoxUserText.Name = "GroupBoxUserText"
        Me.GroupBoxUserText.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxUserText, resources.GetString("GroupBoxUserText.ToolTip"))
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'TextBoxUserDate2
        '
        Me.TextBoxUserDate2.AccessibleDescription = Nothing
        Me.TextBoxUserDate2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxUserDate2, "TextBoxUserDate2")
        Me.TextBoxUserDate2.BackgroundImage = Nothing
        Me.TextBoxUserDate2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CustomersUserDate2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxUserDate2.Font = Nothing
        Me.TextBoxUserDate2.Name = "TextBoxUserDate2"
        Me.TextBoxUserDate2.Text = My.MySettings.Default.CustomersUserDate2
        Me.ToolTip1.SetToolTip(Me.TextBoxUserDate2, resources.GetString("TextBoxUserDate2.ToolTip"))
        '
        'TextBoxUserDate1
        '
        Me.TextBoxUserDate1.AccessibleDescription = Nothing
        Me.TextBoxUserDate1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxUserDate1, "TextBoxUserDate1")
        Me.TextBoxUserDate1.BackgroundImage = Nothing
        Me.TextBoxUserDate1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CustomersUserDate1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxUserDate1.Font = Nothing
        Me.TextBoxUserDate1.Name = "TextBoxUserDate1"
        Me.TextBoxUserDate1.Text = My.MySettings.Default.CustomersUserDate1
        Me.ToolTip1.SetToolTip(Me.TextBoxUserDate1, resources.GetString("TextBoxUserDate1.ToolTip"))
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'TextBoxUserText2
        '
        Me.TextBoxUserText2.AccessibleDescription = Nothing
        Me.TextBoxUserText2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxUserText2, "TextBoxUserText2")
        Me.TextBoxUserText2.BackgroundImage = Nothing
        Me.TextBoxUserText2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CustomersUserText2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxUserText2.Font = Nothing
        Me.TextBoxUserText2.Name = "TextBoxUserText2"
        Me.TextBoxUserText2.Text = My.MySettings.Default.CustomersUserText2
        Me.ToolTip1.SetToolTip(Me.TextBoxUserText2, resources.GetString("TextBoxUserText2.ToolTip"))
        '
        'TextBoxUserText1
        '
        Me.TextBoxUserText1.AccessibleDescription = Nothing
        Me.TextBoxUserText1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxUserText1, "TextBoxUserText1")
        Me.TextBoxUserText1.BackgroundImage = Nothing
        Me.TextBoxUserText1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CustomersUserText1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxUserText1.Font = Nothing
        Me.TextBoxUserText1.Name = "TextBoxUserText1"
        Me.TextBoxUserText1.Text = My.MySettings.Default.CustomersUserText1
        Me.ToolTip1.SetToolTip(Me.TextBoxUserText1, resources.GetString("TextBoxUserText1.ToolTip"))
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.LabelCustomerButton)
        Me.GroupBox1.Controls.Add(Me.CheckBoxButton)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'LabelCustomerButton
        '
        Me.LabelCustomerButton.AccessibleDescription = Nothing
        Me.LabelCustomerButton.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelCustomerButton, "LabelCustomerButton")
        Me.LabelCustomerButton.Font = Nothing
        Me.LabelCustomerButton.ForeColor = System.Drawing.Color.Navy
        Me.LabelCustomerButton.Name = "LabelCustomerButton"
        Me.ToolTip1.SetToolTip(Me.LabelCustomerButton, resources.GetString("LabelCustomerButton.ToolTip"))
        '
        'CheckBoxButton
        '
        Me.CheckBoxButton.AccessibleDescription = Nothing
        Me.CheckBoxButton.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxButton, "CheckBoxButton")
        Me.CheckBoxButton.BackgroundImage = Nothing
        Me.CheckBoxButton.Checked = My.MySettings.Default.ShowAllCustomers
        Me.CheckBoxButton.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowAllCustomers", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxButton.Font = Nothing
        Me.CheckBoxButton.Name = "CheckBoxButton"
        Me.ToolTip1.SetToolTip(Me.CheckBoxButton, resources.GetString("CheckBoxButton.ToolTip"))
        Me.CheckBoxButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.CheckBoxShowState)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'CheckBoxShowState
        '
        Me.CheckBoxShowState.AccessibleDescription = Nothing
        Me.CheckBoxShowState.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxShowState, "CheckBoxShowState")
        Me.CheckBoxShowState.BackgroundImage = Nothing
        Me.CheckBoxShowState.Checked = My.MySettings.Default.ShowStateField
        Me.CheckBoxShowState.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxShowState.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowStateField", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxShowState.Font = Nothing
        Me.CheckBoxShowState.Name = "CheckBoxShowState"
        Me.ToolTip1.SetToolTip(Me.CheckBoxShowState, resources.GetString("CheckBoxShowState.ToolTip"))
        Me.CheckBoxShowState.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoResizeRows
        '
        Me.CheckBoxAutoResizeRows.AccessibleDescription = Nothing
        Me.CheckBoxAutoResizeRows.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxAutoResizeRows, "CheckBoxAutoResizeRows")
        Me.CheckBoxAutoResizeRows.BackgroundImage = Nothing
        Me.CheckBoxAutoResizeRows.Checked = My.MySettings.Default.CustomersAutoResizeRows
        Me.CheckBoxAutoResizeRows.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAutoResizeRows.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CustomersAutoResizeRows", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxAutoResizeRows.Font = Nothing
        Me.CheckBoxAutoResizeRows.Name = "CheckBoxAutoResizeRows"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoResizeRows, resources.GetString("CheckBoxAutoResizeRows.ToolTip"))
        Me.CheckBoxAutoResizeRows.UseVisualStyleBackColor = True
        '
        'DialogCustomersSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxUserText)
        Me.Controls.Add(Me.GroupBoxDisplayFirst)
        Me.Controls.Add(Me.CheckBoxAutoResizeRows)
        Me.Controls.Add(Me.OK_Button)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "DialogCustomersSettings"
        Me.ShowInTaskbar = False
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBoxDisplayFirst.ResumeLayout(False)
        Me.GroupBoxDisplayFirst.PerformLayout()
        Me.GroupBoxUserText.ResumeLayout(False)
        Me.GroupBoxUserText.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAutoResizeRows As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxDisplayFirst As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxDisplayAutomatic As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonCustomerDetails As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSearchList As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBoxUserText As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxUserText2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserText1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserDate2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserDate1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxButton As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelCustomerButton As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxShowState As System.Windows.Forms.CheckBox

End Class
