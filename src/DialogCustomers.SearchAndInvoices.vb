' Handles the customer dialog's search, filtering, sorting, private-or-company switch and the
' invoice grid for the selected customer. CustomersTableAdapter fills
' StoreDataSetCustomers.Customers, which reaches CustomersDataGridView through
' CustomersBindingSource. The grid's current row sets CurrentCustomerName, and that name becomes
' the window title. Invoice actions write to cells of the current invoice row, then call
' InvoicesBindingSource.EndEdit and InvoicesTableAdapterManager.UpdateAll to save the changes. The
' showitems flag is set by a cell click, cleared by a header click and read before a content click
' opens a PDF. Most failures are caught and ignored, so a failed step does nothing rather than
' raising an error.
Imports System.Data.Odbc
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Partial Public Class DialogCustomers
    Inherits System.Windows.Forms.Form



#Region "PrivateMembers"

    ''' <summary>
    ''' A non-empty search box reloads Customers with only the rows whose name matches the text. An
    ''' empty box reloads every row in the order held by the SortCustomersBy setting. Both branches
    ''' bind the grid again and then refresh the current customer name and the title.
    ''' </summary>
    Private Sub ButtonSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        Dim searchtext As String = TextBoxSearch.Text
        Select Case searchtext
            Case Is <> String.Empty

                Me.CustomersTableAdapter.FillByCustomerName(Me.StoreDataSetCustomers.Customers, TextBoxSearch.Text)

                CustomersDataGridView.DataSource = CustomersBindingSource

                Try
                    ' The string form of Count is compared with the number 1, so the selection is
                    ' cleared only when exactly one customer matches, and that row then shows no
                    ' highlight.
                    If CustomersBindingSource.Count.ToString = 1 Then
                        CustomersDataGridView.ClearSelection()
                    End If
                Catch ex As Exception

                End Try

            Case String.Empty
                Dim sortvalue As String = My.Settings.SortCustomersBy

                ' Each sort order accepts three spellings of the setting, and any other value
                ' falls back to customer-number order.
                Select Case sortvalue
                    Case "Sort by Customer", "Customer", "Kunde"
                        Me.CustomersTableAdapter.FillByCompanyName(Me.StoreDataSetCustomers.Customers)
                    Case "Sort by Number", "Number", "Nummer"
                        Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)
                    Case Else
                        Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)
                End Select

                CustomersDataGridView.DataSource = CustomersBindingSource
        End Select

        'Aktuellen Kunden feststellen
        Try
            ' The name is reset first, so when the grid has no current row (for example, a search
            ' with no matches), the exception from CurrentRow is caught and the title becomes
            ' empty.
            CurrentCustomerName = ""
            CurrentCustomerName = CustomersDataGridView.CurrentRow.Cells("CustomerCompanyName").Value.ToString.Trim
        Catch ex As Exception

        End Try


        'Titelleiste anpassen
        Me.Text = CurrentCustomerName.ToUpper

    End Sub

    ''' <summary>
    ''' Highlights every grid cell that contains the search text, ignoring case, and scrolls toward
    ''' the first row with a match. It only marks cells and does not filter or reload any data.
    ''' </summary>
    Private Sub SearchDescription()
        Try

            ' Holds the index of the first matching row, or -1 when nothing has matched yet.
            Dim tmr As Int32 = -1


            If TextBoxSearch.Text.ToString <> "" Then

                CustomersDataGridView.SelectionMode = DataGridViewSelectionMode.CellSelect
                CustomersDataGridView.MultiSelect = True

                For Each row As DataGridViewRow In CustomersDataGridView.Rows
                    For Each cell As DataGridViewCell In row.Cells
                        Try
                            ' The search text is wrapped in Like wildcards, so characters such as
                            ' ?, # and [ in the search box act as pattern characters. A cell with
                            ' no value throws inside ToString, and the catch skips only that cell.
                            If cell.Value.ToString.ToLower Like "*" & TextBoxSearch.Text.ToString.ToLower & "*" Then
                                cell.Selected = True
                                If tmr = -1 Then tmr = row.Index
                                CustomersDataGridView.Refresh()
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                Next

            End If

            If tmr > -1 Then
                Try
                    ' The row above the first match becomes the top visible row; for example, a
                    ' first match at row 7 puts row 6 at the top. When the match is in row 0, the
                    ' index is -1, the assignment throws and the grid does not scroll.
                    CustomersDataGridView.FirstDisplayedScrollingRowIndex = tmr - 1
                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonClearFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClearFilter.Click
        Try
            GroupComboBoxFilter.Text = String.Empty
            GroupComboBoxFilter.Focus()
        Catch ex As Exception

        End Try
        Try
            ' Setting Filter to Nothing removes the group restriction, so every loaded customer
            ' shows again.
            CustomersBindingSource.Filter = Nothing

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFilter.Click
        Try
            ' An empty combo box clears the filter instead of filtering for an empty group.
            Select Case GroupComboBoxFilter.Text.ToString
                Case ""
                    CustomersBindingSource.Filter = Nothing
                    Return
            End Select

            ' Single quotes are doubled so the group name stays one quoted literal in the filter
            ' expression; for example, O'Brien becomes CustomerGroup='O''Brien'.
            Dim str As String = "CustomerGroup='" & GroupComboBoxFilter.Text.ToString.Replace("'", "''") & "'"
            CustomersBindingSource.Filter = str

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Builds the search box's autocomplete list from the customers currently loaded, so it only
    ''' reflects rows present when it is called.
    ''' </summary>
    Private Sub CreateDescriptKeyList()
        Dim alMyList As New AutoCompleteStringCollection
        alMyList.Clear()

        Dim dt As DataTable
        dt = StoreDataSetCustomers.Tables("Customers")

        Try
            For Each row As DataRow In dt.Rows
                ' Reads the column by position 5, not by name, so a change in the table's column
                ' order changes which values are suggested.
                alMyList.Add(row(5).ToString)
            Next

        Catch ex As Exception

        End Try

        Try
            TextBoxSearch.AutoCompleteCustomSource = alMyList
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBoxSort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSort.SelectedIndexChanged
        ' The reload runs only while the form is visible, so a selection change that happens
        ' before the form is shown does not trigger a fill.
        If Me.Visible = True Then

            Try
                ' The reload order comes from the saved SortCustomersBy setting, not from the
                ' combo box itself, so it follows whatever that setting holds when the event
                ' fires.
                Dim sortvalue As String = My.Settings.SortCustomersBy

                Select Case sortvalue

                    Case "Sort by Customer", "Customer", "Kunde"

                        Me.CustomersTableAdapter.FillByCompanyName(Me.StoreDataSetCustomers.Customers)

                    Case "Sort by Number", "Number", "Nummer"
                        Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)

                    Case Else
                        Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)

                End Select


            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub RadioButtonPrivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The value is FORM_MAIN.CustomerIsCompany, and SetPrivateOrCompany writes it. When it is
        ' False, the family name is copied into the company field before saving.
        Dim isPrivateCustomer As Boolean = FORM_MAIN.CustomerIsCompany

        If isPrivateCustomer = False Then
            TextBoxCompany.Text = FamilyNameTextBox.Text.Trim
        End If

        Try
            ' Pending edits are validated and committed to the binding source before UpdateAll
            ' writes the customer dataset to the database.
            RefreshPayDays()
            Me.Validate()
            Me.CustomersBindingSource.EndEdit()

            Me.CustomersTableAdapterManager.UpdateAll(Me.StoreDataSetCustomers)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub IsCompanyCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCompany.CheckedChanged
        Try
            SetPrivateOrCompany()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enables the fields that fit a private or a company customer from the checkbox state, and
    ''' records the choice in FORM_MAIN.CustomerIsCompany for other handlers to read.
    ''' </summary>
    Private Sub SetPrivateOrCompany()
        Dim bAmCompany As Boolean = True

        Dim IsMyCompany As Boolean = CheckBoxCompany.Checked
        Select Case IsMyCompany
            Case False
                TextBoxCompany.Enabled = False
                TextBoxTitle.Enabled = True
                TextBoxUID.Enabled = False
                TextBoxTaxID.Enabled = False
                LabelPrivate.Text = rm.GetString("String36")
                ComboBoxAnrede.Text = ""
                ComboBoxAnrede.Focus()
                ComboBoxAnrede.Focus()
                FORM_MAIN.CustomerIsCompany = False
                LabelCompany.Enabled = False

            ' The flag bAmCompany is always True, so this case catches a checked box.
            Case bAmCompany
                TextBoxCompany.Enabled = True
                TextBoxTitle.Enabled = False
                TextBoxUID.Enabled = True
                TextBoxTaxID.Enabled = True
                LabelPrivate.Text = rm.GetString("String37")
                ComboBoxAnrede.Text = rm.GetString("String27")
                TextBoxCompany.Focus()
                FORM_MAIN.CustomerIsCompany = True
                LabelCompany.Enabled = True

        End Select
    End Sub

    Private Sub ButtonShowAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonShowAll.Click

        ' The grid is bound again before the reload, so it shows all customers even after a search
        ' replaced its contents.
        CustomersDataGridView.DataSource = CustomersBindingSource

        Try
            ValidateCustomerNumber = True
            ' Clear empties every table in StoreDataSetCustomers, and only Customers is filled
            ' again.
            Me.StoreDataSetCustomers.Clear()
            Dim sortvalue As String = My.Settings.SortCustomersBy

            ' Any other value falls back to customer-number order.
            Select Case sortvalue
                Case "Sort by Customer", "Customer", "Kunde"
                    Me.CustomersTableAdapter.FillByCompanyName(Me.StoreDataSetCustomers.Customers)
                ' This list omits "Number", but that value still reaches customer-number order
                ' through Case Else.
                Case "Sort by Number", "Nummer"
                    Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)
                Case Else
                    Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)
            End Select

        Catch ex As Exception
        End Try


        'Aktuellen Kunden feststellen
        Try
            ' The name is reset first, so an empty result leaves the title blank.
            CurrentCustomerName = ""
            CurrentCustomerName = CustomersDataGridView.CurrentRow.Cells("CustomerCompanyName").Value.ToString.Trim
        Catch ex As Exception

        End Try

        'Titelleiste anpassen
        Me.Text = CurrentCustomerName.ToUpper
    End Sub


    ''' <summary>
    ''' Steps the value down and back up, so it ends unchanged but raises ValueChanged twice. At
    ''' Minimum, the first assignment throws and neither step runs.
    ''' </summary>
    Private Sub RefreshPayDays()
        Try
            PayDaysNumericUpDown.Value = PayDaysNumericUpDown.Value - 1
            PayDaysNumericUpDown.Value = PayDaysNumericUpDown.Value + 1

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReport.Click

        ' The wait cursor and the status text stay set after this handler returns, because nothing
        ' here resets them.
        Me.Cursor = Cursors.WaitCursor
        FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20")
        FORM_MAIN.StatusLabelWait.Visible = True
        FORM_MAIN.StatusStrip1.Refresh()

        Try
            ' Disposing the default form instance makes the next reference create a new one, so
            ' Show opens a fresh report form.
            FormReportCustomers.Dispose()
        Catch ex As Exception

        End Try

        Try
            FormReportCustomers.Show()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub InvoicesDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicesDataGridView.CellClick
        ' A cell click arms showitems, which lets CellContentClick open an invoice PDF.
        showitems = True

        RefreshColorstatus()


        Try
            ' A memo in column 5 is shown when the cell has text, and the memo dialog is closed
            ' when the cell is empty.
            If InvoicesDataGridView.CurrentCell.ColumnIndex = 5 And InvoicesDataGridView.CurrentCell.Value.ToString <> "" Then
                ShowInvoiceMemoText()
            End If
        Catch ex As Exception

        End Try

        Try
            If InvoicesDataGridView.CurrentCell.ColumnIndex = 5 And InvoicesDataGridView.CurrentCell.Value.ToString = "" Then
                If DialogInvoiceMemo.Visible = True Then
                    DialogInvoiceMemo.Dispose()

                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clicking column 0 opens the invoice PDF named by PDFInvoiceID from PDFInvoicePath. The first
    ''' file found wins: "(signiert).pdf", then "(signed).pdf", then plain ".pdf". For example, ID
    ''' R1001 tries R1001(signiert).pdf first. Nothing opens when no file exists.
    ''' </summary>
    Private Sub InvoicesDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicesDataGridView.CellContentClick
        If showitems = False Then
            Exit Sub
        End If

        Try
            Select Case InvoicesDataGridView.CurrentCell.ColumnIndex
                Case 0

                    InvoicesDataGridView.CurrentCell.Selected = False

                    If InvoicesDataGridView.CurrentCell.ColumnIndex = 0 Then

                        ' A DBNull ID cannot be assigned to a String, so the outer catch ends the
                        ' handler without opening anything.
                        Dim fn As String = InvoicesDataGridView.CurrentRow.Cells("PDFInvoiceID").Value
                        Dim testFile_manually As New System.IO.FileInfo(My.Settings.PDFInvoicePath & "\" & fn & "(signiert).pdf")

                        If testFile_manually.Exists Then
                            Try
                                ' The path is wrapped in quotes so a folder name with spaces
                                ' reaches the reader as a single argument.
                                System.Diagnostics.Process.Start("AcroRd32.exe", """" & My.Settings.PDFInvoicePath & "\" & fn & "(signiert).pdf" & """")
                            Catch ex As Exception

                            End Try
                            Exit Sub
                        Else
                            Dim testFile_digital As New System.IO.FileInfo(My.Settings.PDFInvoicePath & "\" & fn & "(signed).pdf")

                            If testFile_digital.Exists Then
                                Try
                                    System.Diagnostics.Process.Start("AcroRd32.exe", """" & My.Settings.PDFInvoicePath & "\" & fn & "(signed).pdf" & """")
                                Catch ex As Exception

                                End Try
                                Exit Sub
                            Else
                                If File.Exists(My.Settings.PDFInvoicePath & "\" & fn & ".pdf") Then
                                    Try
                                        System.Diagnostics.Process.Start("AcroRd32.exe", """" & My.Settings.PDFInvoicePath & "\" & fn & ".pdf" & """")
                                    Catch ex As Exception

                                    End Try
                                End If

                            End If
                        End If

                    Else

                        Exit Sub
                    End If


                Case 9

                    Exit Sub
            End Select

        Catch ex As Exception

        End Try

    End Sub

    Private Sub CustomersDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.CellClick

        'Aktuellen Kunden feststellen
        Try
            CurrentCustomerName = ""
            CurrentCustomerName = CustomersDataGridView.CurrentRow.Cells("CustomerCompanyName").Value.ToString.Trim
        Catch ex As Exception

        End Try

        'Titelleiste anpassen
        Try
            Me.Text = CurrentCustomerName.ToUpper
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Marks the current invoice as paid with the picker's date and clears all three overdue flags.
    ''' Each assignment has its own Try, so a failure on one column is reported and the rest still
    ''' run.
    ''' </summary>
    Private Sub ButtonPaid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPaid.Click
        Try
            Try
                InvoicesDataGridView.CurrentRow.Cells("PaidYN").Value = True
                InvoicesDataGridView.CurrentRow.Cells("DatePaid").Value = DateTimePickerPaid.Value.ToShortDateString
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                InvoicesDataGridView.CurrentRow.Cells("Overdue1YN").Value = False
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                InvoicesDataGridView.CurrentRow.Cells("Overdue2YN").Value = False
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                InvoicesDataGridView.CurrentRow.Cells("Overdue3YN").Value = False
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            InvoicesDataGridView.Refresh()
        Catch ex As Exception
        End Try


        ' When saving fails, the error is shown and the handler returns before the confirmation
        ' message and the colour refresh.
        Try
            Me.InvoicesBindingSource.EndEdit()
            Me.InvoicesTableAdapterManager.UpdateAll(Me.InvoicesDataSetInvoices)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        MessageBox.Show(rm.GetString("String44"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Try
            RefreshColorstatus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub InvoicesDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicesDataGridView.CellDoubleClick

        ' Only an empty memo cell opens the dialog. A DBNull value passes, because its ToString
        ' result is empty.
        If InvoicesDataGridView.CurrentCell.ColumnIndex = 5 AndAlso InvoicesDataGridView.CurrentCell.Value IsNot Nothing AndAlso InvoicesDataGridView.CurrentCell.Value.ToString = "" Then
            Try
                ' The old memo dialog is disposed first, so Show creates a new default instance
                ' instead of reusing a closed one.
                DialogInvoiceMemo.Dispose()
            Catch ex As Exception

            End Try

            Try
                DialogInvoiceMemo.Show()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub InvoicesDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoicesDataGridView.Click
        RefreshInvUserStatus()
    End Sub

    Private Sub RefreshInvUserStatus()
        Try
            ' When there is no current row or the value cannot be assigned, the catch leaves the
            ' field empty.
            TextBoxInvoicedBy.Text = InvoicesDataGridView.CurrentRow.Cells("InvIssuedByCompUser").Value
        Catch ex As Exception
            TextBoxInvoicedBy.Text = ""
        End Try
    End Sub


    Private Sub InvoicesDataGridView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles InvoicesDataGridView.ColumnHeaderMouseClick
        ' A header click clears showitems, so CellContentClick does nothing until an ordinary cell
        ' is clicked again. "---" marks that no invoice is selected.
        RefreshColorstatus()
        showitems = False
        InvoicesDataGridView.ClearSelection()
        TextBoxInvoicedBy.Text = "---"

    End Sub

#End Region


    Private Sub InvoicesDataGridView_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoicesDataGridView.LostFocus
        Try
            ' Leaving the grid commits and saves any pending invoice edits, including flags that
            ' RefreshOverdueDate1 changed in the dataset.
            Me.InvoicesBindingSource.EndEdit()
            Me.InvoicesTableAdapterManager.UpdateAll(Me.InvoicesDataSetInvoices)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonUnpaid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUnpaid.Click

        Try
            InvoicesDataGridView.CurrentRow.Cells("PaidYN").Value = False
            ' The paid date is set to DBNull so the saved row holds no value rather than an empty
            ' string.
            InvoicesDataGridView.CurrentRow.Cells("DatePaid").Value = DBNull.Value
            InvoicesDataGridView.CurrentRow.Cells("Overdue1YN").Value = False
            InvoicesDataGridView.CurrentRow.Cells("Overdue2YN").Value = False
            InvoicesDataGridView.CurrentRow.Cells("Overdue3YN").Value = False

            InvoicesDataGridView.Refresh()
        Catch ex As Exception
        End Try

        Try
            Me.InvoicesBindingSource.EndEdit()
            Me.InvoicesTableAdapterManager.UpdateAll(Me.InvoicesDataSetInvoices)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The overdue flags are recomputed after the save, so these changes stay in the dataset
        ' until the next UpdateAll.
        Try
            RefreshOverdueDate1()
            RefreshOverdueDate2()
            RefreshOverdueDate3()
        Catch ex As Exception

        End Try

        MessageBox.Show(rm.GetString("String45"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Try
            RefreshColorstatus()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ButtonOverdue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOverdue.Click

        MessageBox.Show(rm.GetString("String43"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Sets Overdue1YN on every loaded invoice row. Paid rows are cleared, and an unpaid row is
    ''' flagged once today reaches OverdueDate1. For example, a due date equal to today gives True,
    ''' and a due date one day later gives False.
    ''' </summary>
    Private Sub RefreshOverdueDate1()

        Dim dt As DataTable
        dt = Me.InvoicesDataSetInvoices.Tables("Invoices")

        Try
            For Each row As DataRow In dt.Rows

                ' Each row has its own Try, so a row whose PaidYN or OverdueDate1 cannot be
                ' compared keeps its old flag and the loop continues.
                Try

                    Select Case row("PaidYN")

                        Case True
                            row("Overdue1YN") = False

                        Case False


                            Select Case Today
                                Case Is >= row("OverdueDate1")
                                    row("Overdue1YN") = True
                                Case Is < row("OverdueDate1")
                                    row("Overdue1YN") = False
                            End Select

                    End Select
                Catch ex As Exception

                End Try

            Next
        Catch ex As Exception

        End Try


    End Sub



End Class
