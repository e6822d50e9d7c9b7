' Part of the invoice form that hands the customer entered on the invoice to the customer dialog
' and opens the address-settings and memo dialogs. The new-customer path first checks for a name,
' then replaces the customer dialog with a fresh instance, shows it, presses its new-item button
' and only then copies the invoice's address fields into it. Each step sits in its own Try with an
' empty Catch, so a failure in one step does not stop the steps after it. The address-settings
' dialog is likewise disposed before each modal opening, while the memo dialog is not.
Partial Public Class FormWriteInvoice
    Inherits System.Windows.Forms.Form

    Private Sub ButtonNewCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewCustomer.Click
        ' The flag is set before the name check, so it stays True even when the check exits early.
        FormWriteInvoiceButtonNewCustomerClicked = True
        Try
            ' Both fields are trimmed before being joined, so a company of "  " with an empty
            ' family name still counts as empty and stops the command.
            If CStr(TextBoxCompany.Text.Trim & FamilyNameTextBox.Text.Trim) = String.Empty Then
                ' Focus goes to whichever name field the company checkbox makes the required one.
                If CheckBoxCompany.Checked = True Then
                    TextBoxCompany.Focus()
                Else
                    FamilyNameTextBox.Focus()
                End If
                MessageBox.Show(rm.GetString("String81"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        Try
            ' Disposing first makes the next reference to the dialog use a new instance, so no
            ' entries from an earlier opening remain.
            DialogCustomers.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogCustomers.Show()
        Catch ex As Exception

        End Try
        Try
            DialogCustomers.ButtonNewItem.PerformClick()
        Catch ex As Exception

        End Try
        Try
            TransferCustomerData()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The dialog's company checkbox is set to match this form's, then eleven text values are
    ''' copied one to one; the country text box feeds the dialog's country combo box.
    ''' </summary>
    Private Sub TransferCustomerData()
        If CheckBoxCompany.Checked = True Then
            DialogCustomers.CheckBoxCompany.Checked = True
        Else
            DialogCustomers.CheckBoxCompany.Checked = False
        End If
        DialogCustomers.TextBoxCompany.Text = TextBoxCompany.Text
        DialogCustomers.ComboBoxAnrede.Text = ComboBoxAnrede.Text
        DialogCustomers.TextBoxTitle.Text = TextBoxTitle.Text
        DialogCustomers.FamilyNameTextBox.Text = FamilyNameTextBox.Text
        DialogCustomers.GivenNameTextBox.Text = GivenNameTextBox.Text
        DialogCustomers.StreetTextBox.Text = TextBoxStreet.Text
        DialogCustomers.PostCodeTextBox.Text = TextBoxPostcode.Text
        DialogCustomers.CityTextBox.Text = TextBoxCity.Text
        DialogCustomers.CountryComboBox.Text = TextBoxCountry.Text
        DialogCustomers.TextBoxUID.Text = TextBoxUID.Text
        DialogCustomers.TextBoxTaxID.Text = TextBoxTaxID.Text
    End Sub
    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        Try
            DialogAddressSettings.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogAddressSettings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LabelTitle_Click(sender As Object, e As EventArgs) Handles LabelTitle.Click
        Try
            DialogAddressSettings.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogAddressSettings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LabelLastName_Click(sender As Object, e As EventArgs) Handles LabelLastName.Click
        Try
            DialogAddressSettings.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogAddressSettings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ButtonMemo_Click(sender As Object, e As EventArgs) Handles ButtonMemo.Click
        Try
            ' The memo dialog is not disposed first, so the same instance is shown again and keeps
            ' what was entered earlier.
            DialogInvoiceMemo.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
End Class
