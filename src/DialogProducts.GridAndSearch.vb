' Handles the product dialog's grid events, text search, group filter, report, print and supplier
' buttons, stock field input, and the transfer of one product into an open invoice, offer or
' delivery note. The search marks matching cells by switching the grid to multi-cell selection,
' and ButtonClear puts back single full-row selection. Filtering and sorting both change
' ProductsBindingSource's rows, so each is followed by ShowPreviewImages. A double-click or
' ButtonInvoice goes to ButtonInvoice_Click, which calls GetInvoiceData, GetLieferscheinData or
' GetOffertData for whichever write form is visible. Each of those first checks the tax rate with
' CheckVAT, then copies the current product row into the target grid's current row, calls the
' target's CalculateValues and closes this dialog.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Imports System.Text.RegularExpressions

Partial Public Class DialogProducts
    Inherits System.Windows.Forms.Form

#Region "GridView"

    Private Sub ProductsDataGridView_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsDataGridView.CellMouseEnter
        ' The grid captures the mouse on each cell entry, and the Try sets a hand cursor only over
        ' column 0 when the row's Image1 value is not empty. Because And evaluates both sides, the
        ' Image1 lookup runs even off column 0. For the header row (RowIndex -1) or a null Image1
        ' value, it throws, and the empty Catch leaves the cursor as it was.
        ProductsDataGridView.Capture = True
        Try
        If e.ColumnIndex = 0 And ProductsDataGridView.Item("Image1", e.RowIndex).Value.ToString <> "" Then

            Me.Cursor = System.Windows.Forms.Cursors.Hand
        Else
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A product chosen in the list can be taken over into the open invoice, delivery note or
    ''' offer.
    ''' </summary>
    Private Sub ProductsDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsDataGridView.CellClick
        ' Header clicks come with RowIndex -1 and do not enable the transfer button; a click on
        ' any data row does.
        If e.RowIndex < 0 Then Exit Sub
        ButtonInvoice.Enabled = True
    End Sub

    ''' <summary>
    ''' A click on a thumbnail shows the product's first picture large (CellMouseEnter shows a hand
    ''' there).
    ''' </summary>
    Private Sub ProductsDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsDataGridView.CellContentClick
        ' Only clicks on a data row's ImagePreview cell open the picture, and ShowImage1 runs
        ' before ShowZoomImage.
        If e.RowIndex < 0 OrElse e.ColumnIndex <> ImagePreview.Index Then Exit Sub
        ShowImage1()
        ShowZoomImage()
    End Sub

    ''' <summary>
    ''' With an invoice, delivery note or offer open the product goes into it, else the product's
    ''' card opens.
    ''' </summary>
    Private Sub ProductsDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsDataGridView.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' ButtonInvoice.Visible decides between the two cases, and the cell event args are passed
        ' on as the button's EventArgs. Switching to tab 1 raises
        ' TabControlItems_SelectedIndexChanged, which loads the picture and calls RefreshFormat,
        ' but only if tab 1 was not already selected.
        If ButtonInvoice.Visible Then
            ButtonInvoice_Click(sender, e)
        Else
            TabControlItems.SelectedIndex = 1
        End If
    End Sub

#End Region

#Region "Search and filter"

    ''' <summary>
    ''' Marks every cell that holds the search text, as DialogCustomers.SearchDescription does, and
    ''' scrolls to the first row with a match.
    ''' </summary>
    Private Sub ButtonSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        ' Empty search text returns at once, leaving the selection mode as it was.
        If TextBoxSearch.Text = String.Empty Then Exit Sub
        Dim FirstRow As Int32 = -1
        ' Cell selection with MultiSelect lets each matching cell be marked on its own;
        ' ButtonClear_Click puts back whole-row single selection.
        ProductsDataGridView.SelectionMode = DataGridViewSelectionMode.CellSelect
        ProductsDataGridView.MultiSelect = True
        ProductsDataGridView.ClearSelection()
        For Each row As DataGridViewRow In ProductsDataGridView.Rows
            For Each cell As DataGridViewCell In row.Cells
                ' Convert.ToString turns Nothing and DBNull into an empty string, which never
                ' contains the non-empty search text. The thumbnail column is skipped because its
                ' values are images. The test is a case-insensitive substring match in the current
                ' culture, so searching "bolt" marks a cell holding "Hex Bolt M8".
                If cell.ColumnIndex <> ImagePreview.Index AndAlso Convert.ToString(cell.Value).IndexOf(TextBoxSearch.Text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                    cell.Selected = True
                    ' Rows are walked in display order, so FirstRow keeps the topmost row with any
                    ' match.
                    If FirstRow = -1 Then FirstRow = row.Index
                End If
            Next
        Next
        ' With no match, FirstRow stays -1 and the grid is not scrolled.
        If FirstRow > -1 Then ProductsDataGridView.FirstDisplayedScrollingRowIndex = FirstRow
    End Sub

    Private Sub TextBoxSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' SuppressKeyPress keeps Enter and Escape from also reaching the text box as key
            ' presses, and PerformClick runs the button's Click handler.
            e.SuppressKeyPress = True
            ButtonSearch.PerformClick()
        ElseIf e.KeyCode = Keys.Escape Then
            e.SuppressKeyPress = True
            ButtonClear.PerformClick()
        End If
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        TextBoxSearch.Text = String.Empty
        TextBoxSearch.Focus()
        ' Restores the row selection that ButtonSearch_Click switched away from and drops any
        ' cells it marked.
        ProductsDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ProductsDataGridView.MultiSelect = False
        ProductsDataGridView.ClearSelection()
    End Sub

    ''' <summary>
    ''' Shows only the products of the group chosen in GroupComboBoxFilter; an empty group shows
    ''' all.
    ''' </summary>
    Private Sub ButtonFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFilter.Click
        If GroupComboBoxFilter.Text = String.Empty Then
            ProductsBindingSource.Filter = Nothing
        Else
            ' Single quotes in the group name are doubled for the filter expression, so a group
            ' named Men's gives [Group]='Men''s'. The filter matches the whole group name, not a
            ' part of it.
            ProductsBindingSource.Filter = "[Group]='" & GroupComboBoxFilter.Text.Replace("'", "''") & "'"
        End If
        ' The grid's rows are made anew, so their thumbnails are put in again.
        ShowPreviewImages()
    End Sub

    Private Sub ButtonClearFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClearFilter.Click
        ' Clearing the text and the filter here has the same effect as ButtonFilter_Click with an
        ' empty group.
        GroupComboBoxFilter.Text = String.Empty
        GroupComboBoxFilter.Focus()
        ProductsBindingSource.Filter = Nothing
        ShowPreviewImages()
    End Sub

    Private Sub GroupComboBoxFilter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GroupComboBoxFilter.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ButtonFilter.PerformClick()
        ElseIf e.KeyCode = Keys.Escape Then
            e.SuppressKeyPress = True
            ButtonClearFilter.PerformClick()
        End If
    End Sub

#End Region

#Region "Reports"

    ''' <summary>
    ''' The product list as a report; FormReportProducts resets the cursor when it shows.
    ''' </summary>
    Private Sub ButtonReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReport.Click
        ' The wait cursor and status text are set, and the status strip is repainted at once,
        ' before the report form is built.
        Me.Cursor = Cursors.WaitCursor
        FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20")
        FORM_MAIN.StatusLabelWait.Visible = True
        FORM_MAIN.StatusStrip1.Refresh()
        Try
            ' Disposing the default instance first makes the next use of FormReportProducts create
            ' a fresh form, so the report is loaded anew each time. Errors from either step are
            ' ignored.
            FormReportProducts.Dispose()
        Catch ex As Exception

        End Try
        Try
            FormReportProducts.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prints the current product's card: FormZoomPicture prints its picture with number, name,
    ''' description, prices and tax rate read from this form.
    ''' </summary>
    Private Sub ButtonPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        Try
            ' The picture is handed over before the form shows. Show must come before
            ' PerformClick, because a button on a hidden form does not raise Click that way.
            FormZoomPicture.PictureBox1.Image = PictureBoxLarge.Image
            FormZoomPicture.Show()
            FormZoomPicture.ButtonPreview.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' DialogSupplier marks this product's supplier when it loads.
    ''' </summary>
    Private Sub ButtonShowSupplier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonShowSupplier.Click
        Try
            ' As with the report, the supplier dialog is disposed so that Show opens a new
            ' instance, which runs its load again.
            DialogSupplier.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogSupplier.Show()
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Showing Productitems"

    Private Sub ProductsDataGridView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ProductsDataGridView.ColumnHeaderMouseClick
        ' A header click clears the form-wide showitems flag.
        showitems = False

    End Sub

    Private Sub ProductsDataGridView_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductsDataGridView.Sorted
        Try
            ' A sort reorders the rows, so the thumbnails are put in again, as after filtering;
            ' any error is ignored.
            ShowPreviewImages()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "TabControlItems"

    Private Sub TabControlItems_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TabControlItems.KeyPress
        ' An apostrophe is refused with the String142 message, and e.Handled drops the character.
        If e.KeyChar = "'" Then
            MsgBox(rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If
    End Sub

    Private Sub TabControlItems_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlItems.SelectedIndexChanged
        Try
            ' The picture is loaded only for tab 1 and only once the form is visible, so tab
            ' changes made while it is still hidden skip it.
            If Me.Visible AndAlso TabControlItems.SelectedIndex = 1 Then

                Try
                    ShowImage1()

                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
        ' RefreshFormat runs after every tab change and sits outside the Try blocks, so its errors
        ' are not swallowed here.
        RefreshFormat()

    End Sub

#End Region
#Region "Stock"

    Private Sub ButtonUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUp.Click
        Try
            ' CInt reads the text and adds one, so "7" becomes "8". Empty text makes CInt throw,
            ' and the Catch sets it to 0; other text that CInt cannot read is left unchanged.
            StockTextBox.Text = CInt(StockTextBox.Text) + 1

        Catch ex As Exception
            If StockTextBox.Text = "" Then
                StockTextBox.Text = 0
            End If
        End Try
    End Sub

    Private Sub ButtonDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDown.Click
        Try
            ' Counting down stops at 0, so the buttons never make the stock negative; text that
            ' CInt cannot read is left as it is.
            If CInt(StockTextBox.Text) > 0 Then
                StockTextBox.Text = CInt(StockTextBox.Text) - 1
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub StockTextBox_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StockTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            WarehouseComboBox.Focus()
        End If

    End Sub
    Private Sub StockTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StockTextBox.KeyPress
        ' Convert.ToInt32 gives the typed character's code: 8 is backspace and 48 to 57 are the
        ' digits. Setting e.Handled on every other code drops that character, so no sign or
        ' separator can be typed.
        Dim bTmp As Int32 = Convert.ToInt32(e.KeyChar)
        'Nur Zahlen(0-9) zulassen sowie Rücktaste
        Select Case bTmp
            Case 8
            Case 48 To 57

            Case Else
                e.Handled = True
        End Select
    End Sub


    Private Sub DiscountPercentTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DiscountPercentTextBox.KeyPress
        'Nur Zahlen(0-9)sowie Komma zulassen 
        Dim bTmp As Int32 = Convert.ToInt32(e.KeyChar)

        ' 44 is the comma and 46 the period, so both decimal separators get through, along with
        ' backspace and the digits.
        Select Case bTmp
            Case 8
            Case 44
            Case 46

            Case 48 To 57
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub StockTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockTextBox.TextChanged
        ' The progress bar follows every change of the stock text, including those made by
        ' ButtonUp and ButtonDown.
        ProgressBarRefresh()
    End Sub

    Private Sub StockMinMaxTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockMaxTextBox.LostFocus, StockMinTextBox.LostFocus
        ' Minimum and maximum update the bar only when their field loses focus, not on each
        ' keystroke.
        ProgressBarRefresh()
    End Sub
#End Region
#Region "Getting Products as Invoice"

    ''' <summary>
    ''' Fills the current row of the invoice grid from the current product row and closes this
    ''' dialog. If CheckVAT refuses the product's tax rate, the String23 message shows, nothing is
    ''' copied and the dialog stays open.
    ''' </summary>
    Public Sub GetInvoiceData()
        If CheckVAT() = False Then
            MessageBox.Show(rm.GetString("String23"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If


        Try
            Dim roww As String = String.Empty
            ' Each field is copied in its own Try, so a null value or a missing column skips just
            ' that field, while later fields and the close still run.
            roww = ProductsDataGridView.CurrentRow.Cells("Units").Value.ToString
            FormWriteInvoice.InvoiceDetailsDataGridView.CurrentRow.Cells("Units").Value = roww

        Catch ex As Exception

        End Try

        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("ArticleNumber").Value.ToString
            ' ArticleNumber goes into ProductNo, and ProductID later goes into ProductNoText.
            FormWriteInvoice.InvoiceDetailsDataGridView.CurrentRow.Cells("ProductNo").Value = roww

        Catch ex As Exception

        End Try

        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("ArticleDescription").Value.ToString
            FormWriteInvoice.InvoiceDetailsDataGridView.CurrentRow.Cells("Description").Value = roww

        Catch ex As Exception

        End Try
        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("ProductID").Value.ToString
            FormWriteInvoice.InvoiceDetailsDataGridView.CurrentRow.Cells("ProductNoText").Value = roww

        Catch ex As Exception

        End Try

        Try
            Dim rowww As Double = 0.0
            ' The price is kept as a Double; a DBNull price fails the conversion and leaves the
            ' invoice price as it was.
            rowww = ProductsDataGridView.CurrentRow.Cells("SalesPriceNet").Value
            FormWriteInvoice.InvoiceDetailsDataGridView.CurrentRow.Cells("Price").Value = rowww

        Catch ex As Exception

        End Try

        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("TaxRateArticle").Value.ToString
            FormWriteInvoice.InvoiceDetailsDataGridView.CurrentRow.Cells("TaxPercent").Value = roww

        Catch ex As Exception

        End Try

        Try
            ' Quantity starts at 1 and then becomes the current cell, so the user can type the
            ' real quantity next.
            FormWriteInvoice.InvoiceDetailsDataGridView.CurrentRow.Cells("Quantity").Value = 1

        Catch ex As Exception

        End Try

        Try
            FormWriteInvoice.InvoiceDetailsDataGridView.CurrentCell = _
                FormWriteInvoice.InvoiceDetailsDataGridView.CurrentRow.Cells("Quantity")


        Catch ex As Exception

        End Try
        Try
            ' CalculateValues runs only after every field is set, so the totals use the copied
            ' price, tax rate and quantity.
            FormWriteInvoice.CalculateValues()
        Catch ex As Exception

        End Try

        ' The dialog closes even when some fields were skipped.
        Me.Close()

    End Sub
#End Region
#Region "Sending to Offert"
    ''' <summary>
    ''' Does what GetInvoiceData does, with the same column mapping, but into the current row of the
    ''' offer grid.
    ''' </summary>
    Public Sub GetOffertData()
        If CheckVAT() = False Then
            MessageBox.Show(rm.GetString("String23"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If


        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("Units").Value.ToString
            FormWriteOffert.OffertDetailsDataGridView.CurrentRow.Cells("Units").Value = roww

        Catch ex As Exception

        End Try

        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("ArticleNumber").Value.ToString
            FormWriteOffert.OffertDetailsDataGridView.CurrentRow.Cells("ProductNo").Value = roww

        Catch ex As Exception

        End Try

        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("ArticleDescription").Value.ToString
            FormWriteOffert.OffertDetailsDataGridView.CurrentRow.Cells("Description").Value = roww

        Catch ex As Exception

        End Try
        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("ProductID").Value.ToString
            FormWriteOffert.OffertDetailsDataGridView.CurrentRow.Cells("ProductNoText").Value = roww

        Catch ex As Exception

        End Try

        Try
            Dim rowww As Double = 0.0
            rowww = ProductsDataGridView.CurrentRow.Cells("SalesPriceNet").Value
            FormWriteOffert.OffertDetailsDataGridView.CurrentRow.Cells("Price").Value = rowww

        Catch ex As Exception

        End Try

        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("TaxRateArticle").Value.ToString
            FormWriteOffert.OffertDetailsDataGridView.CurrentRow.Cells("TaxPercent").Value = roww

        Catch ex As Exception

        End Try

        Try
            FormWriteOffert.OffertDetailsDataGridView.CurrentRow.Cells("Quantity").Value = 1

        Catch ex As Exception

        End Try

        Try
            FormWriteOffert.OffertDetailsDataGridView.CurrentCell = _
            FormWriteOffert.OffertDetailsDataGridView.CurrentRow.Cells("Quantity")


        Catch ex As Exception

        End Try
        Try
            FormWriteOffert.CalculateValues()

        Catch ex As Exception

        End Try
        Me.Close()

    End Sub
#End Region
#Region "Sending to Deliverynote"
    ''' <summary>
    ''' Works like GetInvoiceData for the delivery note grid, whose columns carry a Column prefix.
    ''' It sets the quantity to 1 first and also copies the unit weight.
    ''' </summary>
    Public Sub GetLieferscheinData()
        If CheckVAT() = False Then
            MessageBox.Show(rm.GetString("String23"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If


        Try
            FormWriteDeliveryNote.DelNoteDetailsDataGridView.CurrentRow.Cells("ColumnQuantity").Value = 1

        Catch ex As Exception

        End Try

        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("Units").Value.ToString
            FormWriteDeliveryNote.DelNoteDetailsDataGridView.CurrentRow.Cells("ColumnUnits").Value = roww

        Catch ex As Exception

        End Try

        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("ArticleNumber").Value.ToString
            FormWriteDeliveryNote.DelNoteDetailsDataGridView.CurrentRow.Cells("ColumnProductNo").Value = roww

        Catch ex As Exception

        End Try

        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("ArticleDescription").Value.ToString
            FormWriteDeliveryNote.DelNoteDetailsDataGridView.CurrentRow.Cells("ColumnDescription").Value = roww

        Catch ex As Exception
            ' Only the description copy reports its error, by showing the exception message.
            MsgBox(ex.Message)
        End Try
        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("ProductID").Value.ToString
            FormWriteDeliveryNote.DelNoteDetailsDataGridView.CurrentRow.Cells("ColumnProductID").Value = roww

        Catch ex As Exception

        End Try
        Try
            Dim roww As Double = 0.0
            ' The weight text is converted to Double on assignment; an empty or non-numeric weight
            ' throws, and the weight is skipped.
            roww = (ProductsDataGridView.CurrentRow.Cells("UnitWeight").Value.ToString)
            FormWriteDeliveryNote.DelNoteDetailsDataGridView.CurrentRow.Cells("ColumnUnitWeight").Value = roww

        Catch ex As Exception

        End Try

        Try
            Dim rowww As Double = 0.0
            rowww = ProductsDataGridView.CurrentRow.Cells("SalesPriceNet").Value
            FormWriteDeliveryNote.DelNoteDetailsDataGridView.CurrentRow.Cells("ColumnPriceNet").Value = rowww

        Catch ex As Exception

        End Try

        Try
            Dim roww As String = String.Empty
            roww = ProductsDataGridView.CurrentRow.Cells("TaxRateArticle").Value.ToString
            FormWriteDeliveryNote.DelNoteDetailsDataGridView.CurrentRow.Cells("ColumnTaxRate").Value = roww

        Catch ex As Exception

        End Try

        Try
            FormWriteDeliveryNote.DelNoteDetailsDataGridView.CurrentCell = _
            FormWriteDeliveryNote.DelNoteDetailsDataGridView.CurrentRow.Cells("ColumnQuantity")


        Catch ex As Exception

        End Try
        Try
            FormWriteDeliveryNote.CalculateValues()

        Catch ex As Exception

        End Try
        Me.Close()

    End Sub
#End Region
#Region "VATCheck"

    ''' <summary>
    ''' Returns True when the current product's tax rate is empty, reads as zero, or matches a
    ''' VATPercent entry of the VAT table.
    ''' </summary>
    Private Function CheckVAT() As Boolean
        Try
            Dim row As String = String.Empty
            row = ProductsDataGridView.CurrentRow.Cells("TaxRateArticle").Value.ToString
            Try
                If row = "" Then
                    Return True
                End If

            Catch ex As Exception

            End Try
            Try
                ' Any text that CDbl reads as zero is accepted; text it cannot read falls through
                ' to the table check.
                If CDbl(row) = 0.0 Then
                    Return True
                End If

            Catch ex As Exception

            End Try

            Dim MyTable = StoreDataSetVAT.Tables("VAT")

            For Each Row1 As DataRow In MyTable.Rows
                Try
                    ' Rates are compared as text, so "7" matches a VATPercent whose string is "7"
                    ' but not one that reads "7.0".
                    If row = Row1.Item("VATPercent").ToString Then
                        Return True
                    End If
                Catch ex As Exception

                End Try
            Next

            ' Any exception, such as no current row or no VAT table, lands in the outer Catch, and
            ' the function ends without a Return, giving the default False.
            Return False
        Catch ex As Exception
        End Try

    End Function

#End Region

    Private Sub ButtonInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInvoice.Click
        Try
            ' Each write form is checked in turn, and the Get method that runs copies the product
            ' and closes this dialog. An error in one check is ignored, and the next form is still
            ' checked.
            If FormWriteInvoice.Visible = True Then
                GetInvoiceData()
            End If
        Catch ex As Exception

        End Try
        Try
            If FormWriteDeliveryNote.Visible = True Then
                GetLieferscheinData()
            End If
        Catch ex As Exception

        End Try
        Try
            If FormWriteOffert.Visible = True Then
                GetOffertData()
            End If
        Catch ex As Exception

        End Try


    End Sub

#Region "Validations"

    Private Sub NameTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NameTextBox.KeyPress

    End Sub

    Private Sub NameTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles NameTextBox.Validated
        Try
            ' Validated trims leading and trailing spaces once the user leaves the field, so the
            ' text keeps none; the description and comments fields below do the same.
            NameTextBox.Text = NameTextBox.Text.Trim

        Catch ex As Exception
        End Try
    End Sub

    Private Sub DescriptionTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DescriptionTextBox.KeyPress

    End Sub

    Private Sub DescriptionTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DescriptionTextBox.Validated
        Try
            DescriptionTextBox.Text = DescriptionTextBox.Text.Trim
        Catch ex As Exception
        End Try

    End Sub

    Private Sub CommentsTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommentsTextBox.Validated
        Try
            CommentsTextBox.Text = CommentsTextBox.Text.Trim
        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "WarehouseInfoChanged"

    Private Sub TabControlWarehouse_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlWarehouse.SelectedIndexChanged
        ' Warehouse details load only when tab 1 of TabControlWarehouse is chosen, and any error
        ' is ignored.
        If TabControlWarehouse.SelectedIndex = 1 Then
            Try
                ShowWarehouseInfo()

            Catch ex As Exception

            End Try
        End If
    End Sub

#End Region

End Class
