' Handles the text-section, preview and payment controls of the offer form. Each text check box
' enables its group box and shows its grid, and the delete button removes the current row of the
' last body-text source and writes the standard-text dataset back. The three preview buttons share
' one path: SetCustomerDetails copies the customer fields into FORM_MAIN's prm fields, then
' ShowOffertPreview saves the offer details and opens FormReportOffert modally, so those fields
' already hold the current form values when the report opens. The payment region switches between
' a method picked from the list and a deadline, and keeps FORM_MAIN.prmDueDate in step with the
' pay days.
Partial Public Class FormWriteOffert
    Inherits System.Windows.Forms.Form

#Region "Handles"

    ''' <summary>
    ''' Removing and saving are separate Try blocks. With no current row, RemoveCurrent throws and
    ''' that is ignored, but pending edits are still validated, committed and written back, and only
    ''' a save failure is shown to the user.
    ''' </summary>
    Private Sub ButtonDelete6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete6.Click
        Try
            Me.OffertBodytext5BindingSource.RemoveCurrent()
        Catch ex As Exception

        End Try
        Try
            ' Validate runs validation for the focused control and EndEdit commits the open row
            ' edit, so the last typed value is in the dataset before UpdateAll writes it.
            Me.Validate()
            Me.OffertBodytext5BindingSource.EndEdit()
            ' UpdateAll sends the inserts, updates and deletes of the tables its adapters cover,
            ' so the removed row becomes a delete in the store.
            Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
        Catch ex As Exception
            MessageBox.Show(ex.Message, String.Empty, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' CheckBoxText1 to CheckBoxText6 each pair with GroupBox1 to GroupBox6 and with the
    ''' introduction grid or body-text grids 1 to 5, one number lower than the check box. Unchecked
    ''' disables the group and hides the grid, and checked restores both.
    ''' </summary>
    Private Sub CheckBoxText1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxText1.CheckedChanged
        Select Case CheckBoxText1.Checked
            Case False
                Me.GroupBox1.Enabled = False
                Me.OffertIntroductionDataGridView.Visible = False
            Case True
                Me.GroupBox1.Enabled = True
                Me.OffertIntroductionDataGridView.Visible = True
        End Select
    End Sub

    Private Sub CheckBoxText2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxText2.CheckedChanged
        Select Case CheckBoxText2.Checked
            Case False
                Me.GroupBox2.Enabled = False
                Me.OffertBodytext1DataGridView.Visible = False
            Case True
                Me.GroupBox2.Enabled = True
                Me.OffertBodytext1DataGridView.Visible = True
        End Select
    End Sub

    Private Sub CheckBoxText3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxText3.CheckedChanged
        Select Case CheckBoxText3.Checked
            Case False
                Me.GroupBox3.Enabled = False
                Me.OffertBodytext2DataGridView.Visible = False
            Case True
                Me.GroupBox3.Enabled = True
                Me.OffertBodytext2DataGridView.Visible = True
        End Select
    End Sub

    Private Sub CheckBoxText4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxText4.CheckedChanged
        Select Case CheckBoxText4.Checked
            Case False
                Me.GroupBox4.Enabled = False
                Me.OffertBodytext3DataGridView.Visible = False
            Case True
                Me.GroupBox4.Enabled = True
                Me.OffertBodytext3DataGridView.Visible = True
        End Select
    End Sub

    Private Sub CheckBoxText5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxText5.CheckedChanged
        Select Case CheckBoxText5.Checked
            Case False
                Me.GroupBox5.Enabled = False
                Me.OffertBodytext4DataGridView.Visible = False
            Case True
                Me.GroupBox5.Enabled = True
                Me.OffertBodytext4DataGridView.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' CheckBoxText6 pairs with OffertBodytext5, the same source ButtonDelete6 removes rows from.
    ''' </summary>
    Private Sub CheckBoxText6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxText6.CheckedChanged
        Select Case CheckBoxText6.Checked
            Case False
                Me.GroupBox6.Enabled = False
                Me.OffertBodytext5DataGridView.Visible = False
            Case True
                Me.GroupBox6.Enabled = True
                Me.OffertBodytext5DataGridView.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Kill throws when the process is not running; Start sits in Finally so it still runs then,
    ''' and a click ends the tracked process, if one runs, before starting it again.
    ''' </summary>
    Private Sub ButtonCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalc.Click
        Try
            Me.ProcessCalculator.Kill()
        Catch ex As Exception

        Finally
            Try
                Me.ProcessCalculator.Start()
            Catch ex As Exception

            End Try
        End Try
    End Sub
    Private Sub ButtonMemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMemo.Click
        Try
            DialogOffertMemo.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonOffertPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOffertPreview.Click
        ' The status text comes from the resource key String20 and is shown before the save and
        ' report load begin.
        Me.Cursor = Cursors.WaitCursor
        FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20")
        FORM_MAIN.StatusLabelWait.Visible = True
        ' SetCustomerDetails has to come first so the FORM_MAIN customer fields hold the current
        ' form values when FormReportOffert opens.
        SetCustomerDetails()
        Try
            ShowOffertPreview()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For a private person the company, UID and tax ID fields are set to empty strings, so values
    ''' from an earlier company offer do not stay in FORM_MAIN; for a company they come from their
    ''' text boxes.
    ''' </summary>
    Private Sub SetCustomerDetails()
        Try
            Select Case CheckBoxCompany.Checked
                Case False
                    FORM_MAIN.CustomerIsCompany = False
                    ' Example: with My.Settings.TitleAndName False, combo text "A" and title "B"
                    ' give prmCustomerAnrede "A B"; with TitleAndName True, or an empty title,
                    ' only "A" is stored.
                    Select Case TextBoxTitle.Text
                        Case Is <> String.Empty
                            If My.Settings.TitleAndName = True Then
                                FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim
                            Else
                                FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim & " " & TextBoxTitle.Text.Trim
                            End If
                        Case String.Empty
                            FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim
                    End Select
                    FORM_MAIN.prmCompanyName = ""
                    FORM_MAIN.prmLastName = FamilyNameTextBox.Text.Trim
                    FORM_MAIN.prmFirstName = GivenNameTextBox.Text.Trim
                    FORM_MAIN.prmCustomerUID = ""
                    FORM_MAIN.prmCustomerTaxID = ""
                Case True
                    FORM_MAIN.CustomerIsCompany = True
                    ' A company's prmCustomerAnrede never includes the title, whatever
                    ' TitleAndName is set to.
                    FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim
                    FORM_MAIN.prmCompanyName = TextBoxCompany.Text.Trim
                    FORM_MAIN.prmLastName = FamilyNameTextBox.Text.Trim
                    FORM_MAIN.prmFirstName = GivenNameTextBox.Text.Trim
                    FORM_MAIN.prmCustomerUID = TextBoxUID.Text.Trim
                    FORM_MAIN.prmCustomerTaxID = TextBoxTaxID.Text.Trim
            End Select
            ' These fields are set for both kinds of customer. prmCustomerCity joins postcode and
            ' city with one space, so "1010" and "Vienna" give "1010 Vienna", and an empty
            ' postcode leaves a leading space.
            FORM_MAIN.prmCustomerNumber = TextBoxCustomerNo.Text.Trim
            FORM_MAIN.prmCustomerAddress = TextBoxStreet.Text.Trim
            FORM_MAIN.prmCustomerCity = TextBoxPostcode.Text.Trim & " " & TextBoxCity.Text.Trim
            FORM_MAIN.prmCustomerCountry = TextBoxCountry.Text.Trim
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The offer details are saved first so grid edits are committed before the report opens; a
    ''' failed save is shown, but the report still opens afterwards.
    ''' </summary>
    Private Sub ShowOffertPreview()

        Try
            Me.Validate()
            Me.OffertDetailsBindingSource.EndEdit()
            Me.OffertTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertDetails)
        Catch ex As Exception
            MessageBox.Show(ex.Message, String.Empty, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Try
            FormReportOffert.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as ButtonOffertPreview_Click and ButtonOffertCustomer_Click; a change to the
    ''' preview path belongs in all three handlers.
    ''' </summary>
    Private Sub ButtonOffertPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOffertPreview1.Click
        Me.Cursor = Cursors.WaitCursor
        FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20")
        FORM_MAIN.StatusLabelWait.Visible = True
        SetCustomerDetails()
        Try
            ShowOffertPreview()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonOffertCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOffertCustomer.Click
        Me.Cursor = Cursors.WaitCursor
        FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20")
        FORM_MAIN.StatusLabelWait.Visible = True
        SetCustomerDetails()
        Try
            ShowOffertPreview()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unlike ShowOffertPreview, this save has no Try, so an update failure propagates out of the
    ''' click handler.
    ''' </summary>
    Private Sub OffertDetailsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffertDetailsBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.OffertDetailsBindingSource.EndEdit()
        Me.OffertTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertDetails)
    End Sub

    Private Sub OffertDetailsDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OffertDetailsDataGridView.CellClick
        Try
            ' The VAT combo takes the rate of the clicked TaxPercent cell; an empty cell shows 0.
            If OffertDetailsDataGridView.CurrentCell.OwningColumn.Name = "TaxPercent" Then
                ' A DBNull value converts to an empty string and so becomes "0"; a Nothing value
                ' makes ToString throw, and the combo keeps its previous text.
                ComboBoxVATPercent.Text = OffertDetailsDataGridView.CurrentCell.Value.ToString
                If ComboBoxVATPercent.Text = "" Then ComboBoxVATPercent.Text = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OffertDetailsDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OffertDetailsDataGridView.CellDoubleClick
        ' The picker fills the current line (DialogProducts.GetOffertData).
        Try
            DialogProducts.Show()
            ' Show is modeless, so the grid stays usable while the picker is open; the first tab
            ' is selected on every double-click.
            DialogProducts.TabControlItems.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OffertDetailsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles OffertDetailsDataGridView.DataError
        ' A value that does not fit the column stays in its cell, which stays current, instead of
        ' the grid's error dialog.
        Try
            OffertDetailsDataGridView.CurrentCell = OffertDetailsDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Zahlung"

    ''' <summary>
    ''' Entry 0 is always cash; the payment methods of the store (PayMethods.MethodL1) follow it.
    ''' </summary>
    Private Sub FillListBoxPayment()
        ' The list is rebuilt from scratch, so index 0 afterwards always means cash, which both
        ' ListBoxPayment handlers rely on.
        ListBoxPayment.Items.Clear()
        ' Only the setting value "de" gives the German label; any other language gets the English
        ' one.
        ListBoxPayment.Items.Add(If(My.Settings.Language = "de", "BARZAHLUNG", "CASH PAYMENT"))
        ' If the load fails, the list holds the cash entry alone.
        Try
            Dim adapter As New StoreDataSetPayMethodsTableAdapters.PayMethodsTableAdapter
            Dim table As New StoreDataSetPayMethods.PayMethodsDataTable
            ' The connection string is replaced before Fill so the adapter reads from the database
            ' that getConnStore returns.
            adapter.Connection.ConnectionString = getConnStore()
            adapter.Fill(table)
            For Each row As DataRow In table.Rows
                ' Rows with an empty MethodL1 are skipped, so list positions after 0 need not
                ' match table row positions.
                If row("MethodL1").ToString <> "" Then ListBoxPayment.Items.Add(row("MethodL1").ToString)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ListBoxPayment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxPayment.SelectedIndexChanged
        ' Any index other than 0, including -1 when nothing is selected, enables the pay-day
        ' controls.
        SetPayDaysEnabled(ListBoxPayment.SelectedIndex <> 0)
    End Sub

    Private Sub ListBoxPayment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxPayment.Click
        ' Clicking the list leaves the deadline mode; cash or no choice has no pay days.
        CheckBoxDeadline.Checked = False
        TextBoxDeadline.Enabled = False
        LabelDueDate.Enabled = False
        LabelDeadline.Enabled = False
        ' SelectionMode One undoes the None set by CheckBoxDeadline_Click, so a method can be
        ' picked again.
        ListBoxPayment.SelectionMode = SelectionMode.One
        SetPayDaysEnabled(ListBoxPayment.SelectedIndex > 0)
    End Sub

    ''' <summary>
    ''' Click is handled rather than CheckedChanged, so setting Checked in ListBoxPayment_Click does
    ''' not run this. Pay days stay enabled here because they still set the due date shown in
    ''' LabelDueDate.
    ''' </summary>
    Private Sub CheckBoxDeadline_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDeadline.Click
        ' A deadline replaces the payment method, so the list is locked until it is clicked again.
        ListBoxPayment.SelectionMode = SelectionMode.None
        SetPayDaysEnabled(True)
        TextBoxDeadline.Enabled = True
        LabelDueDate.Enabled = True
        LabelDeadline.Enabled = True
    End Sub

    ''' <summary>
    ''' Keeps the pay-days control and its two labels enabled or disabled together.
    ''' </summary>
    Private Sub SetPayDaysEnabled(ByVal enabled As Boolean)
        PayDaysNumericUpDown.Enabled = enabled
        LabelPayable.Enabled = enabled
        LabelDaysPayable.Enabled = enabled
    End Sub

    Private Sub PayDaysNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayDaysNumericUpDown.ValueChanged
        ' Each committed change of the pay days recomputes the due date at once.
        CalculateNewDueDate()
    End Sub

    ''' <summary>
    ''' The due date is the offer date plus the pay days; the offer report prints it.
    ''' </summary>
    Private Sub CalculateNewDueDate()
        Try
            ' Example: 14 pay days give the date two weeks after prmOffertDate. Convert.ToInt32
            ' rounds the Decimal to the nearest even integer on a tie, so 14.5 becomes 14.
            FORM_MAIN.prmDueDate = FORM_MAIN.prmOffertDate.AddDays(Convert.ToInt32(PayDaysNumericUpDown.Value))
            ' ToShortDateString formats the date with the current culture's short pattern.
            LabelDueDate.Text = FORM_MAIN.prmDueDate.ToShortDateString
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
