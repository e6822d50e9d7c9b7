' Handles the customer tab of the invoice form and the two standard-text lists. A customer is
' taken over either by matching the search box text against the Customers table, or by customer
' number from the selected grid row or FORM_MAIN. The found values fill the text boxes and the
' shared fields IsCompany, Anrede, Title, PayDays and NoReminder, which SetPrivateOrCompany reads
' back. Before the preview, SetCustomerDetails copies the trimmed box values into FORM_MAIN's prm
' fields. Each take-over starts by clearing the boxes with DeleteCustomerDetails, and only after
' that are the new values written.
Partial Public Class FormWriteInvoice
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Sums the TotalPriceNet column of every InvoiceDetails row into the form-level TotalAmountNet
	''' and returns it as an "N2" string, for example 10.5 and 4.25 give "14.75" (separators follow
	''' the current culture). A cell that cannot be read as a number counts as 0 instead of stopping
	''' the sum.
	''' </summary>
	Public Function CalcTotalPriceNet()
		Dim AmountTotalNet As Double
		' Reset first, because TotalAmountNet is a field and would otherwise keep adding up across
		' calls.
		TotalAmountNet = 0
		Dim TablePriceNet As DataTable = StoreDataSetInvoiceDetails.Tables("InvoiceDetails")
		Dim row As DataRow = TablePriceNet.NewRow
		AmountTotalNet = 0

		For Each row In TablePriceNet.Rows
			Try
				AmountTotalNet = row("TotalPriceNet")
			Catch Exception As Exception
				AmountTotalNet = 0
			End Try
			Try
				TotalAmountNet += AmountTotalNet
			Catch ValueExceptionOverflow As Exception

			End Try
		Next
		Return Format(TotalAmountNet, "N2")
	End Function

	Private Sub ButtonCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalc.Click
		' Kill throws when the process is not running, and that is ignored; the Finally still
		' starts it, so a click always ends with one fresh start attempt.
		Try
			'Restart Calculator
			ProcessCalculator.Kill()
		Catch ex As Exception
		Finally
			Try
				ProcessCalculator.Start()
			Catch ex As Exception
			End Try
		End Try
	End Sub

	Private Sub ButtonInvoiceCustomer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonInvoiceCustomer.Click
		' The order matters: the customer values are copied into FORM_MAIN before
		' ShowInvoicePreview runs, so the preview works from what is in the boxes now.
		FinalGutschriftCheck()
		'First set Data
		Me.Cursor = Cursors.WaitCursor
		FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20")
		FORM_MAIN.StatusLabelWait.Visible = True
		SetCustomerDetails()
		'Then open Preview
		Try
			ShowInvoicePreview()
		Catch ex As Exception

		End Try
	End Sub

	''' <summary>
	''' Copies the customer boxes, trimmed, into FORM_MAIN. Any error stops the copy part way
	''' through and is ignored, leaving the fields set so far.
	''' </summary>
	Private Sub SetCustomerDetails()
		Try
			Select Case CheckBoxCompany.Checked
				Case False
					FORM_MAIN.CustomerIsCompany = False
					' The test is on the untrimmed title, so a title of only spaces takes the
					' first branch and, with TitleAndName off, produces the Anrede followed by a
					' single trailing space.
					Select Case TextBoxTitle.Text
						Case Is <> String.Empty
							' With TitleAndName set, the title is left out of the Anrede;
							' otherwise the two are joined, for example "A" and "B" give "A B".
							If My.Settings.TitleAndName = True Then
								FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim
							Else
								FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim + " " + TextBoxTitle.Text.Trim
							End If
						Case String.Empty
							FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim
					End Select
					' Private customers get empty company, UID and tax ID, so values from a
					' company customer taken over earlier do not carry over.
					FORM_MAIN.prmCompanyName = ""
					FORM_MAIN.prmLastName = FamilyNameTextBox.Text.Trim
					FORM_MAIN.prmFirstName = GivenNameTextBox.Text.Trim
					FORM_MAIN.prmCustomerUID = ""
					FORM_MAIN.prmCustomerTaxID = ""
				Case True
					FORM_MAIN.CustomerIsCompany = True
					FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim
					FORM_MAIN.prmCompanyName = TextBoxCompany.Text.Trim
					FORM_MAIN.prmLastName = FamilyNameTextBox.Text.Trim
					FORM_MAIN.prmFirstName = GivenNameTextBox.Text.Trim
					FORM_MAIN.prmCustomerUID = TextBoxUID.Text.Trim
					FORM_MAIN.prmCustomerTaxID = TextBoxTaxID.Text.Trim
			End Select
			FORM_MAIN.prmCustomerNumber = TextBoxCustomerNo.Text.Trim
			FORM_MAIN.prmCustomerAddress = TextBoxStreet.Text.Trim
			' Postcode and city go into one field with a space between them, for example "1010"
			' and "Vienna" give "1010 Vienna"; when both are empty the field is a single space.
			FORM_MAIN.prmCustomerCity = TextBoxPostcode.Text.Trim + " " + TextBoxCity.Text.Trim
			FORM_MAIN.prmCustomerCountry = TextBoxCountry.Text.Trim
		Catch ex As Exception
		End Try
	End Sub

	''' <summary>
	''' Empties every customer box and the matching FORM_MAIN fields, and resets the reminder days
	''' to the configured default.
	''' </summary>
	Private Sub DeleteCustomerDetails()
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
			NumericUpDownReminder.Value = My.Settings.ReminderDays
			TextBoxTitle.Enabled = True
			' When the box was checked, unchecking it raises CheckedChanged, and
			' SetPrivateOrCompany then writes the stored Title and Anrede fields back into their
			' boxes.
			CheckBoxCompany.Checked = False
			NoReminderCheckBox.Checked = False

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
		Catch ERR As Exception
		End Try
	End Sub

	Private Sub ButtonDeleteCustomer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDeleteCustomer.Click
		DeleteCustomerDetails()
	End Sub

	''' <summary>
	''' Fills the search box's autocomplete list from column 5 of every customer row, the same
	''' column TakeOverCustomer compares the search text against.
	''' </summary>
	Private Sub CreateCustomerKeyList()
		Dim autoCompleteCollectionCustomer As AutoCompleteStringCollection = New AutoCompleteStringCollection()
		autoCompleteCollectionCustomer.Clear()
		For Each row As DataRow In StoreDataSetCustomers.Customers.Rows
			autoCompleteCollectionCustomer.Add(row(5).ToString)
		Next
		ComboBoxSearch.AutoCompleteCustomSource = autoCompleteCollectionCustomer
	End Sub

	Private Sub ButtonAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAccept.Click
		TakeOverCustomer()
	End Sub

	''' <summary>
	''' Finds a customer by comparing column 5 with the trimmed search text. The loop does not stop
	''' at a match, so with duplicates the last matching row wins. When nothing matches, the boxes
	''' are emptied, but IsCompany, Anrede, Title and PayDays keep the values from the previous
	''' take-over.
	''' </summary>
	Private Sub TakeOverCustomer()
		' The search text is read before DeleteCustomerDetails empties the search box.
		Dim CustComp As String = String.Empty
		CustComp = Trim(ComboBoxSearch.Text)
		DeleteCustomerDetails()
		Dim CompanyName As String = String.Empty
		Dim CustNum As String = String.Empty
		Dim CustGivenName As String = String.Empty
		Dim CustFamilyName As String = String.Empty
		Dim CustStreet As String = String.Empty
		Dim CustPostcode As String = String.Empty
		Dim CustCity As String = String.Empty
		Dim CustCountry As String = String.Empty
		Dim CustNoReminder As Boolean = False
		Dim CustUIDMnemo As String = ""
		Dim CustTaxID As String = ""

		For Each row As DataRow In StoreDataSetCustomers.Customers.Rows
			If row(5).ToString = CustComp Then
				CustNum = row(1).ToString
				IsCompany = row(4).ToString
				CompanyName = Trim(row(5).ToString)
				CustUIDMnemo = row(8).ToString()
				CustTaxID = row(9).ToString()
				Anrede = row(10).ToString
				Title = row(11).ToString
				CustGivenName = row(12).ToString
				CustFamilyName = row(13).ToString
				CustStreet = row(14).ToString
				CustPostcode = row(15).ToString
				CustCity = row(16).ToString
				CustCountry = row(17).ToString
				CustNoReminder = row("NoReminder").ToString
				Try
					' A PayDays value that cannot be converted (for example DBNull) shows the
					' configured default and the error, then falls back to that default.
					PayDays = row("PayDays")
				Catch ex As Exception
					MsgBox(My.Settings.PayDays & " " & ex.Message)
					PayDays = My.Settings.PayDays
				End Try
			End If
		Next
		TextBoxCustomerNo.Text = CustNum
		TextBoxTitle.Text = Title
		GivenNameTextBox.Text = CustGivenName
		FamilyNameTextBox.Text = CustFamilyName
		TextBoxStreet.Text = CustStreet
		TextBoxPostcode.Text = CustPostcode
		TextBoxCity.Text = CustCity
		TextBoxCountry.Text = CustCountry
		TextBoxUID.Text = CustUIDMnemo
		TextBoxTaxID.Text = CustTaxID
		PayDaysNumericUpDown.Value = PayDays

		' The company name is written only for companies, and the checkbox change then runs
		' SetPrivateOrCompany. The explicit call after it also covers the case where the checkbox
		' did not change.
		Select Case IsCompany
			Case True
				CheckBoxCompany.Checked = True
				TextBoxCompany.Text = Trim(CompanyName)
			Case False
				CheckBoxCompany.Checked = False
		End Select
		Try
			SetPrivateOrCompany()
		Catch ex As Exception

		End Try


		' The Boolean is turned into text and compared with True, so only a stored true value
		' checks the box.
		Select Case CustNoReminder.ToString
			Case True
				NoReminderCheckBox.Checked = True
			Case Else
				NoReminderCheckBox.Checked = False
		End Select
	End Sub

	''' <summary>
	''' Switches the layout between private and company customer. A private customer gets the title
	''' box and the stored Anrede, and the company, UID and tax ID boxes are disabled. A company
	''' gets those boxes enabled and a fixed resource text as Anrede. In both cases
	''' FORM_MAIN.CustomerIsCompany is kept in line with the checkbox.
	''' </summary>
	Private Sub SetPrivateOrCompany()

		Select Case CheckBoxCompany.Checked
			Case False
				TextBoxCompany.Enabled = False
				TextBoxTitle.Enabled = True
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

	Private Sub LabelSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSearch.Click
		ComboBoxSearch.Focus()
		ComboBoxSearch.Text = String.Empty
	End Sub

	''' <summary>
	''' Enter moves focus through the boxes in this cycle: customer number, company, Anrede, title,
	''' family name, given name, street, postcode, city, country, tax ID, and back to customer
	''' number.
	''' </summary>
	Private Sub TextBoxCustomerNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCustomerNo.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				TextBoxCompany.Focus()
		End Select
	End Sub

	Private Sub TextBoxCompany_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCompany.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				ComboBoxAnrede.Focus()
		End Select
	End Sub

	Private Sub ComboBoxAnrede_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxAnrede.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				TextBoxTitle.Focus()
		End Select
	End Sub

	Private Sub TextBoxTitle_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxTitle.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				FamilyNameTextBox.Focus()
		End Select
	End Sub

	Private Sub GivenNameTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GivenNameTextBox.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				TextBoxStreet.Focus()
		End Select
	End Sub

	''' <summary>
	''' Family name comes before given name in the Enter cycle; the given name box then continues to
	''' the street box.
	''' </summary>
	Private Sub FamilyNameTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FamilyNameTextBox.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				GivenNameTextBox.Focus()
		End Select
	End Sub

	Private Sub TextBoxStreet_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxStreet.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				TextBoxPostcode.Focus()
		End Select
	End Sub

	Private Sub TextBoxPostcode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPostcode.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				TextBoxCity.Focus()
		End Select
	End Sub

	Private Sub TextBoxCity_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCity.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				TextBoxCountry.Focus()
		End Select
	End Sub

	Private Sub TextBoxCountry_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCountry.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				TextBoxTaxID.Focus()
		End Select
	End Sub

	Private Sub TextBoxTaxID_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxTaxID.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				TextBoxCustomerNo.Focus()
		End Select
	End Sub

	''' <summary>
	''' The binding is added on every click; once PayDays is already bound, Add throws and the error
	''' is ignored, so only the first click creates it. Putting the company name into the search box
	''' lets ButtonAccept take this customer over by name.
	''' </summary>
	Private Sub CustomersDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.CellClick
		Try
			PayDaysNumericUpDown.DataBindings.Add(New Binding("Value", CustomersBindingSource, "PayDays", True))
		Catch ex As Exception

		End Try
		Try
			ComboBoxSearch.Text = CustomersDataGridView.CurrentRow.Cells("CustCompName").Value
		Catch ex As Exception

		End Try
		PayDaysNumericUpDown.Refresh()
	End Sub

	''' <summary>
	''' The boxes are cleared before the take-over, because TakeOverCustomerFromDGV does not clear
	''' them itself.
	''' </summary>
	Private Sub CustomersDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.CellDoubleClick
		DeleteCustomerDetails()
		Try
			TakeOverCustomerFromDGV()
		Catch ex As Exception
		End Try
	End Sub

	Private Sub ButtonTakeOver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTakeOver.Click
		DeleteCustomerDetails()
		Try
			TakeOverCustomerFromDGV()
		Catch ex As Exception
		End Try
	End Sub

	''' <summary>
	''' Looks a customer up by number (column 1). If a delivery note is being billed, its customer
	''' number is used; otherwise, if an offer is being billed, that customer number is used. Only
	''' when neither applies does the number come from the selected grid row. The delivery-note case
	''' is checked first, so it wins when both flags are set.
	''' </summary>
	Private Sub TakeOverCustomerFromDGV()
		Try
			Dim Number As String = String.Empty
			If FORM_MAIN.LieferscheinVerrechnen = True Or FORM_MAIN.OffertVerrechnen = True Then
				If FORM_MAIN.LieferscheinVerrechnen = True Then
					Number = FORM_MAIN.LSVerrCustomerNo
				ElseIf FORM_MAIN.OffertVerrechnen = True Then
					Number = FORM_MAIN.OffertVerrCustomerNo
				End If
			Else
				Try
					Number = CustomersDataGridView.CurrentRow.Cells("CustomerNo").Value
				Catch ex As Exception
				End Try
			End If
			Dim CompanyName As String = String.Empty
			Dim CustUIDMnemo As String = String.Empty
			Dim CustTaxID As String = String.Empty
			Dim CustNum As String = String.Empty
			Dim CustGivenName As String = String.Empty
			Dim CustFamilyName As String = String.Empty
			Dim CustStreet As String = String.Empty
			Dim CustPostcode As String = String.Empty
			Dim CustCity As String = String.Empty
			Dim CustCountry As String = String.Empty
			Try

				' As in TakeOverCustomer, the last matching row wins. An error while reading rows
				' is shown, and the boxes are then filled with whatever was read before it.
				For Each row As DataRow In StoreDataSetCustomers.Customers.Rows
					If row(1).ToString = Number Then
						Number = row("CustomerNo").ToString
						IsCompany = row("IsCompany").ToString
						CompanyName = row("CompanyName").ToString
						CustUIDMnemo = row("UIDMnemo").ToString()
						CustTaxID = row("TaxID").ToString()
						Anrede = row("Anrede").ToString
						Title = row("Title").ToString
						CustGivenName = row("GivenName").ToString
						CustFamilyName = row("FamilyName").ToString
						CustStreet = row("Street").ToString
						CustPostcode = row("PostCode").ToString
						CustCity = row("City").ToString
						CustCountry = row("Country").ToString
						NoReminder = row("NoReminder").ToString()
						Try
							PayDays = row("PayDays")
						Catch ex As Exception
							MsgBox(My.Settings.PayDays & " " & ex.Message)
							PayDays = My.Settings.PayDays
						End Try
					End If
				Next
			Catch EX As Exception
				MsgBox(EX.Message)
			End Try

			TextBoxCustomerNo.Text = Number
			TextBoxTitle.Text = Title
			GivenNameTextBox.Text = CustGivenName
			FamilyNameTextBox.Text = CustFamilyName
			TextBoxStreet.Text = CustStreet
			TextBoxPostcode.Text = CustPostcode
			TextBoxCity.Text = CustCity
			TextBoxCountry.Text = CustCountry
			TextBoxUID.Text = CustUIDMnemo
			TextBoxTaxID.Text = CustTaxID
			PayDaysNumericUpDown.Value = PayDays

			' Unlike TakeOverCustomer, a private customer here also empties the company box.
			Select Case IsCompany
				Case True
					CheckBoxCompany.Checked = True
					TextBoxCompany.Text = CompanyName.Trim
				Case False
					CheckBoxCompany.Checked = False
					TextBoxCompany.Text = ""
			End Select
			Try
				SetPrivateOrCompany()
			Catch ex As Exception

			End Try
			Select Case NoReminder.ToString
				Case True
					NoReminderCheckBox.Checked = True
				Case Else
					NoReminderCheckBox.Checked = False
			End Select

		Catch ex As Exception

		End Try
	End Sub

	Private Sub CheckBoxCompany_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCompany.CheckedChanged
		Try
			SetPrivateOrCompany()
		Catch ex As Exception
		End Try
	End Sub

	''' <summary>
	''' Character code 39 (a single quote) typed while the tab control has focus is swallowed after
	''' a message is shown, so it never reaches the control.
	''' </summary>
	Private Sub TabControl1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TabControl1.KeyPress
		If e.KeyChar = Chr(39) Then
			MsgBox(rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
			e.Handled = True
		End If

	End Sub

	Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
		Try
			' Runs only when the tab at index 1 is selected. The deadline check comes after the
			' payment check, so a checked deadline enables the pay-day controls again even when
			' payment index 0 has just disabled them.
			If TabControl1.SelectedIndex = 1 Then
				CustomersDataGridView.ClearSelection()
				SetPrivateOrCompany()
				If ListBoxPayment.SelectedIndex = 0 Then
					PayDayDisable()
					TextBoxDeadline.Enabled = False
					LabelDueDate.Enabled = False
				End If
				If CheckBoxDeadline.Checked = True Then
					PayDaysEnable()
					TextBoxDeadline.Enabled = True
					LabelDueDate.Enabled = True
					ListBoxPayment.SelectionMode = SelectionMode.None
				End If
				CalculateNewDueDate()
			End If
		Catch ex As Exception

		End Try
	End Sub


	Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
		DeleteCustomerDetails()
	End Sub

	Private Sub HideCustomerListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideCustomerListToolStripMenuItem.Click
		' The choice is kept in My.Settings, and the checkmark on the opposite menu item is
		' cleared.
		My.Settings.ShowCustomerList = False
		GroupBoxCustomerList.Visible = False
		ShowCustomerListToolStripMenuItem.Checked = False
	End Sub

	Private Sub ShowCustomerListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowCustomerListToolStripMenuItem.Click
		My.Settings.ShowCustomerList = True
		GroupBoxCustomerList.Visible = True
		HideCustomerListToolStripMenuItem.Checked = False
	End Sub

	''' <summary>
	''' Adds a standard-text row, then validates, commits the edit and writes the whole
	''' StoreDataSetStandardText back. A failure in AddNew is ignored and the save still runs; a
	''' failure while saving is shown.
	''' </summary>
	Private Sub ButtonAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd1.Click
		Try
			Bodytext1BindingSource.AddNew()
		Catch ex As Exception

		End Try
		Try
			Me.Validate()
			Bodytext1BindingSource.EndEdit()
			Me.TableAdapterManager2.UpdateAll(Me.StoreDataSetStandardText)
			' Refilled, so that the new row has the number the database gave it: with the one the
			' DataSet made up, the text typed into it later was never saved.
			Me.Bodytext1TableAdapter.Fill(Me.StoreDataSetStandardText.Bodytext1)
			' MoveLast makes the last row of the refilled list the current one, where typing
			' continues.
			Bodytext1BindingSource.MoveLast()
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub

	''' <summary>
	''' Removes the current standard-text row and writes the change to the database. With no current
	''' row, RemoveCurrent throws, which is ignored, and the save still runs.
	''' </summary>
	Private Sub ButtonLoeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete1.Click
		Try
			Bodytext1BindingSource.RemoveCurrent()
		Catch ex As Exception

		End Try
		Try
			Me.Validate()
			Bodytext1BindingSource.EndEdit()
			Me.TableAdapterManager2.UpdateAll(Me.StoreDataSetStandardText)
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub

	''' <summary>
	''' Same steps as ButtonAddNew_Click, but for the Bodytext2 list.
	''' </summary>
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd2.Click
		Try
			Bodytext2BindingSource.AddNew()
		Catch ex As Exception

		End Try
		Try
			Me.Validate()
			Bodytext2BindingSource.EndEdit()
			Me.TableAdapterManager2.UpdateAll(Me.StoreDataSetStandardText)
			' Refilled, so that the new row has the number the database gave it: with the one the
			' DataSet made up, the text typed into it later was never saved.
			Me.Bodytext2TableAdapter.Fill(Me.StoreDataSetStandardText.Bodytext2)
			Bodytext2BindingSource.MoveLast()
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub

	''' <summary>
	''' Same steps as ButtonLoeschen_Click, but for the Bodytext2 list.
	''' </summary>
	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete2.Click
		Try
			Bodytext2BindingSource.RemoveCurrent()
		Catch ex As Exception

		End Try
		Try
			Me.Validate()
			Bodytext2BindingSource.EndEdit()
			Me.TableAdapterManager2.UpdateAll(Me.StoreDataSetStandardText)
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub

	''' <summary>
	''' The introduction group and its grid are enabled and shown together, following the checkbox.
	''' </summary>
	Private Sub CheckBoxIntro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIntro.CheckedChanged
		Select Case CheckBoxIntro.Checked
			Case True
				GroupBoxIntroduction.Enabled = True
				IntroductionDataGridView.Visible = True
			Case False
				GroupBoxIntroduction.Enabled = False
				IntroductionDataGridView.Visible = False
		End Select
	End Sub

End Class
