''' <summary>
''' A settings dialog that shows the stored customer-display options from My.MySettings and keeps
''' its controls in step. On load, the settings choose which radio button is checked, whether the
''' radio buttons are enabled, and the text of the customer-button label. Afterwards the two check
''' boxes update the same controls live, without reading the settings again.
''' </summary>
Public Class DialogCustomersSettings
    ''' <summary>
    ''' Shared by the message box and the label; strings are looked up by key in
    ''' MyBusiness.WinFormStrings, embedded in the executing assembly.
    ''' </summary>
    Dim rm As New System.Resources.ResourceManager("MyBusiness.WinFormStrings", _
            System.Reflection.Assembly.GetExecutingAssembly())

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult lets the caller of ShowDialog see OK after Close ends the dialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DialogCustomersSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    Private Sub DialogCustomersSettings_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' When this handler gets a single quote, it shows a notice and marks the key handled so it
        ' goes no further.
        If (e.KeyChar) = ("'") Then
            MsgBox(rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If
    End Sub

    Private Sub DialogCustomersSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The two radio buttons are set as a pair, so one of them reflects the stored value;
            ' if reading the setting throws, the designer state is kept.
            If My.MySettings.Default.DisplayCustomerSearchFirst = False Then
                RadioButtonSearchList.Checked = False
                RadioButtonCustomerDetails.Checked = True
            ElseIf My.MySettings.Default.DisplayCustomerSearchFirst = True Then
                RadioButtonSearchList.Checked = True
                RadioButtonCustomerDetails.Checked = False
            End If
        Catch ex As Exception
        End Try

        ' Like CheckBoxDisplayAutomatic_CheckedChanged, automatic display disables both choices,
        ' but this branch follows the stored setting.
        If My.MySettings.Default.DisplayCustomerAutomatic = False Then
            RadioButtonSearchList.Enabled = True
            RadioButtonCustomerDetails.Enabled = True
        ElseIf My.MySettings.Default.DisplayCustomerAutomatic = True Then
            RadioButtonSearchList.Enabled = False
            RadioButtonCustomerDetails.Enabled = False
        End If

        LabelButtonRefresh()
    End Sub

    Private Sub CheckBoxDisplayAutomatic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDisplayAutomatic.CheckedChanged
        If CheckBoxDisplayAutomatic.Checked = False Then
            RadioButtonSearchList.Enabled = True
            RadioButtonCustomerDetails.Enabled = True
        ElseIf CheckBoxDisplayAutomatic.Checked = True Then
            RadioButtonSearchList.Enabled = False
            RadioButtonCustomerDetails.Enabled = False
        End If
    End Sub
    Private Sub LabelButtonRefresh()
        Try
            ' If ShowAllCustomers is true the label gets String32, otherwise String33; if the
            ' lookup fails the label is left unchanged.
            If My.MySettings.Default.ShowAllCustomers = True Then
                LabelCustomerButton.Text = rm.GetString("String32")
            Else
                LabelCustomerButton.Text = rm.GetString("String33")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBoxButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxButton.CheckedChanged
        Try
            ' Uses the same text mapping as LabelButtonRefresh, but follows the check box's
            ' current state.
            If CheckBoxButton.Checked = True Then
                LabelCustomerButton.Text = rm.GetString("String32")
            Else
                LabelCustomerButton.Text = rm.GetString("String33")
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
