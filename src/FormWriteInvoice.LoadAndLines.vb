' Sets up the invoice-writing form and handles editing of its invoice lines. On load it restores
' window placement and size from settings and points every table adapter at the connection string
' from getConnStore. When FORM_MAIN flags a delivery note or an offer for billing, it replaces the
' invoice lines with copied positions before the datasets are filled, so the grid shows the copied
' lines. It then builds the VAT choices, applies settings-driven captions and computes the due
' date from FORM_MAIN.prmInvoiceDate. Adding a line saves through TableAdapterManager and refills
' the grid, and edits in certain columns trigger CalculateValues.
Partial Public Class FormWriteInvoice
    Inherits Form


    'EVENT FORM_LOAD
    Private Sub FormWriteInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MonoBindings.EnableFormatting(Me)
        MonoBindings.FollowNewRows(components)
        MonoToolStrips.SizeTextBoxes(Me)

        Try
            Dim pt As New Point(0, 0)
            ' A form still sitting at the screen origin is centred; any other location is left as
            ' it is.
            If Me.Location = pt Then
                Me.CenterToScreen()
            End If
        Catch ex As Exception

        End Try

        Try
            'Beim Öffnen soll die letzte Höhe/Breite des Formulars angenommen werden
            Me.Height = My.Settings.WriteInvoiceHeight
            ' Height is set before Width, so if the Width setting fails, the restored height is
            ' kept and the width stays at its designer value.
            Me.Width = My.Settings.WriteInvoiceWidth
        Catch ex As Exception

        End Try


        Try
            ' connect to database
            InvoiceDetailsTableAdapter.Connection.ConnectionString = getConnStore()
            VATTableAdapter.Connection.ConnectionString = getConnStore()
            CustomersTableAdapter.Connection.ConnectionString = getConnStore()
            TableAdapterManager.Connection.ConnectionString = getConnStore()
            TableAdapterManager1.Connection.ConnectionString = getConnStore()
            TableAdapterManager2.Connection.ConnectionString = getConnStore()
            TableAdapterManager3.Connection.ConnectionString = getConnStore()
            TableAdapterManager4.Connection.ConnectionString = getConnStore()
            TableAdapterManager5.Connection.ConnectionString = getConnStore()
            Bodytext1TableAdapter.Connection.ConnectionString = getConnStore()
            Bodytext2TableAdapter.Connection.ConnectionString = getConnStore()
            Bodytext3TableAdapter.Connection.ConnectionString = getConnStore()
            Bodytext4TableAdapter.Connection.ConnectionString = getConnStore()
            IntroductionTableAdapter.Connection.ConnectionString = getConnStore()
            Extratext1TableAdapter.Connection.ConnectionString = getConnStore()
            PayMethodsTableAdapter.Connection.ConnectionString = getConnStore()
        Catch ex As Exception

        End Try

        ' This assignment is outside any Try, so an exception here ends the Load handler before
        ' any data is filled.
        OleDbConnection1.ConnectionString = getConnStore()


        ' Existing invoice lines are deleted before the delivery-note positions are copied, so the
        ' invoice holds only the copied lines. Each step has its own Try, so the copy still runs
        ' when the delete fails, and each message names the step that failed.
        If FORM_MAIN.LieferscheinVerrechnen = True Then
            Try
                DeleteInvoiceDetailsData()

            Catch ex As Exception
                MsgBox(ex.Message + vbLf + "DeleteInvoiceDetailsData")
            End Try
            Try
                'Lieferscheinpositionen kopieren
                CopyDelNoteDetailsToInvoiceDetails()

            Catch ex As Exception
                MsgBox(ex.Message + vbLf + "CopyDelNoteDetailsToInvoiceDetails")
            End Try
        End If

        If FORM_MAIN.OffertVerrechnen = True Then
            Try
                DeleteInvoiceDetailsData()
            Catch ex As Exception
                ' Errors are reported here as in the delivery-note path above.
                MsgBox(ex.Message + vbLf + "DeleteOffertDetailsData")
            End Try

            Try
                ' VB compares Nothing as equal to String.Empty, so an ID that was never set also
                ' takes the offer-copy branch.
                Dim u As String = FORM_MAIN.OffertVerrLieferscheinID

                If u = String.Empty Then
                    'nach Verrechnung Lieferschein an Inhalt anpassen
                    Call CopyOffertDetailsToInvoiceDetails()
                Else
                    ' The linked delivery-note ID is stored in FORM_MAIN.LSVerrDeliveryNote before
                    ' CopyDelNoteDetailsToInvoiceDetails is called, so keep this assignment ahead
                    ' of that call.
                    FORM_MAIN.LSVerrDeliveryNote = FORM_MAIN.OffertVerrLieferscheinID
                    'Lieferscheinpositionen kopieren
                    CopyDelNoteDetailsToInvoiceDetails()
                End If
            Catch ex As Exception
                MsgBox(ex.Message + vbLf + "CopyDelNoteDetailsToInvoiceDetails")
            End Try
        End If

        Try
            Me.VATTableAdapter.Fill(Me.StoreDataSetVAT.VAT)
        Catch ex As Exception
        End Try

        Try
            ' This fill runs after the copy steps above, so the grid reflects whatever they wrote.
            ' A failed fill is ignored and leaves the table as it was.
            Me.InvoiceDetailsTableAdapter.Fill(Me.StoreDataSetInvoiceDetails.InvoiceDetails)
        Catch ex As Exception
        End Try

        Try
            Me.CustomersTableAdapter.FillByCompanyName(Me.StoreDataSetCustomers.Customers)

        Catch ex As Exception
        End Try

        Try
            ' Each standard-text fill has its own Try, so one failing table does not stop the
            ' others from loading.
            Me.Bodytext1TableAdapter.Fill(Me.StoreDataSetStandardText.Bodytext1)
        Catch ex As Exception
        End Try

        Try
            Me.Bodytext2TableAdapter.Fill(Me.StoreDataSetStandardText.Bodytext2)
        Catch ex As Exception
        End Try

        Try
            Me.Bodytext4TableAdapter.Fill(Me.StoreDataSetStandardText.Bodytext4)
        Catch ex As Exception
        End Try

        Try
            Me.Bodytext3TableAdapter.Fill(Me.StoreDataSetStandardText.Bodytext3)
        Catch ex As Exception
        End Try

        Try
            Me.IntroductionTableAdapter.Fill(Me.StoreDataSetIntroduction.Introduction)
        Catch ex As Exception
        End Try

        Try
            Me.Extratext1TableAdapter.Fill(Me.StoreDataSetExtratext.Extratext1)
        Catch ex As Exception
        End Try

        ' Unlike the other fills, this one is not guarded, so a failure here ends the Load handler
        ' and skips the rest of the setup.
        Me.PayMethodsTableAdapter.Fill(Me.StoreDataSetPayMethods.PayMethods)

        'button ALT IMAGE
        Me.InvoiceDetailsBindingNavigator.Visible = False
        ' The tax-rate label and combo are hidden, yet the combo is still filled below and set by
        ' the grid's CellClick handler.
        Me.LabelTaxRate.Visible = False
        Me.ComboBoxVATPercent.Visible = False

        ' The buttons reuse the add and delete icons of the hidden binding navigator; the
        ' navigator's items keep their images while it is invisible.
        Me.ButtonNewEmptyLine.Image = Me.InvoiceDetailsBindingNavigator.AddNewItem.Image
        Me.ButtonNewArticle.Image = Me.InvoiceDetailsBindingNavigator.AddNewItem.Image
        Me.ButtonDelete.Image = Me.InvoiceDetailsBindingNavigator.DeleteItem.Image
        Me.ButtonAddIntro.Image = Me.InvoiceDetailsBindingNavigator.AddNewItem.Image
        Me.ButtonAdd1.Image = Me.InvoiceDetailsBindingNavigator.AddNewItem.Image
        Me.ButtonAdd2.Image = Me.InvoiceDetailsBindingNavigator.AddNewItem.Image
        Me.ButtonAdd3.Image = Me.InvoiceDetailsBindingNavigator.AddNewItem.Image
        Me.ButtonAdd4.Image = Me.InvoiceDetailsBindingNavigator.AddNewItem.Image
        Me.ButtonAddExtra1.Image = Me.InvoiceDetailsBindingNavigator.AddNewItem.Image
        Me.ButtonDeleteIntro.Image = Me.InvoiceDetailsBindingNavigator.DeleteItem.Image
        Me.ButtonDelete1.Image = Me.InvoiceDetailsBindingNavigator.DeleteItem.Image
        Me.ButtonDelete2.Image = Me.InvoiceDetailsBindingNavigator.DeleteItem.Image
        Me.ButtonDelete3.Image = Me.InvoiceDetailsBindingNavigator.DeleteItem.Image
        Me.ButtonDelete4.Image = Me.InvoiceDetailsBindingNavigator.DeleteItem.Image
        Me.ButtonDeleteExtra1.Image = Me.InvoiceDetailsBindingNavigator.DeleteItem.Image

        Me.ButtonNewCustomer.Image = Me.InvoiceDetailsBindingNavigator.AddNewItem.Image

        Me.ComboBoxVATPercent.Items.Clear()

        Dim dt As DataTable
        Dim row As DataRow

        Try
            dt = Me.StoreDataSetVAT.Tables("VAT")

            For Each row In dt.Rows
                Try
                    If row(1).ToString() = "" Then
                    Else
                        ' Rows with an empty value in column index 1 are skipped; every other
                        ' value is added as text.
                        Me.ComboBoxVATPercent.Items.Add(row(1).ToString())
                    End If
                Catch ex As Exception
                End Try
            Next

            'if "NO TAX" (0) not in dataTable then add "0"
            Dim hasNoTax As Boolean = False

            For Each row In dt.Rows
                Try
                    ' A row whose value cannot be compared with 0, such as a DBNull, throws; the
                    ' error is swallowed and the loop moves on to the next row.
                    If row(1) = 0 Then
                        hasNoTax = True
                        Exit For
                    Else
                        hasNoTax = False
                    End If
                Catch ex As Exception
                End Try
            Next

            ' Example: VAT rows 7.7 and 2.5 give the items "7.7" and "2.5", and "0" is then added
            ' because no row holds 0.
            If hasNoTax = False Then
                Me.ComboBoxVATPercent.Items.Add("0")
            End If

            ' Sorting compares the items as strings, so "10" comes before "2.5". For rows 2.5, 7.7
            ' and 10 the order becomes "0", "10", "2.5", "7.7".
            Me.ComboBoxVATPercent.Sorted = True
        Catch ex As Exception

        End Try


        Try
            Me.CreateCustomerKeyList()
        Catch ex As Exception

        End Try

        'Wenn Kundenliste angezeigt wir, Toolstrips ausblenden
        Try
            ' The two menu items are kept in opposite checked states that match the visibility of
            ' the customer list group box.
            Select Case My.Settings.ShowCustomerList
                Case False
                    Me.GroupBoxCustomerList.Visible = False
                    Me.ShowCustomerListToolStripMenuItem.Checked = False
                    Me.HideCustomerListToolStripMenuItem.Checked = True
                Case True
                    Me.GroupBoxCustomerList.Visible = True
                    Me.ShowCustomerListToolStripMenuItem.Checked = True
                    Me.HideCustomerListToolStripMenuItem.Checked = False
                Case Else
            End Select
        Catch ex As Exception
        End Try

        Try
            DialogNewInvoiceNumber.Hide()
        Catch ex As Exception

        End Try

        'Update page title and dataset according to selected kind of customer (privat or company)
        Call SetPrivateOrCompany()

        'DATUM in PREFIX schreiben
        Me.DatumPrefix = Today.Year.ToString + Today.Month.ToString + Today.Day.ToString

        'Reminder Days aus Settings lesen und im NumericUpDownReminder darstellen
        Me.NumericUpDownReminder.Value = My.Settings.ReminderDays


        'Fille ListBoxPayment
        Call FillListBoxPayment()
        ' This assumes FillListBoxPayment added at least one item; with an empty list, index 0
        ' throws and ends the Load handler here.
        Me.ListBoxPayment.SelectedIndex = 0

        'Berechne Fälligkeitsdatum
        Call InitializeDueDate()

        'Zahlungstage aus Einstellungen lesen und im NumericUpDown anzeigen
        PayDaysNumericUpDown.Value = My.Settings.PayDays

        ' Only the exact values "en", "EN", "de" and "DE" are matched; any other value, including
        ' "De", falls back to the English captions.
        Select Case My.Settings.Language
            Case "en", "EN"
                Me.GroupBoxIntroduction.Text = My.Settings.InvTextbox1EN
                Me.GroupBoxTotal.Text = My.Settings.InvTextbox2EN
                Me.GroupBox1.Text = My.Settings.InvTextbox3EN
                Me.GroupBox2.Text = My.Settings.InvTextbox4EN
                Me.GroupBox3.Text = My.Settings.InvTextbox5EN
                Me.GroupBox4.Text = My.Settings.InvTextbox6EN
            Case "de", "DE"
                Me.GroupBoxIntroduction.Text = My.Settings.InvTextbox1DE
                Me.GroupBoxTotal.Text = My.Settings.InvTextbox2DE
                Me.GroupBox1.Text = My.Settings.InvTextbox3DE
                Me.GroupBox2.Text = My.Settings.InvTextbox4DE
                Me.GroupBox3.Text = My.Settings.InvTextbox5DE
                Me.GroupBox4.Text = My.Settings.InvTextbox6DE
            Case Else
                Me.GroupBoxIntroduction.Text = My.Settings.InvTextbox1EN
                Me.GroupBoxTotal.Text = My.Settings.InvTextbox2EN
                Me.GroupBox1.Text = My.Settings.InvTextbox3EN
                Me.GroupBox2.Text = My.Settings.InvTextbox4EN
                Me.GroupBox3.Text = My.Settings.InvTextbox5EN
                Me.GroupBox4.Text = My.Settings.InvTextbox6EN
        End Select

        ' When credit notes are being written, the invoice buttons, the first tab title and the
        ' DiscountRate header get resource strings in place of their designer texts.
        If My.Settings.GutschriftSchreiben Then
            Me.ButtonInvoice.Text = rm.GetString("String101")
            Me.ButtonInvoicePreview.Text = rm.GetString("String101")
            Me.ButtonInvoiceCustomer.Text = rm.GetString("String101")
            Me.TabControl1.TabPages.Item(0).Text = rm.GetString("String102")
            Me.InvoiceDetailsDataGridView.Columns("DiscountRate").HeaderText = rm.GetString("String108")
        End If

        ' Totals are computed before ButtonTakeOver is clicked. Tab 1 is selected first because
        ' PerformClick raises Click only when the button can be selected, which a button on a
        ' hidden tab page cannot. Tab 0 is restored afterwards.
        If FORM_MAIN.LieferscheinVerrechnen = True Or FORM_MAIN.OffertVerrechnen = True Then
            Try
                Call CalculateAllDGVValues()

                TabControl1.SelectedIndex = 1
                ButtonTakeOver.PerformClick()
                TabControl1.SelectedIndex = 0

                If FORM_MAIN.LieferscheinVerrechnen = True Then
                    ' The stock-reduction columns are shown only when billing a delivery note.
                    ' When only an offer is billed, neither branch touches them.
                    InvoiceDetailsDataGridView.Columns("ColumnStockReduced").Visible = True
                    InvoiceDetailsDataGridView.Columns("ColumnStockReducedDate").Visible = True
                End If

            Catch ex As Exception
            End Try
        Else
            'Spalten Bestand reduziert ausblenden
            Me.InvoiceDetailsDataGridView.Columns("ColumnStockReduced").Visible = False
            Me.InvoiceDetailsDataGridView.Columns("ColumnStockReducedDate").Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Due date is the invoice date plus the PayDays setting, for example the invoice date plus 30
    ''' days. It is stored as a short date string in FORM_MAIN.prmDueDate and shown in LabelDueDate.
    ''' Load calls this before PayDaysNumericUpDown is set, so it reads the setting and not the
    ''' control. Any failure leaves the label unchanged.
    ''' </summary>
    Private Sub InitializeDueDate()
        Dim providedPayDays As Integer
        Try
            providedPayDays = Convert.ToInt32(My.Settings.PayDays)
            FORM_MAIN.prmDueDate = FORM_MAIN.prmInvoiceDate.AddDays(providedPayDays).ToShortDateString
            Me.LabelDueDate.Text = FORM_MAIN.prmDueDate
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same calculation as InitializeDueDate, but the day count comes from PayDaysNumericUpDown.
    ''' Convert.ToInt32 rounds a decimal value to the nearest even integer on a tie, so 2.5 becomes
    ''' 2.
    ''' </summary>
    Private Sub CalculateNewDueDate()
        Dim providedPayDays As Integer
        Try
            providedPayDays = Convert.ToInt32(PayDaysNumericUpDown.Value)
            FORM_MAIN.prmDueDate = FORM_MAIN.prmInvoiceDate.AddDays(providedPayDays).ToShortDateString
            Me.LabelDueDate.Text = FORM_MAIN.prmDueDate
        Catch ex As Exception
        End Try
    End Sub


    Private Sub InvoiceDetailsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceDetailsBindingNavigatorSaveItem.Click
        ' Validate commits the value still in the editing control, EndEdit pushes the current row
        ' into the DataTable, and UpdateAll then writes it. No Try is used here, so a database
        ' error propagates to the caller.
        Me.Validate()
        Me.InvoiceDetailsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.StoreDataSetInvoiceDetails)

    End Sub

    ''' <summary>
    ''' The new row is saved at once and the table refilled, so the grid shows the row as stored.
    ''' MoveLast then selects the last row in fill order. If UpdateAll fails, a message is shown and
    ''' the handler exits before the refill, leaving the unsaved row in the grid.
    ''' </summary>
    Private Sub ButtonNewEmptyLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewEmptyLine.Click

        Try
            Me.InvoiceDetailsBindingSource.AddNew()
            Me.InvoiceDetailsDataGridView.Refresh()
        Catch ex As Exception
        End Try
        Try
            Me.InvoiceDetailsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.StoreDataSetInvoiceDetails)
        Catch ex As Exception
            MsgBox(ex.Message + vbLf + "UpdateAll")
            Exit Sub
        End Try
        Try
            Me.InvoiceDetailsTableAdapter.Fill(Me.StoreDataSetInvoiceDetails.InvoiceDetails)
        Catch ex As Exception

        End Try
        Try
            Me.InvoiceDetailsBindingSource.MoveLast()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click

        Try
            ' Removal only affects the dataset; it reaches the database on the next UpdateAll,
            ' from the save item or from adding a line.
            Me.InvoiceDetailsBindingSource.RemoveCurrent()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Follows the same add, save, refill and MoveLast steps as ButtonNewEmptyLine_Click, then
    ''' opens the product dialog on its first tab. A failed UpdateAll exits before the dialog opens.
    ''' </summary>
    Private Sub ButtonNewArticle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewArticle.Click
        Me.Cursor = Cursors.WaitCursor

        Try
            Me.InvoiceDetailsBindingSource.AddNew()
            Me.InvoiceDetailsDataGridView.Refresh()
        Catch ex As Exception
        End Try
        Try
            Me.InvoiceDetailsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.StoreDataSetInvoiceDetails)
        Catch ex As Exception
            MsgBox(ex.Message + vbLf + "UpdateAll")
            Exit Sub
        End Try
        Try
            Me.InvoiceDetailsTableAdapter.Fill(Me.StoreDataSetInvoiceDetails.InvoiceDetails)
        Catch ex As Exception
        End Try
        Try
            Me.InvoiceDetailsBindingSource.MoveLast()
        Catch ex As Exception
        End Try

        'Aufruf Produktliste
        Try
            DialogProducts.Show()
            DialogProducts.TabControlItems.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    Private Sub InvoiceDetailsDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoiceDetailsDataGridView.CellClick

        Try
            ' Column 9 is the VAT column, also handled in CellEndEdit. An empty cell, including a
            ' DBNull whose text is empty, sets the combo to 0.
            If Me.InvoiceDetailsDataGridView.CurrentCell.ColumnIndex = 9 Then
                Me.ComboBoxVATPercent.Text = Me.InvoiceDetailsDataGridView.CurrentCell.Value.ToString()
                If Me.InvoiceDetailsDataGridView.CurrentCell.Value.ToString() = "" Then
                    Me.ComboBoxVATPercent.Text = 0
                End If
            End If
        Catch ex As Exception
        End Try


    End Sub

    Private Sub InvoiceDetailsDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoiceDetailsDataGridView.CellDoubleClick
        Me.Cursor = Cursors.WaitCursor

        'Aufruf Produktliste
        Try
            ' A double-click on any cell, whatever its column, opens the product dialog on its
            ' first tab.
            DialogProducts.Show()
            DialogProducts.TabControlItems.SelectedIndex = 0

        Catch ex As Exception
        End Try
    End Sub

    Private Sub InvoiceDetailsDataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoiceDetailsDataGridView.CellEndEdit

        Try
            ' The column is read from CurrentCell rather than from the event arguments. Columns 0,
            ' 5, 6 and 9 each trigger CalculateValues inside their own Try, so an error in one
            ' check does not stop the next.
            If Me.InvoiceDetailsDataGridView.CurrentCell.ColumnIndex = 0 Then
                Call CalculateValues()
            End If
        Catch ex As Exception
        End Try


        Try
            If Me.InvoiceDetailsDataGridView.CurrentCell.ColumnIndex = 5 Then
                Call CalculateValues()
            End If
        Catch ex As Exception
        End Try

        Try
            If Me.InvoiceDetailsDataGridView.CurrentCell.ColumnIndex = 6 Then
                Call CalculateValues()
            End If

        Catch ex As Exception
        End Try

        Try
            'VAT
            If Me.InvoiceDetailsDataGridView.CurrentCell.ColumnIndex = 9 Then
                Call CalculateValues()
            End If


        Catch ex As Exception
        End Try

    End Sub

End Class
