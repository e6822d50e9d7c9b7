' Shows, edits and saves customer records in StoreDataSetCustomers, with the caller chosen by
' FORM_MAIN.CustomerRequestor. Load sets connection strings, fills the Customers table with a
' query that depends on that requestor, and then picks the starting tab and the Enter and Esc
' buttons. FormClosing commits customer and invoice edits, letting the user keep the form open if
' either fails. It then saves delivery notes and offers, remembers the tab, refreshes an open
' invoice form and ends the calculator. The Save button runs the same customer commit without
' closing and passes the customer number back to any writing form that asked for a new customer;
' FormClosed then resets a FORM_MAIN flag and disposes the memo dialogs and the form.
Partial Public Class DialogCustomers
    Inherits System.Windows.Forms.Form

#Region "Load Form"

#Region "Click upon OK button"
    ''' <summary>
    ''' DialogResult is set before Close so a caller using ShowDialog reads OK once the form has
    ''' closed.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
#End Region

#Region "Click upon Cancel button"
    ''' <summary>
    ''' Setting DialogResult before closing lets a ShowDialog caller see Cancel.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "Activated"
    ''' <summary>
    ''' Activated fires every time the dialog regains focus, not only on first show, so each time
    ''' the main form's wait label is hidden, its cursor is reset and the caret goes back to the
    ''' customer number box.
    ''' </summary>
    Private Sub DialogCustomers_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        FORM_MAIN.StatusLabelWait.Visible = False
        FORM_MAIN.Cursor = Cursors.Default

        CustomerNoTextBox.Focus()
    End Sub
#End Region

#Region "FormClosed"
    ''' <summary>
    ''' Runs only after FormClosing has finished without cancelling. Each Dispose has its own empty
    ''' Try, so an exception from one memo dialog does not stop the others or the form itself from
    ''' being disposed.
    ''' </summary>
    Private Sub DialogCustomers_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        FORM_MAIN.LieferscheinVerrechnen = False


        Try
            DialogInvoiceMemo.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogLSMemo.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogOffertMemo.Dispose()
        Catch ex As Exception

        End Try

        Try
            Me.Dispose()
        Catch ex As Exception

        End Try

    End Sub
#End Region
#End Region

#Region "FormClosing"
    ''' <summary>
    ''' When opened from the invoice list by name or by number, closing returns at once: nothing is
    ''' saved, the tab setting is not stored and the calculator is left running.
    ''' </summary>
    Private Sub DialogCustomers_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Select Case FORM_MAIN.CustomerRequestor
            Case "InvoiceListByName"
                Exit Sub
            Case "InvoiceListByNumber"
                Exit Sub
        End Select

        ' For a private customer the company field takes the trimmed family name, so code reading
        ' TextBoxCompany, such as the window title in Load, shows the person's name.
        If FORM_MAIN.CustomerIsCompany = False Then
            TextBoxCompany.Text = FamilyNameTextBox.Text.Trim
        End If

        ' Validate pushes pending control edits into the binding, EndEdit commits them to the row,
        ' and only then can UpdateAll write them. Each save has its own Try, so one failing save
        ' does not skip the rest unless the user chooses to keep the form open.
        Try
            ' RefreshPayDays runs before Validate, so values it sets on bound controls are
            ' included in this commit.
            RefreshPayDays()
            Validate()
            CustomersBindingSource.EndEdit()
            CustomersTableAdapterManager.UpdateAll(Me.StoreDataSetCustomers)
        Catch ex As Exception
            ' OK goes on closing without this save. Cancel sets e.Cancel, which keeps the form
            ' open with the edits still in place for another try.
            If MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OKCancel, _
                MessageBoxIcon.Error) = Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        End Try

        Try
            ' Load empties InvoicesDataSetInvoices at its end, so this UpdateAll writes only rows
            ' added or changed after loading.
            InvoicesBindingSource.EndEdit()
            InvoicesTableAdapterManager.UpdateAll(Me.InvoicesDataSetInvoices)
        Catch ex As Exception
            If MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OKCancel, _
                MessageBoxIcon.Error) = Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        End Try

        ' Delivery note and offer saves swallow their errors without a prompt. From here on,
        ' nothing in this handler cancels the close.
        Try
            SaveDeliveryNotesDataGridViewChanges()
        Catch ex As Exception

        End Try

        Try
            SaveOfferteDataGridViewChanges()
        Catch ex As Exception

        End Try

        Try
            ' The open tab is remembered only when automatic display is on: index 0 makes Load
            ' start on the search tab next time, index 1 on the other tab, and any other index
            ' leaves the setting unchanged.
            If My.Settings.DisplayCustomerAutomatic = True Then
                If Me.TabControlCustomers.SelectedIndex = 0 Then
                    My.Settings.DisplayCustomerSearchFirst = True
                ElseIf Me.TabControlCustomers.SelectedIndex = 1 Then
                    My.Settings.DisplayCustomerSearchFirst = False
                End If
            End If
        Catch ex As Exception

        End Try

        Try
            ' An open invoice form holds its own Customers table, so it is refilled to show what
            ' was just saved.
            If FormWriteInvoice.Visible Then
                FormWriteInvoice.CustomersTableAdapter.Fill(FormWriteInvoice.StoreDataSetCustomers.Customers)
            End If
        Catch ex As Exception

        End Try

        Try
            ' Ends the calculator started by ButtonCalc. If it is not running, the exception is
            ' ignored.
            ProcessCalculator.Kill()
        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "Load DialogCustomers"
    Private Sub DialogCustomers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MonoBindings.EnableFormatting(Me)
        MonoBindings.FollowNewRows(components)

        ' Starts True. Only the ButtonCustomers case changes it, from the ShowAllCustomers
        ' setting.
        Dim bAllCustomers As Boolean = True

        ' A location of (0,0) is taken as no saved position, so the dialog is centred instead.
        If Me.Location = New System.Drawing.Point(0, 0) Then
            Me.CenterToScreen()
        End If

        '///// Database Variables
        'Store
        Me.CustomersTableAdapterManager.Connection.ConnectionString = getConnStore()
        ' The manager and each adapter get their connection strings separately: customers use the
        ' Store connection, while offers, delivery notes and invoices use the Invoices connection.
        Me.CustomersTableAdapter.Connection.ConnectionString = getConnStore()
        'Invoices
        Me.OfferteTableAdapterManager.Connection.ConnectionString = getConnInvoices()
        Me.OfferteTableAdapter.Connection.ConnectionString = getConnInvoices()
        Me.DeliveryNotesTableAdapterManager.Connection.ConnectionString = getConnInvoices()
        Me.DeliveryNotesTableAdapter.Connection.ConnectionString = getConnInvoices()
        Me.InvoicesTableAdapterManager.Connection.ConnectionString = getConnInvoices()
        Me.InvoicesTableAdapter.Connection.ConnectionString = getConnInvoices()


        'Filling Customers
        OleDbConnectionStore.ConnectionString = getConnStore()


        ' The requestor decides which rows fill Customers and which label control jumps to. A
        ' requestor matching no case fills nothing and falls through to _CustomerName.
        Select Case FORM_MAIN.CustomerRequestor
            Case "SearchCustomerMenuItem"
                ' ValidateCustomerNumber is True for the two requestors that open the full
                ' customer dialog and False for both invoice-list lookups.
                ValidateCustomerNumber = True
                Me.CustomersDataGridView.DataSource = Nothing
                Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)
                CreateDescriptKeyList()
                Me.TabControlCustomers.SelectedIndex = 0
                GoTo _CustomerSearchFirst
            Case "ButtonCustomers"
                ValidateCustomerNumber = True
                ' With ShowAllCustomers off, this path behaves like SearchCustomerMenuItem: it
                ' fills by number, builds the key list and starts on tab 0.
                bAllCustomers = My.Settings.ShowAllCustomers
                Dim strSortBy As String = My.Settings.SortCustomersBy
                If bAllCustomers = False Then
                    Me.CustomersDataGridView.DataSource = Nothing
                    Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)
                    CreateDescriptKeyList()
                    Me.TabControlCustomers.SelectedIndex = 0
                    GoTo _CustomerSearchFirst
                ElseIf bAllCustomers = True Then
                    ' The sort setting is matched against English and German labels, so "Sort by
                    ' Customer", "Customer" and "Kunde" all fill by company name. Any other value
                    ' falls back to number order.
                    Select Case strSortBy
                        Case "Sort by Customer", "Customer", "Kunde"
                            'Update Recordset Customers
                            Me.CustomersTableAdapter.FillByCompanyName(Me.StoreDataSetCustomers.Customers)
                            GoTo _CustomerName
                        Case "Sort by Number", "Number", "Nummer"
                            'Update Recordset Customers
                            Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)
                            GoTo _CustomerName
                        Case Else
                            'Update Recordset Customers
                            Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)
                            GoTo _CustomerName
                    End Select
                Else
                    GoTo _CustomerName
                End If
            Case "InvoiceListByName"
                ValidateCustomerNumber = False
                ' Spaces become % wildcards and the name is then wrapped in %. So "Alpha Beta"
                ' becomes LIKE '%Alpha%Beta%', which matches company names containing both words
                ' in that order. The change is written back into
                ' DialogInvoiceList.CurrentCustomerName.
                DialogInvoiceList.CurrentCustomerName = _
                DialogInvoiceList.CurrentCustomerName.Replace(" ", "%")
                Try
                    ' Set SelectCommand text.
                    Dim MySelectString As String = _
                        "SELECT * FROM Customers " & _
                        "WHERE CompanyName LIKE ?"

                    ' OleDb binds the ? placeholder by position, so the parameter name is only a
                    ' label. Clearing first keeps a value from an earlier load from being bound
                    ' twice. The connection is closed in Finally even after an error, which is
                    ' shown and leaves the list unfilled.
                    OleDbCommandStore.CommandText = MySelectString
                    OleDbCommandStore.Parameters.Clear()
                    OleDbCommandStore.Parameters.AddWithValue("CompanyName", "%" & DialogInvoiceList.CurrentCustomerName & "%")
                    Me.CustomersTableAdapter.Adapter.SelectCommand = OleDbCommandStore
                    If OleDbConnectionStore.State = ConnectionState.Closed Then OleDbConnectionStore.Open()
                    Me.CustomersTableAdapter.Adapter.Fill(Me.StoreDataSetCustomers, "Customers")
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    OleDbConnectionStore.Close()
                End Try
                GoTo _CustomerName
            Case "InvoiceListByNumber"
                ValidateCustomerNumber = False
                ' Fills only the customer whose number the invoice list currently holds.
                Me.CustomersTableAdapter.FillByCustomerNumber(Me.StoreDataSetCustomers.Customers, _
                   DialogInvoiceList.CurrentCustomerNumber)
                GoTo _CustomerName
        End Select

' Every requestor case jumps to one of these two adjacent labels, so all paths run the same code
' from here on.
_CustomerName:

        '****************************************************************************************************************************************
        '***************  Customer List  : search tab order   ***********************************************************************************
        '****************************************************************************************************************************************
_CustomerSearchFirst:

        ' SearchCustomerMenuItem always starts on tab 0, with Enter pressing Search and Esc
        ' pressing Clear. Other requestors follow the saved setting, and tab 1 leaves Enter and
        ' Esc unbound.
        If FORM_MAIN.CustomerRequestor = "SearchCustomerMenuItem" Then
            TabControlCustomers.SelectedIndex = 0
            Me.AcceptButton = Me.ButtonSearch
            Me.CancelButton = Me.ButtonClear
        Else
            Try
                Select Case My.Settings.DisplayCustomerSearchFirst
                    Case True
                        TabControlCustomers.SelectedIndex = 0
                        Me.AcceptButton = Me.ButtonSearch
                        Me.CancelButton = Me.ButtonClear
                    Case False
                        TabControlCustomers.SelectedIndex = 1
                        Me.AcceptButton = Nothing
                        Me.CancelButton = Nothing
                End Select
            Catch ex As Exception

            End Try
        End If

_BindingNavigator:
        ' The hidden BindingNavigator's icons are copied onto the form's own navigation buttons
        ' before the navigator itself is hidden.
        ButtonFirst.Image = CustomersBindingNavigator.MoveFirstItem.Image
        ButtonPrevious.Image = CustomersBindingNavigator.MovePreviousItem.Image
        ButtonNext.Image = CustomersBindingNavigator.MoveNextItem.Image
        ButtonMoveLast.Image = CustomersBindingNavigator.MoveLastItem.Image
        ButtonNewItem.Image = CustomersBindingNavigator.AddNewItem.Image
        ButtonDelete.Image = CustomersBindingNavigator.DeleteItem.Image

        CustomersBindingNavigator.Visible = False

        RefreshFillBoxAuflistung()

        ' Invoice-list lookups skip SetPrivateOrCompany. All other requestors run it after the
        ' fill.
        Select Case FORM_MAIN.CustomerRequestor
            Case "InvoiceListByName"
                Exit Select
            Case "InvoiceListByNumber"
                Exit Select
            Case Else
                SetPrivateOrCompany()
        End Select

_Ende:
        ' Showing the state field narrows the country combo to 150. Hiding it widens the combo to
        ' 226 to take up the freed space.
        If My.Settings.ShowStateField = True Then
            StateTextBox.Visible = True
            LabelStateField.Visible = True
            CountryComboBox.Width = 150
        Else
            StateTextBox.Visible = False
            LabelStateField.Visible = False
            CountryComboBox.Width = 226
        End If

        ' The title is the upper-cased company field of the current row, or blank when the fill
        ' returned no rows.
        Me.Text = TextBoxCompany.Text.Trim.ToUpper

        Try : CurrentCustomerName = TextBoxCompany.Text.Trim
        Catch ex As Exception : CurrentCustomerName = ""
        End Try

        ' Clearing here means FormClosing's invoice UpdateAll sees only rows added or changed
        ' while the dialog is open.
        Me.InvoicesDataSetInvoices.Clear()
    End Sub
#End Region

#Region "Click upon Close button"
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
#End Region

#Region "Click upon Calculator Button"
    ''' <summary>
    ''' Kill throws when no calculator is running, so Start sits in Finally and runs either way. The
    ''' effect is to restart the calculator or start a new one.
    ''' </summary>
    Private Sub ButtonCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalc.Click
        Try
            ProcessCalculator.Kill()
        Catch ex As Exception

        Finally
            Try
                ProcessCalculator.Start()
            Catch ex As Exception

            End Try
        End Try
    End Sub
#End Region

#Region "Click upon Save Button"
    ''' <summary>
    ''' Checks mandatory fields, commits customer edits as FormClosing does, refreshes the list and
    ''' count, and confirms with the company name. It then hands the customer number to any writing
    ''' form that requested a new customer.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim strMsg As String

        'Check that all mandatory fields are filled
        Try
            ' If CustomerCanBeSaved throws, the exception is ignored and the save goes ahead as if
            ' the check had passed.
            If Not CustomerCanBeSaved() Then Exit Sub
        Catch ex As Exception

        End Try
        '**************************************************************

        If FORM_MAIN.CustomerIsCompany = False Then
            TextBoxCompany.Text = FamilyNameTextBox.Text.Trim
        End If

        Try
            RefreshPayDays()
            Me.Validate()
            Me.CustomersBindingSource.EndEdit()
            Me.CustomersTableAdapterManager.UpdateAll(StoreDataSetCustomers)
        Catch ex As Exception
            ' Unlike FormClosing, a failed commit only reports the error and stops here, so no
            ' count refresh, confirmation or hand-off follows.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            RefreshFillBoxAuflistung()
        Catch ex As Exception

        End Try

        'Zeige den Kundennamen an
        strMsg = ""
        Try
            ' The company name of the customer being shown (the list may be empty).
            strMsg = TextBoxCompany.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Zähle die Kunden
        Try
            FORM_MAIN.CountCustomers()
        Catch ex As Exception

        End Try

        ' The confirmation is a resource string, a blank line and then the company name. strMsg
        ' stays empty if reading that name failed.
        MessageBox.Show(FORM_MAIN.rm.GetString("String1") & vbLf & vbLf & strMsg, "BusinessManager", _
        MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' And evaluates both operands. A writing form that started a new-customer request gets the
        ' customer number, if one is set, and then refills its own Customers table so the new row
        ' is there to choose.
        If FormWriteInvoice.Visible And FormWriteInvoice.FormWriteInvoiceButtonNewCustomerClicked = True Then
            If CustomerNoTextBox.Text <> String.Empty Then
                FormWriteInvoice.TextBoxCustomerNo.Text = CustomerNoTextBox.Text
            End If
            Try
                FormWriteInvoice.CustomersTableAdapter.FillByCompanyName( _
                    FormWriteInvoice.StoreDataSetCustomers.Customers)
            Catch ex As Exception

            End Try
        End If

        ' The same hand-off goes to the delivery note form when it requested a new customer.
        If FormWriteDeliveryNote.Visible And FormWriteDeliveryNote.FormWriteDelNoteButtonNewCustomerClicked = True Then
            If CustomerNoTextBox.Text <> String.Empty Then
                FormWriteDeliveryNote.TextBoxCustomerNo.Text = CustomerNoTextBox.Text
            End If
            Try
                FormWriteDeliveryNote.CustomersTableAdapter.FillByCompanyName( _
                    FormWriteDeliveryNote.StoreDataSetCustomers.Customers)
            Catch ex As Exception

            End Try
        End If

        ' The same hand-off goes to the offer form when it requested a new customer.
        If FormWriteOffert.Visible And FormWriteOffert.FormWriteOffertButtonNewCustomerClicked = True Then
            If CustomerNoTextBox.Text <> String.Empty Then
                FormWriteOffert.TextBoxCustomerNo.Text = CustomerNoTextBox.Text
            End If
            Try
                FormWriteOffert.CustomersTableAdapter.FillByCompanyName( _
                    FormWriteOffert.StoreDataSetCustomers.Customers)
            Catch ex As Exception

            End Try
        End If

    End Sub
#End Region

End Class
