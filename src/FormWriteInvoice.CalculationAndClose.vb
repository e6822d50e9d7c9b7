' Maintains the line items of an invoice grid and saves them when the invoice is issued or the
' window closes. Each row's net, tax and gross amounts are worked out from its quantity, price,
' discount and tax rate, and the grand total is then summed from the bound data table. In
' credit-note mode, prices must be negative, so the user is asked to flip any price that is zero
' or above, both while editing and once more before the preview. A VAT combo box is shown while
' the tax cell is active and writes its choice back into that cell. On close, the standard texts
' are saved first, then the user decides whether to delete or keep the lines, and stock can be
' reduced. Line items can also be filled in bulk from a delivery note or an offer held in another
' database file.
Partial Public Class FormWriteInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes only the grid's current row, so callers must make the target row current first.
    ''' The steps run in a fixed order: the net total is written, then tax is read from that net,
    ''' then gross is read from both. Example: Quantity 3, Price 20, DiscountRate 10 gives 20/100*90
    ''' = 18, times 3 = 54.00 net; at TaxPercent 20 that is 10.80 tax and 64.80 gross. Each step has
    ''' its own Try, so a cell that is empty or not numeric leaves that result unchanged while the
    ''' later steps still run.
    ''' </summary>
    Sub CalculateValues()
        With InvoiceDetailsDataGridView
            ' A DBNull discount turns into an empty string here, so no discount is applied and the
            ' net total is simply quantity times price.
            If .CurrentRow.Cells("DiscountRate").Value.ToString = String.Empty Then
                Try
                    .CurrentRow.Cells("TotalPriceNet").Value = Math.Round(.CurrentRow.Cells("Quantity").Value * .CurrentRow.Cells("Price").Value, 2)
                Catch ex As Exception
                End Try
            Else
                Try
                    ' If the discount value cannot be converted to Single, it stays 0, so the
                    ' formula below charges the full price.
                    Dim intDiscountRate As Single = 0
                    Try
                        intDiscountRate = .CurrentRow.Cells("DiscountRate").Value
                    Catch w As Exception
                    End Try
                    .CurrentRow.Cells("TotalPriceNet").Value = Math.Round(.CurrentRow.Cells("Quantity").Value * (.CurrentRow.Cells("Price").Value / 100 * (100 - intDiscountRate)), 2)
                Catch ex As Exception
                End Try
            End If

            Try
                ' Tax is a percentage of the rounded net just written above, rounded again to two
                ' places.
                .CurrentRow.Cells("TaxAmount").Value = Math.Round(.CurrentRow.Cells("TotalPriceNet").Value / 100 * .CurrentRow.Cells("TaxPercent").Value, 2)
            Catch ex As Exception
            End Try

            Try
                .CurrentRow.Cells("TotalPriceGross").Value = Math.Round(.CurrentRow.Cells("TotalPriceNet").Value + .CurrentRow.Cells("TaxAmount").Value, 2)
            Catch ex As Exception
            End Try
            Try
                ' Refreshes the grand total label after this row's gross amount has changed.
                DisplayTotalPriceGross()
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Applies the same per-row formulas as CalculateValues, but walks every row instead of relying
    ''' on the current one. Any exception outside the inner Trys, such as one raised while reading
    ''' the discount cell, is shown together with the method name, and the loop then moves on to the
    ''' next row. The total label is refreshed after each row, so it ends up matching the sum over
    ''' all rows once the loop finishes.
    ''' </summary>
    Sub CalculateAllDGVValues()
        With InvoiceDetailsDataGridView
            For Each row As DataGridViewRow In .Rows
                Try

                    If row.Cells("DiscountRate").Value.ToString = String.Empty Then
                        Try
                            row.Cells("TotalPriceNet").Value = Math.Round(row.Cells("Quantity").Value * row.Cells("Price").Value, 2)
                        Catch ex As Exception
                        End Try
                    Else
                        Try
                            Dim intDiscountRate As Single = 0
                            Try
                                intDiscountRate = row.Cells("DiscountRate").Value
                            Catch w As Exception
                            End Try
                            row.Cells("TotalPriceNet").Value = Math.Round(row.Cells("Quantity").Value * (row.Cells("Price").Value / 100 * (100 - intDiscountRate)), 2)
                        Catch ex As Exception
                        End Try
                    End If

                    Try
                        row.Cells("TaxAmount").Value = Math.Round(row.Cells("TotalPriceNet").Value / 100 * row.Cells("TaxPercent").Value, 2)
                    Catch ex As Exception
                    End Try

                    Try
                        row.Cells("TotalPriceGross").Value = Math.Round(row.Cells("TotalPriceNet").Value + row.Cells("TaxAmount").Value, 2)
                    Catch ex As Exception
                    End Try
                    Try
                        DisplayTotalPriceGross()
                    Catch ex As Exception
                    End Try
                Catch ex As Exception
                    MsgBox(ex.Message & Chr(10) & "Public Sub CalculateAllDGVValues()")
                End Try
            Next
        End With

    End Sub

    ''' <summary>
    ''' Entering the tax cell shows the VAT combo box and its label. It also saves the cell's row
    ''' and column in zeile and spalte, which ComboBoxVATPercent_SelectedIndexChanged later uses to
    ''' return to this cell.
    ''' </summary>
    Private Sub InvoiceDetailsDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoiceDetailsDataGridView.CellEnter
        Dim CurrentCell As DataGridViewCell = InvoiceDetailsDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        If CurrentCell.OwningColumn.Name = "TaxPercent" Then
            ComboBoxVATPercent.Visible = True
            LabelTaxRate.Visible = True

            zeile = InvoiceDetailsDataGridView.CurrentCellAddress.Y
            spalte = InvoiceDetailsDataGridView.CurrentCellAddress.X
        End If
    End Sub

    Private Sub InvoiceDetailsDataGridView_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoiceDetailsDataGridView.CellLeave
        Try
            ' The current cell is still the one being left, so the row is recalculated whenever
            ' the user moves off the column at index 9.
            If Me.InvoiceDetailsDataGridView.CurrentCell.ColumnIndex = 9 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub InvoiceDetailsDataGridView_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoiceDetailsDataGridView.CellValidated
        Dim CurrentCell As DataGridViewCell = InvoiceDetailsDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)

        ' Hides the combo box again once the tax cell has passed validation, which matches how
        ' CellEnter shows it.
        If CurrentCell.OwningColumn.Name = "TaxPercent" Then
            ComboBoxVATPercent.Visible = False
            LabelTaxRate.Visible = False
        End If

    End Sub

    Private Sub InvoiceDetailsDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles InvoiceDetailsDataGridView.CellValidating
        If My.Settings.GutschriftSchreiben Then
            ' Runs only in credit-note mode and only for the column at index 5. A price of zero or
            ' above prompts the user; choosing OK negates it, for example 12.50 becomes -12.50,
            ' and recalculates the row.
            If InvoiceDetailsDataGridView.CurrentCell.ColumnIndex = 5 Then
                Dim preis As Decimal = 0
                ' An empty (DBNull) price counts as 0. A price of exactly zero also asks.
                If Not IsDBNull(InvoiceDetailsDataGridView.CurrentRow.Cells("Price").Value) Then preis = Convert.ToDecimal(InvoiceDetailsDataGridView.CurrentRow.Cells("Price").Value)
                If preis >= 0 Then
                    Dim result As DialogResult = MessageBox.Show(FORM_MAIN.rm.GetString("String97"), _
                                                            "BusinessManager", MessageBoxButtons.OKCancel, _
                                                            MessageBoxIcon.Question, _
                                                            MessageBoxDefaultButton.Button1)
                    If result = DialogResult.OK Then
                        InvoiceDetailsDataGridView.CurrentRow.Cells("Price").Value = -preis
                        CalculateValues()
                    ElseIf result = DialogResult.Cancel Then
                        ' Cancel leaves the price as it is and does not set e.Cancel, so the cell
                        ' still passes validation.
                        Exit Sub
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Makes a final pass over every grid row before the invoice preview, prompting for each price
    ''' that is zero or above. Choosing OK negates that price and recalculates the row; choosing
    ''' Cancel moves on to the next row, exactly as if the row had needed no change.
    ''' </summary>
    Private Sub FinalGutschriftCheck()
        ' Finale überprüfung ob alle preise negativ sind, ansonsten nachfragen in einer messagebox
        If My.Settings.GutschriftSchreiben Then
            For Each row As DataGridViewRow In InvoiceDetailsDataGridView.Rows

                Dim preis As Decimal = 0
                ' A cell holding Nothing or DBNull counts as 0 and so also asks.
                If Not IsDBNull(row.Cells("Price").Value) Then preis = Convert.ToDecimal(row.Cells("Price").Value)

                If preis >= 0 Then
                    ' Made current, not only selected: CalculateValues works out the current row,
                    ' and the totals of the other lines kept their positive values.
                    InvoiceDetailsDataGridView.CurrentCell = row.Cells("Price")
                    Dim result As DialogResult = MessageBox.Show(FORM_MAIN.rm.GetString("String97"), _
                                                            "BusinessManager", MessageBoxButtons.OKCancel, _
                                                            MessageBoxIcon.Question, _
                                                            MessageBoxDefaultButton.Button1)
                    If result = DialogResult.OK Then
                        ' The price is written through the grid row that CurrentCell was just set
                        ' to, so CalculateValues recalculates this same row.
                        row.Cells("Price").Value = -preis
                        CalculateValues()
                    ElseIf result = DialogResult.Cancel Then
                        Continue For
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Moves the current cell to the cell whose value failed to convert or format, so the user
    ''' lands on it. The exception thrown here is caught at once, so the handler ends without any
    ''' further action.
    ''' </summary>
    Private Sub InvoiceDetailsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles InvoiceDetailsDataGridView.DataError
        Try
            InvoiceDetailsDataGridView.CurrentCell = InvoiceDetailsDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
            Throw New Exception("Invalid Data!")
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs the credit-note check before anything else, so prices the user flips are already part
    ''' of what gets saved. Customer details are then set before the preview, which saves the lines
    ''' and opens the report.
    ''' </summary>
    Private Sub ButtonInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInvoice.Click
        FinalGutschriftCheck()
        Cursor = Cursors.WaitCursor
        FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20") ' rechnung wird erstellt
        FORM_MAIN.StatusLabelWait.Visible = True
        SetCustomerDetails()
        Try

            ShowInvoicePreview()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Validate commits the edit still pending in the grid, EndEdit pushes it into the dataset, and
    ''' UpdateAll writes the dataset to the database, so the report reads the current lines.
    ''' </summary>
    Private Sub ShowInvoicePreview()
        Try
            Me.Validate()

            InvoiceDetailsBindingSource.EndEdit()

            TableAdapterManager.UpdateAll(Me.StoreDataSetInvoiceDetails)

        Catch ex As Exception
            MsgBox(ex.Message & vbLf & "ShowInvoicePreview")
            Exit Sub
        End Try

        ' Separate Try; a failed save above is reported and the preview is not opened.
        Try
            FormReportInvoice.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The DELETE has no WHERE clause, so it removes every row of InvoiceDetails in the database of
    ''' the connection string already set on OleDbConnection1; this method does not set that string
    ''' itself. Errors are swallowed, and Finally closes the connection whether or not the delete
    ''' ran.
    ''' </summary>
    Private Sub DeleteInvoiceDetailsData()

        Try
            If OleDbConnection1.State = ConnectionState.Closed Then
                OleDbConnection1.Open()
            End If

            Dim strSQLDelete As String = "DELETE FROM InvoiceDetails"
            OleDbCommand1.CommandText = strSQLDelete
            OleDbCommand1.ExecuteScalar()

        Catch ex As Exception
        Finally
            OleDbConnection1.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Opens the store database and copies the line items of one delivery note into InvoiceDetails.
    ''' Only the base fields are copied; the net, tax and gross totals are not.
    ''' </summary>
    Private Sub CopyDelNoteDetailsToInvoiceDetails()

        Try
            OleDbConnection1.ConnectionString = getConnStore()
            If OleDbConnection1.State = ConnectionState.Closed Then
                OleDbConnection1.Open()
            End If
        Catch ex As Exception
        End Try
        Try
            ' Jet's IN clause reads the source table from another .mdb file, whose path is built
            ' from the configured folder and database name.
            Dim fullPath As String = My.Settings.DBPath & "\" & My.Settings.SelectedInvoiceDBName & ".mdb"
            Dim strSQL As String = "INSERT INTO InvoiceDetails (Quantity, Units, ProductNo, ProductNoText, Description, PriceNet, DiscountRate, TaxRate, StockReduced, StockReducedDate) " & _
                                    "SELECT Quantity, Units, ProductNo, ProductNoText, Description, PriceNet, DiscountRate, TaxRate, StockReduced, StockReducedDate " & _
                                    "FROM AllDelNoteDetails IN '" & fullPath & "'" & _
                                    " WHERE AllDelNoteDetails.PDFDeliveryNoteID = ? "

            OleDbCommand1.CommandText = strSQL
            OleDbCommand1.Parameters.Clear()
            ' OleDb matches parameters by position, not by name, so "?" only fills the single
            ' placeholder. A Nothing ID is replaced with an empty string so that a value is always
            ' bound.
            OleDbCommand1.Parameters.AddWithValue("?", If(FORM_MAIN.LSVerrDeliveryNote, ""))
            OleDbCommand1.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message & Chr(10) & "CopyDelNoteDetailsToInvoiceDetails")
        Finally
            OleDbConnection1.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Works like the delivery-note copy, but the source is AllOffertDetails, and the stored
    ''' TotalPriceNet, TaxAmount and TotalPriceGross are copied along with the rest of each row.
    ''' </summary>
    Private Sub CopyOffertDetailsToInvoiceDetails()

        Try
            OleDbConnection1.ConnectionString = getConnStore()
            If OleDbConnection1.State = ConnectionState.Closed Then
                OleDbConnection1.Open()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & Chr(10) & "CopyDelNoteDetailsToInvoiceDetails")
        End Try

        Try
            Dim fullPath As String = My.Settings.DBPath & "\" & My.Settings.SelectedInvoiceDBName & ".mdb"
            Dim strSQL As String = "INSERT INTO InvoiceDetails (Quantity, Units, ProductNo, ProductNoText, Description, PriceNet, DiscountRate, TotalPriceNet, TaxRate, TaxAmount, TotalPriceGross, StockReduced, StockReducedDate) " & _
                                    "SELECT Quantity, Units, ProductNo, ProductNoText, Description, PriceNet, DiscountRate, TotalPriceNet, TaxRate, TaxAmount, TotalPriceGross, StockReduced, StockReducedDate " & _
                                    "FROM AllOffertDetails IN '" & fullPath & "'" & _
                                    " WHERE AllOffertDetails.PDFOffertID = ? "

            OleDbCommand1.CommandText = strSQL
            OleDbCommand1.Parameters.Clear()
            OleDbCommand1.Parameters.AddWithValue("?", If(FORM_MAIN.OffertVerrOffertID, ""))
            OleDbCommand1.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message & Chr(10) & "CopyOffertDetailsToInvoiceDetails")
        Finally
            OleDbConnection1.Close()
        End Try

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub FormWriteInvoice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This runs only when closing was not cancelled in FormClosing. The number dialog is still
        ' disabled by this editor's modal loop here, and Mono ignores Close on a disabled form, so
        ' its DialogResult, which ends a modal dialog, is set first.
        DialogNewInvoiceNumber.DialogResult = DialogResult.Cancel
        DialogNewInvoiceNumber.Close()
        ' Clears the invoice number from the main form's status bar now that this invoice window
        ' is gone.
        FORM_MAIN.StatusLabelInvoiceNumber.Visible = False
        FORM_MAIN.StatusLabelInvoiceNumber.Text = ""
        ' The next invoice starts without copying a delivery note or offer again.
        FORM_MAIN.LieferscheinVerrechnen = False
        FORM_MAIN.OffertVerrechnen = False
        'Rechnungssperre freigeben
        FORM_MAIN.InvoiceFreigeben()
    End Sub

    ''' <summary>
    ''' Handles closing in three stages. The standard texts are saved first; if that fails, the user
    ''' can choose Cancel to keep the form open. The window size is then stored and the calculator
    ''' process is killed, with errors ignored, for instance when no calculator was started. Finally
    ''' the user decides what happens to the invoice lines.
    ''' </summary>
    Private Sub FormWriteInvoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            'Standardtexte speichern
            Me.Validate()
            Me.IntroductionBindingSource.EndEdit()
            Me.Extratext1BindingSource.EndEdit()
            Me.Bodytext1BindingSource.EndEdit()
            Me.Bodytext2BindingSource.EndEdit()
            Me.Bodytext3BindingSource.EndEdit()
            Me.Bodytext4BindingSource.EndEdit()
            ' All three table managers are updated inside one Try, so if an earlier update fails,
            ' the later ones are skipped before the error prompt appears.
            Me.TableAdapterManager2.UpdateAll(Me.StoreDataSetStandardText)
            Me.TableAdapterManager3.UpdateAll(Me.StoreDataSetIntroduction)
            Me.TableAdapterManager4.UpdateAll(Me.StoreDataSetExtratext)
        Catch ex As Exception
            If MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) = DialogResult.Cancel Then
                e.Cancel = True
                Return
            End If
        End Try

        Try
            'Aktuelle Groesse des Fensters in den Settings abspeichern
            My.Settings.WriteInvoiceHeight = Me.Height
            My.Settings.WriteInvoiceWidth = Me.Width
        Catch ex As Exception
        End Try

        'Taschenrechner schliessen
        Try
            ProcessCalculator.Kill()
        Catch ex As Exception
        End Try

        'Abbruch wenn Datagrid leer ist
        If InvoiceDetailsDataGridView.Rows.Count = 0 Then Return

        ' Yes deletes the lines, No keeps them for the next invoice, Cancel keeps the window open.
        Select Case MessageBox.Show(rm.GetString("String146"), "BusinessManager", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Case DialogResult.Yes
                DeleteInvoiceDetailsData()
            Case DialogResult.No
                Try
                    Me.Validate()
                    Me.InvoiceDetailsBindingSource.EndEdit()
                    ' The No path saves the lines just as ShowInvoicePreview does. A failure here
                    ' also offers Cancel, which keeps the window open.
                    Me.TableAdapterManager.UpdateAll(Me.StoreDataSetInvoiceDetails)
                Catch ex As Exception
                    If MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) = DialogResult.Cancel Then
                        e.Cancel = True
                        Return
                    End If
                End Try
            Case DialogResult.Cancel
                e.Cancel = True
                Return
        End Select

        'Lagerstand beim Schliessen verringern
        If My.Settings.ReduceStockWhen = "2" Then LagerstandVerringern()
    End Sub

    ''' <summary>
    ''' Checks the VAT text the user typed when focus leaves the combo box. Empty text or text that
    ''' parses to 0 is accepted without a lookup. Text that is not numeric fails CDbl silently and
    ''' then goes through the lookup below.
    ''' </summary>
    Private Sub ComboBoxVATPercent_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxVATPercent.Leave
        Try
            Dim teste As String = ComboBoxVATPercent.Text.ToString
            Dim found As Boolean = False
            Try
                If teste = "" Then
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
            Try
                If CDbl(teste) = 0 Then

                    Exit Sub
                End If
            Catch ex As Exception
            End Try

            Dim table As DataTable = StoreDataSetVAT.Tables.Item("VAT")

            For Each row As DataRow In table.Rows
                Try
                    ' This compares text, not numbers, so the typed value must match exactly what
                    ' ToString produces for the table's VATPercent value. For example, "7.5" does
                    ' not match if the value converts to "7,5".
                    If teste = row("VATPercent").ToString Then
                        found = True
                        Exit For
                    End If
                Catch ex As Exception
                End Try
            Next
            ' When no rate matches, the user is told and focus is sent back to the combo box so a
            ' valid rate can be entered.
            If Not found Then
                MessageBox.Show(rm.GetString("String23"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                ComboBoxVATPercent.Focus()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Goes back to the tax cell that CellEnter saved and writes the chosen rate into it.
    ''' </summary>
    Private Sub ComboBoxVATPercent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxVATPercent.SelectedIndexChanged

        Try

            InvoiceDetailsDataGridView.CurrentCell = InvoiceDetailsDataGridView.Rows(zeile).Cells(spalte)
            InvoiceDetailsDataGridView.CurrentRow.Cells("TaxPercent").Value = ComboBoxVATPercent.Text

            ' Stepping to the next cell and back makes the grid leave the tax cell, which raises
            ' CellLeave and the validation events, and then puts the user back on it. If the tax
            ' cell is the last column, spalte + 1 throws, the error is caught, and the move back
            ' is skipped.
            InvoiceDetailsDataGridView.CurrentCell = InvoiceDetailsDataGridView.Rows(zeile).Cells(spalte + 1)

            InvoiceDetailsDataGridView.CurrentCell = InvoiceDetailsDataGridView.Rows(zeile).Cells(spalte)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the number of lines in the binding source, using String24 when the count is exactly 1
    ''' and String25 for anything else, including 0. If reading the count fails, it shows 0.
    ''' </summary>
    Private Sub LabelPositionenRefresh()
        anzahl = 0
        Try
            anzahl = InvoiceDetailsBindingSource.Count
        Catch ex As Exception
            anzahl = 0
        End Try

        Try
            Select Case anzahl
                Case 1
                    LabelPositionen.Text = anzahl & " " & rm.GetString("String24")
                Case Else
                    LabelPositionen.Text = anzahl & " " & rm.GetString("String25") ' positionen
            End Select

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs whenever the bound list changes, such as when a row is added, removed or edited, so the
    ''' line count and the grand total stay current.
    ''' </summary>
    Private Sub InvoiceDetailsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles InvoiceDetailsBindingSource.ListChanged
        Try
            LabelPositionenRefresh()
        Catch ex As Exception
        End Try
        Try
            DisplayTotalPriceGross()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds up TotalPriceGross over every row of the dataset table rather than the grid. A row
    ''' whose value is DBNull, or a deleted row that can no longer be read, counts as 0. Example:
    ''' rows of 64.80 and 54.00 give 118.80.
    ''' </summary>
    Private Sub DisplayTotalPriceGross()
        Dim table As DataTable
        table = Me.StoreDataSetInvoiceDetails.Tables("InvoiceDetails")

        Dim rowNew As DataRow = table.NewRow
        TotalAmount = 0
        Dim preis As Double = 0

        For Each row As DataRow In table.Rows
            Try
                preis = row("TotalPriceGross")
            Catch ex As Exception
                preis = 0
            End Try
            Try
                TotalAmount = TotalAmount + preis
            Catch ex As Exception
            End Try
        Next
        Try
            ' Formats the sum with two decimals, and the label uses the same formatting after the
            ' resource text.
            TotalAmount = Format(TotalAmount, "N2")
            LabelTotal.Text = rm.GetString("String26") & " " & Format(TotalAmount, "N2")
        Catch ex As Exception
        End Try
    End Sub

End Class
