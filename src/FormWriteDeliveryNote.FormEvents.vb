' Sets up and closes the delivery note editor. On load it points the table adapters and OleDb
' connections at the store database. When FORM_MAIN flags an offer, it empties DelNoteDetails and
' refills it with that offer's lines from the invoice database. It then fills the grids, the VAT
' list and the text boxes, and applies the language and column-visibility settings. The buttons
' add, delete and save lines through DelNoteDetailsBindingSource and
' TableAdapterManagerNotePositions, and the preview saves before it opens. On closing, the texts
' are saved, the user chooses whether the lines are deleted or kept, stock may be reduced, and
' FormClosed releases the number dialog and resets the offer flag.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class FormWriteDeliveryNote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in a fixed order: connections first, then the optional offer copy, then the fills, so
    ''' the grid shows the copied lines. Each step has its own Try, so a failing step is skipped,
    ''' mostly without a message, and loading goes on.
    ''' </summary>
    Private Sub FormWriteDeliveryNote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoBindings.FollowNewRows(components)
        MonoToolStrips.SizeTextBoxes(Me)
#Region "Form Layout"
        Try
            Dim lDefault As New System.Drawing.Point(0, 0)
            ' A location of (0,0) is taken as never positioned, so the form is centred; any other
            ' location is kept.
            If Me.Location = lDefault Then
                Me.CenterToScreen()
            End If
        Catch ex As Exception
        End Try

        Try
            ' The size comes from the settings that FormClosing writes back, so the window reopens
            ' at its last size.
            Me.Height = My.Settings.WriteDeliveryNoteHeight
            Me.Width = My.Settings.WriteDeliveryNoteWidth
        Catch ex As Exception
        End Try

#End Region

#Region "Connection to DB"
        Try 'for update Store
            ' All the adapters and managers here get the same store connection string; they share
            ' one Try, so one failing assignment skips the rest of this block.
            Me.DelNoteDetailsTableAdapter.Connection.ConnectionString = getConnStore
            Me.VATTableAdapter.Connection.ConnectionString = getConnStore
            Me.CustomersTableAdapter.Connection.ConnectionString = getConnStore
            Me.TableAdapterManagerNotePositions.Connection.ConnectionString = getConnStore
            Me.VATTableAdapterManager.Connection.ConnectionString = getConnStore
            Me.TableAdapterManagerCustomers.Connection.ConnectionString = getConnStore
            Me.TableAdapterManagerDelNoteIntroduction.Connection.ConnectionString = getConnStore
            Me.TableAdapterManagerDelNoteBodyText.Connection.ConnectionString = getConnStore
            Me.DelNoteBodytext1TableAdapter.Connection.ConnectionString = getConnStore
            Me.DelNoteBodytext2TableAdapter.Connection.ConnectionString = getConnStore
            Me.DelNoteBodytext3TableAdapter.Connection.ConnectionString = getConnStore
            Me.DelNoteBodytext4TableAdapter.Connection.ConnectionString = getConnStore
            Me.DelNoteBodytext5TableAdapter.Connection.ConnectionString = getConnStore
            Me.DelNoteDetailsTableAdapter.Connection.ConnectionString = getConnStore

        Catch ex As Exception
        End Try

        ' These connections serve the hand-written SQL. OleDbConnection1 is the one that
        ' DeleteLieferscheinDetailsData and CopyAllOffertDetailsToOffertDetails use, and only the
        ' customers connection points at the invoices database.
        OleDbConnection1.ConnectionString = getConnStore() '****   for delete, update, result query
        OleDbConnectionProducts.ConnectionString = getConnStore() '****  store for products
        OleDbConnectionBusiness.ConnectionString = getConnInvoices() 'for customers
#End Region

        ' The delete comes before the copy, so the offer lines replace any lines left from an
        ' earlier delivery note instead of joining them. Both run before the Fill of
        ' DelNoteDetails, which is why the grid shows the new lines.
        If FORM_MAIN.OffertIntoLieferschein = True Then
            'Danger Delete actual data
            Try
                ' DeleteLieferscheinDetailsData lets its exceptions through, so a failure is
                ' reported here and the copy is still tried.
                Me.DeleteLieferscheinDetailsData()
            Catch ex As Exception
                MsgBox(ex.Message & vbLf & "DeleteLieferscheinDetailsData")
            End Try
            Try
                Me.CopyAllOffertDetailsToOffertDetails()
            Catch ex As Exception
                MsgBox(ex.Message & vbLf & "CopyDelNoteDetailsToInvoiceDetails")
            End Try
        End If


        'load Tables
        Try
            ' VAT is filled before the combo box is built from StoreDataSetVAT further down.
            VATTableAdapter.Fill(Me.StoreDataSetVAT.VAT)
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteDetailsTableAdapter.Fill(Me.DataSet_Store_DelNoteDetails.DelNoteDetails)
        Catch ex As Exception
        End Try
        ' The lines copied from an offer come without their totals: each is worked out once the
        ' grid holds it, as an edit of the line would.
        If FORM_MAIN.OffertIntoLieferschein = True Then
            For Each row As DataGridViewRow In DelNoteDetailsDataGridView.Rows
                Try
                    ' Moving the current cell to ColumnQuantity makes each row the grid's current
                    ' row in turn before CalculateValues runs; a row that fails is skipped and the
                    ' loop goes on.
                    DelNoteDetailsDataGridView.CurrentCell = row.Cells("ColumnQuantity")
                    Me.CalculateValues()
                Catch ex As Exception
                End Try
            Next
        End If
        Try
            Me.CustomersTableAdapter.FillByCompanyName(Me.StoreDataSetCustomers.Customers)
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteIntroductionTableAdapter.Fill(Me.DataSet_Store_DelNoteIntroduction.DelNoteIntroduction)
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteBodytext1TableAdapter.Fill(Me.DataSet_Store_DelNoteBodyText.DelNoteBodytext1)
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteBodytext2TableAdapter.Fill(Me.DataSet_Store_DelNoteBodyText.DelNoteBodytext2)
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteBodytext3TableAdapter.Fill(Me.DataSet_Store_DelNoteBodyText.DelNoteBodytext3)
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteBodytext4TableAdapter.Fill(Me.DataSet_Store_DelNoteBodyText.DelNoteBodytext4)
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteBodytext5TableAdapter.Fill(Me.DataSet_Store_DelNoteBodyText.DelNoteBodytext5)
        Catch ex As Exception
        End Try

        ' The navigator is hidden but kept, because the buttons below borrow its Add and Delete
        ' images.
        DelNoteDetailsBindingNavigator.Visible = False
        LabelTaxRate.Visible = False
        ' The VAT combo box stays hidden; it is filled below and mirrors the clicked cell of the
        ' grid.
        ComboBoxVATPercent.Visible = False


        'Button Images
        ButtonNewEmptyLine.Image = DelNoteDetailsBindingNavigator.AddNewItem.Image
        ButtonNewArticle.Image = DelNoteDetailsBindingNavigator.AddNewItem.Image
        ButtonDelete.Image = DelNoteDetailsBindingNavigator.DeleteItem.Image
        ButtonAddText1.Image = DelNoteDetailsBindingNavigator.AddNewItem.Image
        ButtonAddText2.Image = DelNoteDetailsBindingNavigator.AddNewItem.Image
        ButtonAddText3.Image = DelNoteDetailsBindingNavigator.AddNewItem.Image
        ButtonAddText4.Image = DelNoteDetailsBindingNavigator.AddNewItem.Image
        ButtonAddText5.Image = DelNoteDetailsBindingNavigator.AddNewItem.Image
        ButtonAddText6.Image = DelNoteDetailsBindingNavigator.AddNewItem.Image
        ButtonDeleteText1.Image = DelNoteDetailsBindingNavigator.DeleteItem.Image
        ButtonDeleteText2.Image = DelNoteDetailsBindingNavigator.DeleteItem.Image
        ButtonDeleteText3.Image = DelNoteDetailsBindingNavigator.DeleteItem.Image
        ButtonDeleteText4.Image = DelNoteDetailsBindingNavigator.DeleteItem.Image
        ButtonDeleteText5.Image = DelNoteDetailsBindingNavigator.DeleteItem.Image
        ButtonDeleteText6.Image = DelNoteDetailsBindingNavigator.DeleteItem.Image
        ButtonNewCustomer.Image = DelNoteDetailsBindingNavigator.AddNewItem.Image

        'set VAT-Percent in ComboBox
        ComboBoxVATPercent.Items.Clear()
        Try
            Dim VATTable As DataTable = StoreDataSetVAT.Tables.Item("VAT")
            Const tabColumVATPercent = 1
            ' Column 1 of VAT is read as text. Empty values are left out, and a row whose value
            ' throws is skipped on its own.
            For Each row As DataRow In VATTable.Rows
                'next line if value is nothing '=""
                Try
                    If (row(tabColumVATPercent).ToString = "") Then
                    Else
                        ComboBoxVATPercent.Items.Add(row(tabColumVATPercent).ToString)
                    End If
                Catch ex As Exception
                End Try
            Next
            'check VAT 0%
            Const tabColumVATAmountRate = 1
            Dim found0 As Boolean
            found0 = False
            ' The zero check reads the same column 1 and stops at the first row equal to 0. A
            ' DBNull there throws in the comparison, is caught, and the next row is checked.
            For Each row As DataRow In VATTable.Rows
                Try
                    If (row(tabColumVATAmountRate) = 0) Then
                        found0 = True
                        Exit For
                    Else : found0 = False
                    End If
                Catch ex As Exception
                End Try
            Next
            ' "0" is added only when no row held 0, so it appears once.
            If found0 = False Then
                ComboBoxVATPercent.Items.Add("0")
            End If
            ' Sorted orders the entries as strings, so rates 0, 7, 10 and 20 appear as "0", "10",
            ' "20", "7".
            ComboBoxVATPercent.Sorted = True
        Catch ex As Exception
        End Try

        ' Load Filter Customer Company List in datagrid CustomerList
        Try
            Me.CreateCustomerKeyList()
        Catch ex As Exception
        End Try


        'Lade letzten Layoutstatus der Kundenliste (CustomerList)
        Try
            ' Restores whether the customer list is shown, and sets both menu checks to match it.
            Select Case My.Settings.ShowLSCustomerList
                Case (False)
                    Me.GroupBoxCustomerList.Visible = False
                    Me.ShowCustomerListToolStripMenuItem.Checked = False
                    Me.HideCustomerListToolStripMenuItem.Checked = True
                Case (True)
                    Me.GroupBoxCustomerList.Visible = True
                    Me.ShowCustomerListToolStripMenuItem.Checked = True
                    Me.HideCustomerListToolStripMenuItem.Checked = False
            End Select
        Catch ex As Exception
        End Try


        SetPrivateOrCompany()

        'Manuelle Vorgabe der Geschäftsdaten
        DatumPrefix = CStr(Today.Year()) & CStr(Today.Month()) & CStr(Today.Day)

        ''Manuelle Vorgabe der Geschäftsdaten
        Select Case My.Settings.Language
            ' Only "en"/"EN" and "de"/"DE" match; any other value, such as "De" or an empty
            ' string, falls to Case Else and gets the English texts.
            Case "en", "EN"
                TextBoxHeaderline.Text = My.Settings.LieferanschriftHeaderlineEN
                GroupBoxIntroductionLS.Text = My.Settings.LSTextbox1EN
                GroupBox6.Text = My.Settings.LSTextbox2EN
                GroupBox7.Text = My.Settings.LSTextbox3EN
                GroupBox8.Text = My.Settings.LSTextbox4EN
                GroupBox9.Text = My.Settings.LSTextbox5EN
                GroupBox10.Text = My.Settings.LSTextbox6EN
            Case "de", "DE"
                TextBoxHeaderline.Text = My.Settings.LieferanschriftHeaderlineDE
                GroupBoxIntroductionLS.Text = My.Settings.LSTextbox1DE
                GroupBox6.Text = My.Settings.LSTextbox2DE
                GroupBox7.Text = My.Settings.LSTextbox3DE
                GroupBox8.Text = My.Settings.LSTextbox4DE
                GroupBox9.Text = My.Settings.LSTextbox5DE
                GroupBox10.Text = My.Settings.LSTextbox6DE
            Case Else
                TextBoxHeaderline.Text = My.Settings.LieferanschriftHeaderlineEN
                GroupBoxIntroductionLS.Text = My.Settings.LSTextbox1EN
                GroupBox6.Text = My.Settings.LSTextbox2EN
                GroupBox7.Text = My.Settings.LSTextbox3EN
                GroupBox8.Text = My.Settings.LSTextbox4EN
                GroupBox9.Text = My.Settings.LSTextbox5EN
                GroupBox10.Text = My.Settings.LSTextbox6EN
        End Select

        '''set visibility of columns for Price Net, Tax
        Select Case My.Settings.LSAmountsVisible

            ' False hides the price, discount and tax columns; any other value makes the columns
            ' listed under Case Else visible.
            Case False
                DelNoteDetailsDataGridView.Columns("ColumnPriceNet").Visible = False
                DelNoteDetailsDataGridView.Columns("ColumnDiscountRate").Visible = False
                DelNoteDetailsDataGridView.Columns("ColumnTotalPriceNet").Visible = False
                DelNoteDetailsDataGridView.Columns("ColumnTaxRate").Visible = False
                DelNoteDetailsDataGridView.Columns("ColumnTaxAmount").Visible = False
                DelNoteDetailsDataGridView.Columns("ColumnTotalPriceGross").Visible = False
            Case Else
                DelNoteDetailsDataGridView.Columns("ColumnPriceNet").Visible = True
                DelNoteDetailsDataGridView.Columns("ColumnDiscountRate").Visible = True
                DelNoteDetailsDataGridView.Columns("ColumnTotalPriceNet").Visible = True
                DelNoteDetailsDataGridView.Columns("ColumnTaxAmount").Visible = True
                DelNoteDetailsDataGridView.Columns("ColumnTotalPriceGross").Visible = True
        End Select
        '''set visibility of columns for weights
        Select Case My.Settings.LSWeightVisible
            Case False
                DelNoteDetailsDataGridView.Columns("ColumnUnitWeight").Visible = False
                DelNoteDetailsDataGridView.Columns("ColumnTotalWeight").Visible = False
            Case Else
                DelNoteDetailsDataGridView.Columns("ColumnUnitWeight").Visible = True
                DelNoteDetailsDataGridView.Columns("ColumnTotalWeight").Visible = True
        End Select
        '''set visibility of end column
        Select Case My.Settings.ShowLSEndColumn
            Case False
                DelNoteDetailsDataGridView.Columns("ColumnEnde").Visible = False
            Case Else
                DelNoteDetailsDataGridView.Columns("ColumnEnde").Visible = True
        End Select

        'Take Angebot into Lieferschein 
        If FORM_MAIN.OffertIntoLieferschein = True And FORM_MAIN.LSVerrCustomerNo <> 0 Then
            ' The takeover runs only for an offer whose customer number is not 0. Tab 1 is
            ' selected first because PerformClick raises Click only when the button can be
            ' selected, which needs its tab page shown; tab 0 is shown again afterwards.
            Try
                TabControlMain.SelectedIndex = 1
                ButtonTakeOver.PerformClick()
                TabControlMain.SelectedIndex = 0

            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Empties the working table DelNoteDetails in the store (no WHERE clause), as
    ''' FormWriteInvoice.DeleteInvoiceDetailsData does for InvoiceDetails.
    ''' </summary>
    Private Sub DeleteLieferscheinDetailsData()
        ' Only a closed connection is opened, so an already open one is used as it is. The Finally
        ' closes it whether or not the DELETE succeeds, and any exception still reaches the
        ' caller, which decides whether to report it or cancel closing.
        Try
            If OleDbConnection1.State = ConnectionState.Closed Then
                OleDbConnection1.Open()
            End If
            OleDbCommand1.CommandText = "DELETE FROM DelNoteDetails"
            OleDbCommand1.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the lines of one offer into DelNoteDetails with a single INSERT ... SELECT. The rows
    ''' are appended, so the load empties the table first. FORM_MAIN.OffertIntoLSOffertID chooses
    ''' the offer.
    ''' </summary>
    Private Sub CopyAllOffertDetailsToOffertDetails()
        Dim DBPath, SQLString As String

        Try
            ' A failed open is reported here but not rethrown, so execution goes on to the INSERT,
            ' whose failure the outer Catch then reports.
            Try
                OleDbConnection1.ConnectionString = getConnStore()
                If (OleDbConnection1.State = ConnectionState.Closed) Then
                    OleDbConnection1.Open()
                End If
            Catch ex As Exception
                MsgBox(ex.Message & vbLf & "CopyDelNoteDetailsToInvoiceDetails")
            End Try

            ' The offers are read from the invoice database file, built from the DBPath folder,
            ' SelectedInvoiceDBName and ".mdb". Jet's IN clause below reads AllOffertDetails from
            ' that file over the store connection.
            DBPath = My.Settings.DBPath & "\" & My.Settings.SelectedInvoiceDBName & ".mdb"

            'copy AllOffertDetails selected from offert list to LieferscheinDetails
            SQLString = "INSERT INTO DelNoteDetails (Quantity, Units, UnitWeight, TotalWeight, ProductNo, ProductNoText, Description, PriceNet, DiscountRate, TaxRate, StockReduced, StockReducedDate) " & _
                        "SELECT Quantity, Units, UnitWeight, TotalWeight, ProductNo, ProductNoText, Description, PriceNet, DiscountRate, TaxRate, StockReduced, StockReducedDate " & _
                        "FROM AllOffertDetails IN '" & DBPath & "' " & _
                        "WHERE AllOffertDetails.PDFOffertID = ? "

            ' OleDb parameters are positional, so the single ? takes this one value and its name
            ' is not used. A Nothing offer ID is sent as an empty string.
            With OleDbCommand1
                .CommandText = SQLString
                .Parameters.Clear()
                .Parameters.AddWithValue("@PDFOffertID", If(FORM_MAIN.OffertIntoLSOffertID, ""))
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbLf & "CopyAllOffertDetailsToOffertDetails")
        Finally
            ' Clearing in the Finally keeps this parameter off the shared OleDbCommand1, which
            ' DeleteLieferscheinDetailsData reuses without parameters.
            OleDbCommand1.Parameters.Clear()
            OleDbConnection1.Close()
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub FormWriteDeliveryNote_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This runs only when closing was not cancelled in FormClosing. The number dialog is still
        ' disabled by this editor's modal loop here, and Mono ignores Close on a disabled form, so
        ' its DialogResult, which ends a modal dialog, is set first.
        DialogNewDeliveryNumber.DialogResult = DialogResult.Cancel
        DialogNewDeliveryNumber.Close()
        ' Clears the number shown in FORM_MAIN's status bar for this delivery note.
        FORM_MAIN.StatusLabelInvoiceNumber.Visible = False
        FORM_MAIN.StatusLabelInvoiceNumber.Text = ""
        ' The next delivery note starts empty rather than copying this offer again.
        FORM_MAIN.OffertIntoLieferschein = False
        FORM_MAIN.DeliveryNoteFreigeben()
    End Sub

    ''' <summary>
    ''' Order matters: the texts are saved first, then the size and the calculator are handled, then
    ''' the lines. Any Cancel, in an error box or in the question, sets e.Cancel and returns, so the
    ''' form stays open and FormClosed does not run.
    ''' </summary>
    Private Sub FormWriteDeliveryNote_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Validate commits the control being edited and each EndEdit commits a pending row,
            ' before UpdateAll writes the introduction and the five body texts.
            Me.Validate()
            Me.DelNoteIntroductionBindingSource.EndEdit()
            Me.DelNoteBodytext1BindingSource.EndEdit()
            Me.DelNoteBodytext2BindingSource.EndEdit()
            Me.DelNoteBodytext3BindingSource.EndEdit()
            Me.DelNoteBodytext4BindingSource.EndEdit()
            Me.DelNoteBodytext5BindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteIntroduction.UpdateAll(Me.DataSet_Store_DelNoteIntroduction)
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
        Catch ex As Exception
            ' OK accepts the failed save and goes on closing; Cancel keeps the form open with the
            ' edits still in memory.
            If MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) = DialogResult.Cancel Then
                e.Cancel = True
                Return
            End If
        End Try

        Try
            My.Settings.WriteDeliveryNoteHeight = Me.Height
            My.Settings.WriteDeliveryNoteWidth = Me.Width
        Catch ex As Exception
        End Try

        Try
            ' Kill throws when no calculator was started; the exception is caught and closing goes
            ' on.
            ProcessCalculator.Kill()
        Catch ex As Exception
        End Try

        ' With no lines there is nothing to ask about, so the form closes without the question and
        ' without the stock reduction below.
        If Me.DelNoteDetailsBindingSource.Count = 0 Then Return

        ' Yes deletes the lines, No keeps them for the next delivery note, Cancel keeps the window
        ' open.
        Select Case MessageBox.Show(rm.GetString("String147"), "BusinessManager", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Case DialogResult.Yes
                Try
                    Me.DeleteLieferscheinDetailsData()
                Catch ex As Exception
                    If MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) = DialogResult.Cancel Then
                        e.Cancel = True
                        Return
                    End If
                End Try
            ' Keeping saves the current grid edits to DelNoteDetails. The next load shows them
            ' again, unless an offer copy empties the table first.
            Case DialogResult.No
                Try
                    Me.Validate()
                    Me.DelNoteDetailsBindingSource.EndEdit()
                    Me.TableAdapterManagerNotePositions.UpdateAll(Me.DataSet_Store_DelNoteDetails)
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

        ' "2" reduces the stock when the delivery note is closed; "1" does it when it is saved.
        If My.Settings.LSReduceStockWhen = "2" Then Me.LagerstandVerringern()
    End Sub

    ''' <summary>
    ''' Restarts the calculator. Kill ends a running instance and throws if none was started; the
    ''' exception is caught, and the Finally then starts the calculator in both cases.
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

    ''' <summary>
    ''' Validate first pushes the grid's pending cell value into its row, EndEdit then commits the
    ''' row, and UpdateAll writes it to the store.
    ''' </summary>
    Private Sub DelNoteDetailsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelNoteDetailsBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.DelNoteDetailsBindingSource.EndEdit()
        Me.TableAdapterManagerNotePositions.UpdateAll(Me.DataSet_Store_DelNoteDetails)
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Try
            Me.DelNoteDetailsBindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The new row is saved at once and the table refilled, so the grid shows the rows as the
    ''' database holds them, and MoveLast then selects the last one. A failed save is reported and
    ''' stops before the refill.
    ''' </summary>
    Private Sub ButtonNewEmptyLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewEmptyLine.Click
        'neue Zeile neuer Artikel zu liste
        Try
            Me.DelNoteDetailsBindingSource.AddNew()
            Me.DelNoteDetailsDataGridView.Refresh()
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteDetailsBindingSource.EndEdit()
            Me.TableAdapterManagerNotePositions.UpdateAll(Me.DataSet_Store_DelNoteDetails)
        Catch ex As Exception
            MsgBox(ex.Message & vbLf & "ButtonNewEmptyLine_Click")
            Exit Sub
        End Try
        Try
            Me.DelNoteDetailsTableAdapter.Fill(Me.DataSet_Store_DelNoteDetails.DelNoteDetails)
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteDetailsBindingSource.MoveLast()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Works like ButtonNewEmptyLine_Click, except that a failed save gives no message and the
    ''' products dialog opens afterwards on its first tab.
    ''' </summary>
    Private Sub ButtonNewArticle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewArticle.Click
        Me.Cursor = Cursors.WaitCursor


        'neue Zeile neuer Artikel zu Liste
        Try
            Me.DelNoteDetailsBindingSource.AddNew()
            Me.DelNoteDetailsDataGridView.Refresh()
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteDetailsBindingSource.EndEdit()
            Me.TableAdapterManagerNotePositions.UpdateAll(Me.DataSet_Store_DelNoteDetails)
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteDetailsTableAdapter.Fill(Me.DataSet_Store_DelNoteDetails.DelNoteDetails)
        Catch ex As Exception
        End Try
        Try
            Me.DelNoteDetailsBindingSource.MoveLast()
        Catch ex As Exception
        End Try

        'Antragstellung zu Artikelpositionen
        Try
            DialogProducts.Show()
            DialogProducts.TabControlItems.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The wait cursor and status text are set, and SetCustomerDetails runs, before the preview is
    ''' opened.
    ''' </summary>
    Private Sub ButtonDeliveryNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeliveryNote.Click
        Me.Cursor = Cursors.WaitCursor
        FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20")
        FORM_MAIN.StatusLabelWait.Visible = True

        SetCustomerDetails()

        Try
            ShowLieferscheinPreview()
        Catch ex As Exception
        End Try


    End Sub

    Private Sub ShowLieferscheinPreview()

        'Save actual data for Preview
        Try
            ' The lines are saved before the modal preview, so it shows what is stored. A failed
            ' save is reported and the preview is not opened.
            Me.Validate()
            Me.DelNoteDetailsBindingSource.EndEdit()
            Me.TableAdapterManagerNotePositions.UpdateAll(Me.DataSet_Store_DelNoteDetails)
        Catch ex As Exception
            MsgBox(ex.Message & vbLf & "ShowLieferscheinPreview")
            Exit Sub
        End Try

        Try
            ' ShowDialog keeps this form blocked until the preview is closed.
            FormReportDeliveryNote.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub


    Private Sub DelNoteDetailsDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DelNoteDetailsDataGridView.CellClick

        Try
            ' Only the column at index 15 is mirrored: its value is copied into the hidden VAT
            ' combo box, and an empty value becomes "0". A cell holding no value makes ToString
            ' throw; the exception is caught and the box keeps its earlier text.
            If DelNoteDetailsDataGridView.CurrentCell.ColumnIndex = 15 Then

                ComboBoxVATPercent.Text = DelNoteDetailsDataGridView.CurrentCell.Value.ToString
                If DelNoteDetailsDataGridView.CurrentCell.Value.ToString = "" Then
                    ComboBoxVATPercent.Text = 0 'if empty: set to zero
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the products dialog on its first tab, as ButtonNewArticle_Click does, but without
    ''' adding a line.
    ''' </summary>
    Private Sub DelNoteDetailsDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DelNoteDetailsDataGridView.CellDoubleClick
        Me.Cursor = Cursors.WaitCursor
        'Antragstellung zu Artikelpositionen
        Try
            DialogProducts.Show()
            DialogProducts.TabControlItems.SelectedIndex = 0
        Catch ex As Exception
        End Try

    End Sub


End Class
