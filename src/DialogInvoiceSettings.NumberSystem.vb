''' <summary>
''' What the invoice settings dialog does: tab 0 the VAT rates and the tax name, tab 1 the release
''' of a stuck invoice lock, tab 3 the invoice number system (the Company row of My.Settings.MyCompanyNo
''' that FORM_MAIN.getInvoiceNumber reads and NextInvoiceNumber counts up, with the document word
''' REPrefixDE/EN), tab 4 the payment methods and the cash text, tab 5 the colours of the invoice
''' list. The other controls are bound to settings.
''' </summary>
Partial Class DialogInvoiceSettings

    Private rm As New System.Resources.ResourceManager("MyBusiness.WinFormStrings", _
            System.Reflection.Assembly.GetExecutingAssembly())
    ''' <summary>
    ''' True until Load has filled the adapters, so the values that InitializeComponent and Load set
    ''' are not saved as if the user had changed them.
    ''' </summary>
    Private loading As Boolean = True

    Private Sub DialogInvoiceSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loading = True
        Try
            ' The table adapter managers use their adapters' connections.
            VATTableAdapter.Connection.ConnectionString = getConnStore()
            CompanyTableAdapter.Connection.ConnectionString = getConnStore()
            PayMethodsTableAdapter.Connection.ConnectionString = getConnStore()
            VATTableAdapter.Fill(StoreDataSetVAT.VAT)
            CompanyTableAdapter.Fill(StoreDataSetCompanyIN.Company)
            PayMethodsTableAdapter.Fill(StoreDataSetPayMethods.PayMethods)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        CompanyBindingSource.Position = CompanyBindingSource.Find("CompanyID", CSng(My.Settings.MyCompanyNo))
        For Each box As TextBox In New TextBox() {INInvoiceTextBox, INPrefixTextBox, IND1TextBox, IND2TextBox, IND3TextBox, INumberTextBox}
            box.MaxLength = StoreDataSetCompanyIN.Company.Columns(box.Name.Replace("TextBox", "")).MaxLength
        Next

        Select Case My.Settings.Language
            Case "de", "de-DE"
                INInvoiceTextBox.Text = My.Settings.REPrefixDE
            Case "en", "en-EN"
                INInvoiceTextBox.Text = My.Settings.REPrefixEN
        End Select
        If INInvoiceTextBox.Text = "" AndAlso CompanyBindingSource.Current IsNot Nothing Then
            INInvoiceTextBox.Text = CType(CompanyBindingSource.Current, DataRowView)("INInvoice").ToString
        End If
        ' As FormReportDeliveryNote prints the cash text and FormWriteInvoice lists the cash entry.
        TextBoxCashPaymentText.Text = If(My.Settings.Language = "de", My.Settings.CashPaymentTextDE, My.Settings.CashPaymentTextEN)
        TextBox1.Text = If(My.Settings.Language = "de", "BARZAHLUNG", "CASH PAYMENT")

        DateTimePickerYear.Value = Today
        DateTimePickerMonth.Value = Today
        DateTimePickerDay.Value = Today
        ' A new period database opens this dialog on the tab it names.
        If DialogInvoicesDatabase.Visible Then TabControl1.SelectedIndex = DialogInvoicesDatabase.DialogInvoiceSettingsTab
        RefreshPreview()
        loading = False
    End Sub

    ''' <summary>
    ''' Shows the number the next invoice gets, built as getInvoiceNumber builds it for today.
    ''' </summary>
    Private Sub RefreshPreview()
        LabelIN.Text = DialogLieferscheinSettings.NumberPreview(INInvoiceTextBox.Text, INPrefixTextBox.Text, _
            DateTimePickerYear.Checked, IND1TextBox.Text, DateTimePickerMonth.Checked, IND2TextBox.Text, _
            DateTimePickerDay.Checked, IND3TextBox.Text, INumberTextBox.Text, CInt(INDigitsNumericUpDown.Value))
    End Sub

    ''' <summary>Saves the Company row and shows the number it now gives.</summary>
    Private Sub SaveCompany()
        Try
            CompanyBindingSource.EndEdit()
            CompanyTableAdapterManager.UpdateAll(StoreDataSetCompanyIN)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        RefreshPreview()
    End Sub

    ''' <summary>
    ''' The document word goes where getInvoiceNumber reads it, and into the Company row; the cash
    ''' text where the reports read it.
    ''' </summary>
    Private Sub StoreWords()
        Select Case My.Settings.Language
            Case "de", "de-DE"
                My.Settings.REPrefixDE = INInvoiceTextBox.Text.Trim
            Case "en", "en-EN"
                My.Settings.REPrefixEN = INInvoiceTextBox.Text.Trim
        End Select
        If CompanyBindingSource.Current IsNot Nothing Then
            CType(CompanyBindingSource.Current, DataRowView)("INInvoice") = INInvoiceTextBox.Text.Trim
        End If
        If My.Settings.Language = "de" Then
            My.Settings.CashPaymentTextDE = TextBoxCashPaymentText.Text
        Else
            My.Settings.CashPaymentTextEN = TextBoxCashPaymentText.Text
        End If
    End Sub

    Private Sub INInvoiceTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles INInvoiceTextBox.Leave
        If loading Then Exit Sub
        StoreWords()
        SaveCompany()
    End Sub

    Private Sub TextBoxCashPaymentText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCashPaymentText.Leave
        StoreWords()
    End Sub

    ''' <summary>The bound fields write to the row as they are left, not only when validated.</summary>
    Private Sub NumberField_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            INPrefixTextBox.Leave, IND1TextBox.Leave, IND2TextBox.Leave, IND3TextBox.Leave
        If loading Then Exit Sub
        CType(sender, Control).DataBindings("Text").WriteValue()
        SaveCompany()
    End Sub

    Private Sub NumberField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
            INPrefixTextBox.KeyPress, IND1TextBox.KeyPress, IND2TextBox.KeyPress, IND3TextBox.KeyPress
        If e.KeyChar = "'" Then
            MsgBox(rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If
    End Sub

    ''' <summary>Enter saves the field and goes on to the next one of the number.</summary>
    Private Sub NumberField_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
            INInvoiceTextBox.KeyDown, INPrefixTextBox.KeyDown, IND1TextBox.KeyDown, IND2TextBox.KeyDown, _
            IND3TextBox.KeyDown, INumberTextBox.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        e.SuppressKeyPress = True
        If sender Is INInvoiceTextBox Then
            INInvoiceTextBox_Leave(sender, e)
        ElseIf sender Is INumberTextBox Then
            INumberTextBox_Validated(sender, e)
        Else
            NumberField_Leave(sender, e)
        End If
        Dim order() As Control = {INInvoiceTextBox, INPrefixTextBox, IND1TextBox, IND2TextBox, IND3TextBox, INumberTextBox, INDigitsNumericUpDown}
        order(Array.IndexOf(order, sender) + 1).Focus()
    End Sub

    ''' <summary>
    ''' The check boxes of the pickers say whether year, month and day go into the number. Ticking one
    ''' raises ValueChanged on Windows; Mono's picker raises none for it, so the click's MouseUp saves it.
    ''' </summary>
    Private Sub DateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            DateTimePickerYear.ValueChanged, DateTimePickerMonth.ValueChanged, DateTimePickerDay.ValueChanged, _
            DateTimePickerYear.MouseUp, DateTimePickerMonth.MouseUp, DateTimePickerDay.MouseUp
        If loading Then Exit Sub
        CType(sender, Control).DataBindings("Checked").WriteValue()
        SaveCompany()
    End Sub

    ''' <summary>The last number is kept with leading zeros to the digits, as NextInvoiceNumber writes it.</summary>
    Private Sub INDigitsNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles INDigitsNumericUpDown.ValueChanged
        If loading Then Exit Sub
        INDigitsNumericUpDown.DataBindings("Value").WriteValue()
        Dim last As Integer
        If Integer.TryParse(INumberTextBox.Text.Trim, last) Then
            INumberTextBox.Text = Format(last, New String("0"c, CInt(INDigitsNumericUpDown.Value)))
            INumberTextBox.DataBindings("Text").WriteValue()
        End If
        SaveCompany()
    End Sub

    ''' <summary>
    ''' INumber is the last number issued; empty counts as 0. NextInvoiceNumber cannot count on from
    ''' anything but a whole number, so anything else is refused and the saved number comes back.
    ''' </summary>
    Private Sub INumberTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles INumberTextBox.Validated
        If loading Then Exit Sub
        Dim last As Integer
        If Not Integer.TryParse(If(INumberTextBox.Text.Trim = "", "0", INumberTextBox.Text.Trim), last) OrElse last < 0 Then
            MsgBox(rm.GetString("String12"), MsgBoxStyle.Information, "BusinessManager")
            CompanyBindingSource.CancelEdit()
            INumberTextBox.DataBindings("Text").ReadValue()
            Exit Sub
        End If
        INumberTextBox.Text = Format(last, New String("0"c, CInt(INDigitsNumericUpDown.Value)))
        INumberTextBox.DataBindings("Text").WriteValue()
        SaveCompany()
    End Sub

    ''' <summary>Sets the counter back to 0, so the next invoice gets number 1 (for a new period database).</summary>
    Private Sub ButtonReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        If MessageBox.Show(rm.GetString("String148"), "BusinessManager", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        INumberTextBox.Text = Format(0, New String("0"c, CInt(INDigitsNumericUpDown.Value)))
        INumberTextBox.DataBindings("Text").WriteValue()
        SaveCompany()
    End Sub

    ''' <summary>Mono's Validate does nothing, so a rate being typed is ended here.</summary>
    Private Sub SaveVAT()
        Try
            VATDataGridView.EndEdit()
            VATBindingSource.EndEdit()
            StoreTableAdapterManager.UpdateAll(StoreDataSetVAT)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a rate and fills again, so the new row has its AutoID for later changes. The invoices
    ''' and reports carry only the first four rates.
    ''' </summary>
    Private Sub ButtonAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        If VATBindingSource.Count >= 4 Then MsgBox(rm.GetString("String149"), MsgBoxStyle.Information, "BusinessManager")
        ' Ended at once: Mono's AddNew leaves the new row pending and not current.
        CType(VATBindingSource.AddNew(), DataRowView).EndEdit()
        SaveVAT()
        VATTableAdapter.Fill(StoreDataSetVAT.VAT)
        VATBindingSource.MoveLast()
        VATDataGridView.CurrentCell = VATDataGridView.CurrentRow.Cells(0)
        VATDataGridView.Focus()
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        If VATBindingSource.Current Is Nothing Then Exit Sub
        If MessageBox.Show(rm.GetString("String150"), "BusinessManager", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        VATBindingSource.RemoveCurrent()
        SaveVAT()
    End Sub

    Private Sub VATBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VATBindingNavigatorSaveItem.Click
        Me.Validate()
        SaveVAT()
    End Sub

    Private Sub TextBoxTaxName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTaxName.Validated
        My.Settings.TaxName = My.Settings.TaxName.Trim
        My.Settings.Save()
    End Sub

    Private Sub SavePayMethods()
        Try
            PayMethodsDataGridView1.EndEdit()
            PayMethodsBindingSource.EndEdit()
            StoreTableAdapterManager2.UpdateAll(StoreDataSetPayMethods)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>The invoice editor lists MethodL1 of each method after the cash entry.</summary>
    Private Sub ButtonAddMethod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAddMethod.Click
        CType(PayMethodsBindingSource.AddNew(), DataRowView).EndEdit()
        SavePayMethods()
        PayMethodsTableAdapter.Fill(StoreDataSetPayMethods.PayMethods)
        PayMethodsBindingSource.MoveLast()
        PayMethodsDataGridView1.CurrentCell = PayMethodsDataGridView1.CurrentRow.Cells(0)
        PayMethodsDataGridView1.Focus()
    End Sub

    Private Sub ButtonRemoveMethod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRemoveMethod.Click
        If PayMethodsBindingSource.Current Is Nothing Then Exit Sub
        PayMethodsBindingSource.RemoveCurrent()
        SavePayMethods()
    End Sub

    ''' <summary>ButtonPaid sets ColorPaid and so on; the panels show the settings through their bindings.</summary>
    Private Sub ButtonColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            ButtonPaid.Click, ButtonUnpaid.Click, ButtonOverdue.Click, ButtonLabel.Click
        Dim setting As String = CType(sender, Control).Name.Replace("Button", "Color")
        ColorDialog1.Color = CType(My.Settings(setting), Color)
        If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        My.Settings(setting) = ColorDialog1.Color
        ' Mono's bindings do not follow a changed setting: the panels read it again.
        For Each p As Panel In New Panel() {Panel1, Panel2, Panel3, Panel4}
            p.DataBindings("BackColor").ReadValue()
        Next
    End Sub

    ''' <summary>Frees the invoice number that a run which ended while writing an invoice left locked.</summary>
    Private Sub ButtonRelease_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRelease.Click
        FORM_MAIN.InvoiceFreigeben()
        MsgBox(rm.GetString("String151"), MsgBoxStyle.Information, "BusinessManager")
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Validate()
        StoreWords()
        SaveVAT()
        SaveCompany()
        SavePayMethods()
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
