' Fills the offer form's customer fields from the customer table and switches them between a
' private and a company layout. A customer is picked either by customer number (grid double click,
' or a number preset on FORM_MAIN) in TakeOverCustomerFromDGV, or by the name in the search box in
' TakeOverCustomer. Both copy one matching DataRow into locals and class fields, write them to the
' text boxes, and end with SetPrivateOrCompany, which reads CheckBoxCompany and the class-level
' Title and Anrede they just set. DeleteCustomerDetails empties the same fields and FORM_MAIN's
' prm values. The second region adds and deletes rows of the standard-text tables, saving each
' change at once through one TableAdapterManager.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class FormWriteOffert
  Inherits System.Windows.Forms.Form

#Region "Customer Handling"


  ''' <summary>
  ''' transfer customer details from datagrid into the texboxes
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub TakeOverCustomerFromDGV()
    ' The outer Try swallows any error without a message, so a failure leaves the form filled only
    ' as far as it got.
    Try
      Dim custName As String
      Dim compName As String
      Dim uidMnemo As String
      Dim uid As String
      Dim givenName As String
      Dim familyname As String
      Dim custStreet As String
      Dim postcode As String
      Dim place As String
      Dim country As String

      custName = String.Empty
      ' LieferscheinVerrechnen chooses where the customer number comes from: False reads the
      ' grid's current row, True takes FORM_MAIN.LSVerrCustomerNo.
      Select Case FORM_MAIN.LieferscheinVerrechnen
        Case False
          Try
            ' With no current row, CurrentRow is Nothing and the error is swallowed, so custName
            ' stays empty and the loop only matches rows whose column 1 is empty.
            custName = CustomersDataGridView.CurrentRow.Cells.Item("CustomerNo").Value
          Catch ex As Exception
          End Try
        Case True
          custName = FORM_MAIN.LSVerrCustomerNo
      End Select

      compName = String.Empty
      uidMnemo = String.Empty
      uid = String.Empty
      givenName = String.Empty
      familyname = String.Empty
      custStreet = String.Empty
      postcode = String.Empty
      place = String.Empty
      country = String.Empty

      Try
        ' The loop compares column index 1 as text and does not stop at a match, so when several
        ' rows match, the last one's values win. With no match, the locals stay empty, while the
        ' class fields IsCompany, NoReminder and PayDays keep the values of an earlier call.
        For Each row As System.Data.DataRow In StoreDataSetCustomers.Customers.Rows
          If row.Item(1).ToString = custName Then
            custName = row.Item("CustomerNo").ToString
            ' The text is converted implicitly to the field's type; text that does not convert
            ' throws, and the Catch below shows it and skips the remaining columns of that row.
            IsCompany = row.Item("IsCompany").ToString
            compName = row.Item("CompanyName").ToString
            uidMnemo = row.Item("UIDMnemo").ToString
            uid = row.Item("TaxID").ToString
            Anrede = row.Item("Anrede").ToString
            Title = row.Item("Title").ToString
            givenName = row.Item("GivenName").ToString
            familyname = row.Item("FamilyName").ToString
            custStreet = row.Item("Street").ToString
            postcode = row.Item("PostCode").ToString
            place = row.Item("City").ToString
            country = row.Item("Country").ToString
            NoReminder = row.Item("NoReminder").ToString
            Try
              ' A DBNull or non-numeric PayDays throws here. The fallback shows the setting and
              ' the error, then uses My.Settings.PayDays; if that setting is not numeric either,
              ' Convert.ToInt32 throws to the Catch below.
              PayDays = row.Item("PayDays")
            Catch ex As Exception
              MsgBox(My.Settings.PayDays & " " & ex.Message)
              PayDays = Convert.ToInt32(My.Settings.PayDays)
            End Try
          End If
        Next
      Catch ex As Exception
        MsgBox(ex.Message)
      End Try

      ' The boxes are written after the loop, so with no match they are emptied, while
      ' TextBoxCustomerNo still shows the number that was searched for.
      TextBoxCustomerNo.Text = custName
      TextBoxTitle.Text = Title
      GivenNameTextBox.Text = givenName
      FamilyNameTextBox.Text = familyname
      TextBoxStreet.Text = custStreet
      TextBoxPostcode.Text = postcode
      TextBoxCity.Text = place
      TextBoxCountry.Text = country
      TextBoxUID.Text = uidMnemo
      TextBoxTaxID.Text = uid
      ' NumericUpDown.Value throws if PayDays is outside Minimum..Maximum. The error is shown and
      ' the company checkbox and SetPrivateOrCompany still run.
      Try
        PayDaysNumericUpDown.Value = PayDays
      Catch ex As Exception
        MsgBox(ex.Message)
      End Try

      ' A private customer gets an empty company box. Setting Checked raises
      ' CheckBoxCompany_CheckedChanged only when the state changes, so the explicit
      ' SetPrivateOrCompany call below also covers the case where it stays the same.
      Select Case IsCompany
        Case True 'C_BOOL
          CheckBoxCompany.Checked = True
          TextBoxCompany.Text = compName.Trim
        Case False 'C_BOOL
          CheckBoxCompany.Checked = False
          TextBoxCompany.Text = ""
      End Select

      Try
        SetPrivateOrCompany()
      Catch ex As Exception
      End Try

    Catch ex As Exception
    End Try
  End Sub

  ''' <summary>
  ''' Change the visibility and sets some texts
  ''' to tell the user if he is private or Company
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub SetPrivateOrCompany()
    ' The layout follows CheckBoxCompany. Private enables the title and restores the salutation
    ' from Anrede; company enables the company, UID and tax fields and writes resource String27 as
    ' salutation. Both branches keep FORM_MAIN.CustomerIsCompany equal to the check box.
    Select Case CheckBoxCompany.Checked
      Case False
        TextBoxCompany.Enabled = False
        TextBoxTitle.Enabled = True
        ' Title is restored in both branches, so a Title changed since the last copy overwrites
        ' whatever the user typed.
        TextBoxTitle.Text = Title
        TextBoxUID.Enabled = False
        TextBoxTaxID.Enabled = False
        LabelPrivate.Text = rm.GetString("String36")
        ComboBoxAnrede.Text = Anrede
        ComboBoxAnrede.Focus()
        ComboBoxAnrede.Focus()
        FORM_MAIN.CustomerIsCompany = False
        LabelCompany.Enabled = False

      Case True
        TextBoxCompany.Enabled = True
        TextBoxTitle.Enabled = False
        TextBoxTitle.Text = Title
        TextBoxUID.Enabled = True
        TextBoxTaxID.Enabled = True
        LabelPrivate.Text = rm.GetString("String37")
        ComboBoxAnrede.Text = rm.GetString("String27")
        TextBoxCompany.Focus()
        FORM_MAIN.CustomerIsCompany = True
        LabelCompany.Enabled = True
    End Select

  End Sub

  ''' <summary>
  ''' CleanUp form
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub DeleteCustomerDetails()
    ' Errors are swallowed, so a failure leaves the remaining fields as they were.
    Try
      ComboBoxSearch.Text = String.Empty
      TextBoxCustomerNo.Text = String.Empty
      TextBoxCompany.Text = String.Empty
      ComboBoxAnrede.Text = String.Empty
      TextBoxTitle.Text = String.Empty
      GivenNameTextBox.Text = String.Empty
      FamilyNameTextBox.Text = String.Empty
      TextBoxStreet.Text = String.Empty
      TextBoxPostcode.Text = String.Empty
      TextBoxCity.Text = String.Empty
      TextBoxCountry.Text = String.Empty
      TextBoxTaxID.Text = String.Empty
      TextBoxUID.Text = String.Empty
      Title = String.Empty
      Anrede = String.Empty
      TextBoxTitle.Enabled = True
      ' Title and Anrede are emptied before the check box. If it was checked, the change event
      ' runs SetPrivateOrCompany's private branch, which writes those empty values back into the
      ' title and salutation boxes.
      CheckBoxCompany.Checked = False

      ' The prm customer values on FORM_MAIN are emptied together with the form, so none of them
      ' keep the former customer.
      FORM_MAIN.prmCustomerAnrede = String.Empty
      FORM_MAIN.prmFirstName = String.Empty
      FORM_MAIN.prmLastName = String.Empty
      FORM_MAIN.prmCustomerAddress = String.Empty
      FORM_MAIN.prmCustomerCity = String.Empty
      FORM_MAIN.prmCustomerCountry = String.Empty
      FORM_MAIN.prmCustomerUID = String.Empty
      FORM_MAIN.prmCustomerTaxID = String.Empty

      Try
        CustomersDataGridView.ClearSelection()
      Catch ex As Exception
      End Try
    Catch ex As Exception
    End Try
  End Sub

  ''' <summary>
  ''' Clear all customer data from form
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
    DeleteCustomerDetails()
  End Sub

  ''' <summary>
  ''' Select customer key (store plz)
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub CustomersDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.CellClick
    ' Each click tries to bind the PayDays box's Value to CustomersBindingSource. DataBindings.Add
    ' throws when Value is already bound, so after the first click these attempts fail silently
    ' and the existing binding stays in place.
    Try
      PayDaysNumericUpDown.DataBindings.Add(New Binding("Value", CustomersBindingSource, "PayDays", True))
    Catch ex As Exception
    End Try

    Try
      ' The clicked row's CustCompName goes into the search box, where TakeOverCustomer
      ' (ButtonAccept) looks it up by name.
      ComboBoxSearch.Text = CustomersDataGridView.CurrentRow.Cells.Item("CustCompName").Value
    Catch ex As Exception
    End Try

    PayDaysNumericUpDown.Refresh()
  End Sub

  ''' <summary>
  ''' Select customer with double click
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub CustomersDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.CellDoubleClick
    ' Clearing first empties fields the copy does not set, such as the search box, before the
    ' customer of the current grid row is copied in.
    DeleteCustomerDetails()
    Try
      TakeOverCustomerFromDGV()
    Catch ex As Exception
    End Try
  End Sub

  ''' <summary>
  ''' Open customer formular
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub ButtonNewCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewCustomer.Click
    ' The flag is set before the check, so it stays True even when the method leaves early.
    Me.FormWriteOffertButtonNewCustomerClicked = True
    Try
      ' The trimmed texts are joined, so the test fails only when both are blank. For example,
      ' company "" and family name "Muster" give "Muster", and the dialog opens.
      If TextBoxCompany.Text.Trim & FamilyNameTextBox.Text.Trim = String.Empty Then
        Select Case CheckBoxCompany.Checked
          Case True
            TextBoxCompany.Focus()
          Case Else
            FamilyNameTextBox.Focus()
        End Select
        MessageBox.Show(rm.GetString("String81"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Exit Sub
      End If
    Catch ex As Exception
    End Try

    Try
      ' Disposing the default instance makes the next reference to DialogCustomers create a new
      ' form, so Show opens a fresh dialog, not one holding an earlier entry.
      DialogCustomers.Dispose()
    Catch ex As Exception
    End Try

    Try
      DialogCustomers.Show()
    Catch ex As Exception
    End Try

    Try
      ' The new-item click runs before TransferCustomerData, so the form's values are written
      ' after whatever that click does to the dialog's fields.
      DialogCustomers.ButtonNewItem.PerformClick()
    Catch ex As Exception
    End Try


    Try
      TransferCustomerData()
    Catch ex As Exception
    End Try

  End Sub

  ''' <summary>
  ''' Transfer new customer details after using the
  ''' new customer button from writeoffert form
  ''' to the customer form
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub TransferCustomerData()
    ' Each field is copied across under its counterpart's name. The country text box feeds the
    ' dialog's CountryComboBox text, so it need not match one of the combo box's entries.
    Select Case CheckBoxCompany.Checked
      Case True ' Company
        DialogCustomers.CheckBoxCompany.Checked = True
      Case Else ' Private
        DialogCustomers.CheckBoxCompany.Checked = False
    End Select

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

  ''' <summary>
  ''' Change to company or Private
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub CheckBoxCompany_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCompany.CheckedChanged
    ' This runs both for user clicks and whenever code changes Checked, as the customer copy and
    ' DeleteCustomerDetails do.
    Try
      SetPrivateOrCompany()
    Catch ex As Exception
    End Try
  End Sub


  ''' <summary>
  ''' Search customer with textfield
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub LabelSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ComboBoxSearch.Focus()
    ComboBoxSearch.Text = String.Empty
  End Sub

  Private Sub ButtonAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    TakeOverCustomer()
  End Sub

  ''' <summary>
  ''' Looks the customer up by the name typed in the search box, not by customer number. The loop
  ''' has no surrounding Try, so a conversion error here leaves the method.
  ''' </summary>
  Private Sub TakeOverCustomer()
    Dim custName As String = String.Empty
    Dim compName As String = String.Empty
    Dim uidMnemo As String = String.Empty
    Dim uid As String = String.Empty
    Dim givenName As String
    Dim familyname As String
    Dim custStreet As String
    Dim postcode As String
    Dim place As String
    Dim country As String
    Dim prmName As String = String.Empty
    ' VB names ignore case, so this local hides the class-level NoReminder. That field is
    ' therefore set through Me in this method.
    Dim noReminder As Boolean = False

    ' Only the search text is trimmed before the exact comparison: " Acme " becomes "Acme", which
    ' equals a stored "Acme" but not a stored "Acme ".
    prmName = Trim(ComboBoxSearch.Text)

    givenName = String.Empty
    familyname = String.Empty
    custStreet = String.Empty
    postcode = String.Empty
    place = String.Empty
    country = String.Empty

    For Each row As System.Data.DataRow In StoreDataSetCustomers.Customers.Rows
      ' Columns are addressed by position, so these indexes must match the column order of the
      ' Customers table. As in the grid path, the last matching row wins.
      If row.Item(5).ToString = prmName Then
        custName = row.Item(1).ToString
        IsCompany = row.Item(4).ToString
        compName = Trim(row.Item(5).ToString)
        uidMnemo = row.Item(8).ToString
        uid = row.Item(9).ToString
        Anrede = row.Item(10).ToString
        Title = row.Item(11).ToString
        givenName = row.Item(12).ToString
        familyname = row.Item(13).ToString
        custStreet = row.Item(14).ToString
        postcode = row.Item(15).ToString
        place = row.Item(16).ToString
        country = row.Item(17).ToString
        ' The NoReminder text is converted to Boolean for the local, then copied to the class
        ' field through Me.
        noReminder = row.Item("NoReminder").ToString
        Me.NoReminder = noReminder
        Try
          PayDays = row.Item("PayDays")
        Catch ex As Exception
          MsgBox(My.Settings.PayDays & " " & ex.Message)
          PayDays = Convert.ToInt32(My.Settings.PayDays)
        End Try
      End If
    Next

    TextBoxCustomerNo.Text = custName
    TextBoxTitle.Text = Title
    GivenNameTextBox.Text = givenName
    FamilyNameTextBox.Text = familyname
    TextBoxStreet.Text = custStreet
    TextBoxPostcode.Text = postcode
    TextBoxCity.Text = place
    TextBoxCountry.Text = country
    TextBoxUID.Text = uidMnemo
    TextBoxTaxID.Text = uid
    Try
      PayDaysNumericUpDown.Value = PayDays
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
    ' For a private customer TextBoxCompany keeps its current text; SetPrivateOrCompany only
    ' disables it.
    Select Case IsCompany
      Case True 'C_BOOL
        CheckBoxCompany.Checked = True
        TextBoxCompany.Text = Trim(compName)
      Case False 'C_BOOL
        CheckBoxCompany.Checked = False

    End Select

    Try
      SetPrivateOrCompany()
    Catch ex As Exception
    End Try
  End Sub

  ''' <summary>
  ''' Clear form from data
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub ButtonDeleteCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    DeleteCustomerDetails()
  End Sub

  ''' <summary>
  ''' Show customerlist
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub ShowCustomerListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    My.Settings.ShowOfferCustomerList = True
    GroupBoxCustomerList.Visible = True
    HideCustomerListToolStripMenuItem.Checked = False
  End Sub

  ''' <summary>
  ''' Hide customerlist
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub HideCustomerListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    My.Settings.ShowOfferCustomerList = False
    GroupBoxCustomerList.Visible = False
    ShowCustomerListToolStripMenuItem.Checked = False
  End Sub


  ''' <summary>
  ''' Search customer with textfield
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub LabelSearch_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSearch.Click
    ' Focusing first and then emptying the box leaves the cursor in an empty search field, ready
    ' for a new name.
    ComboBoxSearch.Focus()
    ComboBoxSearch.Text = String.Empty
  End Sub

  ''' <summary>
  ''' Takes over the customer whose name is in the search box.
  ''' </summary>
  Private Sub ButtonAccept_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAccept.Click
    TakeOverCustomer()
  End Sub

  Private Sub ButtonDeleteCustomer_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteCustomer.Click
    DeleteCustomerDetails()
  End Sub

  ''' <summary>
  ''' The choice is kept in My.Settings, and the other menu item's check mark is cleared.
  ''' </summary>
  Private Sub ShowCustomerListToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowCustomerListToolStripMenuItem.Click
    My.Settings.ShowOfferCustomerList = True
    GroupBoxCustomerList.Visible = True
    HideCustomerListToolStripMenuItem.Checked = False
  End Sub

  ''' <summary>
  ''' The hidden state is stored in My.Settings, and the show item is unchecked.
  ''' </summary>
  Private Sub HideCustomerListToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideCustomerListToolStripMenuItem.Click
    My.Settings.ShowOfferCustomerList = False
    GroupBoxCustomerList.Visible = False
    ShowCustomerListToolStripMenuItem.Checked = False
  End Sub

  ''' <summary>
  ''' Open address settings form
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
    Try
      ' Disposing first makes the default instance build a new dialog, which ShowDialog then opens
      ' modally.
      DialogAddressSettings.Dispose()
    Catch ex As Exception
    End Try
    Try
      DialogAddressSettings.ShowDialog()
    Catch ex As Exception
    End Try
  End Sub

#End Region

#Region "Write Letter Handling"
  Private Sub TabControlOffert_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TabControlOffert.KeyPress
    ' An apostrophe typed while the tab control itself has focus is refused with message
    ' String142; setting e.Handled stops the character from being processed further.
    If e.KeyChar = "'" Then
      MsgBox(rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
      e.Handled = True
    End If
  End Sub


  Private Sub TabControlOffert_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlOffert.SelectedIndexChanged
    Try
      ' Index 1 is the second tab. Opening it clears the grid selection and reapplies the private
      ' or company layout to the fields.
      Select Case TabControlOffert.SelectedIndex
        Case 1
          CustomersDataGridView.ClearSelection()
          SetPrivateOrCompany()
      End Select

    Catch ex As Exception
    End Try
  End Sub

  Private Sub ButtonAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd1.Click
    Try
      ' AddNew then UpdateAll saves the new, still empty row at once. A failed save is shown, and
      ' the row then stays pending in the DataSet until a later UpdateAll.
      Me.OffertIntroductionBindingSource.AddNew()
    Catch ex As Exception
    End Try
    Try
      ' Validate commits pending control edits, EndEdit writes the binding source's current edit
      ' into its DataRow, and UpdateAll then saves every changed table in
      ' DataSet_Store_OffertStandardText.
      Me.Validate()
      Me.OffertIntroductionBindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
      ' Filled again, as a new line of the document is, so the new row carries the number the
      ' database gave it and later saves of the row find it.
      Me.OffertIntroductionTableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertIntroduction)
      ' After the refill, MoveLast makes the last row of the table the current one.
      Me.OffertIntroductionBindingSource.MoveLast()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub ButtonDelete1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete1.Click
    Try
      ' RemoveCurrent marks the current row deleted, and UpdateAll below sends the delete. With no
      ' current row it throws; that error is swallowed, and the save still runs for other pending
      ' changes.
      Me.OffertIntroductionBindingSource.RemoveCurrent()
    Catch ex As Exception
    End Try
    Try
      Me.Validate()
      Me.OffertIntroductionBindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
    Catch ex As Exception
      ' A failed save is shown; the deleted row then remains pending in the DataSet until a later
      ' UpdateAll succeeds.
      MsgBox(ex.Message)
    End Try

  End Sub

  Private Sub ButtonAdd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd2.Click
    Try
      ' Same add, save and refill steps as ButtonAdd1_Click, here for OffertBodytext1.
      Me.OffertBodytext1BindingSource.AddNew()
    Catch ex As Exception
    End Try
    Try
      Me.Validate()
      Me.OffertBodytext1BindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
      ' Filled again, as a new line of the document is, so the new row carries the number the
      ' database gave it and later saves of the row find it.
      Me.OffertBodytext1TableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertBodytext1)
      Me.OffertBodytext1BindingSource.MoveLast()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub ButtonDelete2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete2.Click
    Try
      ' Same remove-and-save steps as ButtonDelete1_Click, here for OffertBodytext1.
      Me.OffertBodytext1BindingSource.RemoveCurrent()
    Catch ex As Exception
    End Try
    Try
      Me.Validate()
      Me.OffertBodytext1BindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try

  End Sub

  Private Sub ButtonAdd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd3.Click
    Try
      ' ButtonAdd3 adds to OffertBodytext2; the button numbers run one ahead of the table numbers.
      Me.OffertBodytext2BindingSource.AddNew()
    Catch ex As Exception
    End Try
    Try
      Me.Validate()
      Me.OffertBodytext2BindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
      ' Filled again, as a new line of the document is, so the new row carries the number the
      ' database gave it and later saves of the row find it.
      Me.OffertBodytext2TableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertBodytext2)
      Me.OffertBodytext2BindingSource.MoveLast()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub ButtonDelete3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete3.Click
    Try
      ' Removes the current OffertBodytext2 row and saves the deletion at once.
      Me.OffertBodytext2BindingSource.RemoveCurrent()
    Catch ex As Exception
    End Try
    Try
      Me.Validate()
      Me.OffertBodytext2BindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub ButtonAdd4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd4.Click
    Try
      ' ButtonAdd4 adds a row to OffertBodytext3.
      Me.OffertBodytext3BindingSource.AddNew()
    Catch ex As Exception
    End Try
    Try
      Me.Validate()
      Me.OffertBodytext3BindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
      ' Filled again, as a new line of the document is, so the new row carries the number the
      ' database gave it and later saves of the row find it.
      Me.OffertBodytext3TableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertBodytext3)
      Me.OffertBodytext3BindingSource.MoveLast()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub ButtonDelete4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete4.Click
    Try
      ' Removes the current OffertBodytext3 row and saves at once.
      Me.OffertBodytext3BindingSource.RemoveCurrent()
    Catch ex As Exception
    End Try
    Try
      Me.Validate()
      Me.OffertBodytext3BindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub ButtonAdd5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd5.Click
    Try
      ' ButtonAdd5 adds a row to OffertBodytext4.
      Me.OffertBodytext4BindingSource.AddNew()
    Catch ex As Exception
    End Try
    Try
      Me.Validate()
      Me.OffertBodytext4BindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
      ' Filled again, as a new line of the document is, so the new row carries the number the
      ' database gave it and later saves of the row find it.
      Me.OffertBodytext4TableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertBodytext4)
      Me.OffertBodytext4BindingSource.MoveLast()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub ButtonAdd6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd6.Click
    Try
      ' ButtonAdd6 adds a row to OffertBodytext5.
      Me.OffertBodytext5BindingSource.AddNew()
    Catch ex As Exception
    End Try
    Try
      Me.Validate()
      Me.OffertBodytext5BindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
      ' Filled again, as a new line of the document is, so the new row carries the number the
      ' database gave it and later saves of the row find it.
      Me.OffertBodytext5TableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertBodytext5)
      Me.OffertBodytext5BindingSource.MoveLast()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub ButtonDelete5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete5.Click
    Try
      ' ButtonDelete5 removes from OffertBodytext4, the same table ButtonAdd5 adds to.
      Me.OffertBodytext4BindingSource.RemoveCurrent()
    Catch ex As Exception
    End Try
    Try
      Me.Validate()
      Me.OffertBodytext4BindingSource.EndEdit()
      Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try

  End Sub

#End Region

End Class
