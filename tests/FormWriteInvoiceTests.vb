''' <summary>
''' The invoice editor's joined handlers, driven as a user drives them, against a Store made from
''' src/Store.sql. Message boxes are answered from a Timer.
''' </summary>
Public Class FormWriteInvoiceTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so each test gets the folder of its
    ''' own TestDatabase.NewStore call. Field initializers run before the constructor body, so the
    ''' folder already exists when the constructor reads the connection string.
    ''' </summary>
    Private ReadOnly folder As String = TestDatabase.NewStore()
    ''' <summary>
    ''' The editor is a fresh instance made in the constructor, not the My.Forms default instance,
    ''' so Dispose can drop it without touching the instance the rest of the program reaches through
    ''' My.Forms.
    ''' </summary>
    Private ReadOnly form As FormWriteInvoice
    ''' <summary>
    ''' FORM_MAIN is the shared My.Forms default instance, so its flags outlive a test; the
    ''' constructor resets them before each one.
    ''' </summary>
    Private ReadOnly main As FORM_MAIN = Global.MyBusiness.My.MyProject.Forms.FORM_MAIN

    Public Sub New()
        ' The connection string is set after the field initializer has made the store, so the
        ' editor's queries reach this test's folder.
        main.OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
        ' The two flags and the credit-note setting are shared across tests, so they are reset
        ' here. Tests that need a credit note set GutschriftSchreiben again before Show, because
        ' the form's Load runs on its first Show.
        main.LieferscheinVerrechnen = False
        main.OffertVerrechnen = False
        Global.MyBusiness.My.MySettings.Default.GutschriftSchreiben = False
        form = New FormWriteInvoice()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The close test leaves the form disposed already, so it is only disposed here when a test
        ' left it open.
        If Not form.IsDisposed Then form.Dispose()
    End Sub

    Private Sub Show()
        form.Show()
        ' DoEvents lets Load and the messages it queued run before a test reads or drives the
        ' controls.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub LoadShowsTheLinesAndTheCreditNoteCaptions()
        ' One line with quantity 2, net price 5 and gross total 12. The asserts expect one
        ' position and a TotalAmount of 12, the stored gross.
        Sql(folder, "Store", "INSERT INTO InvoiceDetails (Quantity, PriceNet, TotalPriceGross) VALUES (2, 5, 12)")
        Global.MyBusiness.My.MySettings.Default.GutschriftSchreiben = True
        Show()
        ' The expected captions come from the program's own WinFormStrings resources in the
        ' editor's assembly, so the asserts hold in whatever UI culture the test runs.
        Dim rm As New Resources.ResourceManager("MyBusiness.WinFormStrings", GetType(FormWriteInvoice).Assembly)
        Assert.Equal(rm.GetString("String101"), form.ButtonInvoice.Text)
        ' The position label is the line count, a space, then String24.
        Assert.Equal("1 " & rm.GetString("String24"), form.LabelPositionen.Text)
        Assert.Equal(12.0, form.TotalAmount)
    End Sub

    <Fact>
    Public Sub ANewLineIsSavedAndEditingItsPriceWorksOutItsTotals()
        Show()
        ' Clicking the button stores the new line at once, which is why the table already holds
        ' one row.
        form.ButtonNewEmptyLine.PerformClick()
        Assert.Equal(1L, Sql(folder, "Store", "SELECT COUNT(*) FROM InvoiceDetails"))
        Dim grid As DataGridView = form.InvoiceDetailsDataGridView
        ' Values set straight on cells do not go through cell editing. Only the Price edit below
        ' runs the end-of-edit handling that works out the totals.
        grid.Rows(0).Cells("Quantity").Value = 3
        grid.Rows(0).Cells("DiscountRate").Value = 15
        grid.Rows(0).Cells("TaxPercent").Value = 20
        ' Making Price current, beginning an edit, typing into the editing control and ending the
        ' edit commits the value the way typing does.
        grid.CurrentCell = grid.Rows(0).Cells("Price")
        grid.BeginEdit(False)
        grid.EditingControl.Text = "10"
        grid.EndEdit()
        ' Worked numbers: 3 × 10 = 30, less 15 % discount gives 25.5 net; adding 20 % tax gives
        ' 25.5 × 1.2 = 30.6 gross.
        Assert.Equal(25.5, CDbl(grid.Rows(0).Cells("TotalPriceNet").Value))
        Assert.Equal(30.6, CDbl(grid.Rows(0).Cells("TotalPriceGross").Value))
    End Sub

    <Fact>
    Public Sub APriceTypedIntoACreditNotesEmptyLineIsCommitted()
        ' A line with only a description and a NULL net price, as a credit note's empty line is
        ' stored.
        Sql(folder, "Store", "INSERT INTO InvoiceDetails (Description, PriceNet) VALUES ('Returned goods', NULL)")
        Global.MyBusiness.My.MySettings.Default.GutschriftSchreiben = True
        Show()
        Dim grid As DataGridView = form.InvoiceDetailsDataGridView
        grid.CurrentCell = grid.Rows(0).Cells("Price")
        grid.BeginEdit(False)
        grid.EditingControl.Text = "-7"
        ' Answer is held open only around EndEdit, the step that can bring up a message box, so
        ' the box is answered and EndEdit returns.
        Using Answer()
            grid.EndEdit()
        End Using
        ' Leaving edit mode shows the typed value was taken rather than left pending in the
        ' editor.
        Assert.False(grid.IsCurrentCellInEditMode)
        Assert.Equal(-7.0, CDbl(grid.Rows(0).Cells("Price").Value))
    End Sub

    <Fact>
    Public Sub AcceptTakesTheCustomerNamedInTheSearchBox()
        ' Customer number 12, flagged as a company, with 14 pay days.
        Sql(folder, "Store", "INSERT INTO Customers (CustomerNo, IsCompany, CompanyName, Street, PostCode, City, PayDays) VALUES (12, 1, 'Miller Ltd', 'Main St 1', '1010', 'Vienna', 14)")
        Show()
        ' The search box holds the exact company name of the row inserted above.
        form.ComboBoxSearch.Text = "Miller Ltd"
        form.ButtonAccept.PerformClick()
        Assert.Equal("12", form.TextBoxCustomerNo.Text)
        Assert.Equal("Miller Ltd", form.TextBoxCompany.Text)
        Assert.True(form.CheckBoxCompany.Checked)
        ' NumericUpDown.Value is a Decimal, hence the 14D.
        Assert.Equal(14D, form.PayDaysNumericUpDown.Value)
    End Sub

    <Fact>
    Public Sub TheFirstTextGroupAddsATextToTheStore()
        Show()
        ' The text group's check box sits on the StandardText tab, which is selected first.
        ' DoEvents lets the check box's handlers run before Add is clicked.
        form.TabControl1.SelectedTab = form.StandardText
        form.CheckBoxText1.Checked = True
        Application.DoEvents()
        form.ButtonAdd1.PerformClick()
        Assert.Equal(1L, Sql(folder, "Store", "SELECT COUNT(*) FROM Bodytext1"))
    End Sub

    <Fact>
    Public Sub ClosingAndDeletingTheLinesEmptiesThemAndReleasesTheLock()
        ' One invoice line, plus an InvoiceInProgress lock that is set (WertBoolean 1) and held
        ' under the name 'me'.
        Sql(folder, "Store", "INSERT INTO InvoiceDetails (Quantity, PriceNet) VALUES (1, 5)")
        Sql(folder, "Store", "UPDATE Settings SET WertTextA = 'me', WertBoolean = 1 WHERE SettingName = 'InvoiceInProgress'")
        Show()
        ' The flag is set after Show so it is still on when the form closes; the last assert shows
        ' closing clears it.
        main.LieferscheinVerrechnen = True
        ' Closing stores the editor's width in WriteInvoiceWidth, which the test checks as 900.
        form.Width = 900
        ' Yes answers the question ButtonClose raises; the asserts show that Yes deletes the lines
        ' and disposes the form.
        Using Answer(DialogResult.Yes)
            form.ButtonClose.PerformClick()
        End Using
        Assert.True(form.IsDisposed)
        Assert.Equal(0L, Sql(folder, "Store", "SELECT COUNT(*) FROM InvoiceDetails"))
        ' The lock counts as released once no InvoiceInProgress row has WertBoolean 1.
        Assert.Equal(0L, Sql(folder, "Store", "SELECT COUNT(*) FROM Settings WHERE SettingName = 'InvoiceInProgress' AND WertBoolean = 1"))
        Assert.Equal(900, Global.MyBusiness.My.MySettings.Default.WriteInvoiceWidth)
        Assert.False(main.LieferscheinVerrechnen)
    End Sub

    <Fact>
    Public Sub ClosingAndKeepingTheLinesReducesTheStockWhenSetToReduceOnClose()
        ' Product 4 holds 10 in stock, with a minimum of 2.
        Sql(folder, "Store", "INSERT INTO Products ([No], DisplayWarehouse, Stock, StockMin) VALUES (4, 1, 10, 2)")
        ' The invoice line takes 3 of product 4.
        Sql(folder, "Store", "INSERT INTO InvoiceDetails (Quantity, ProductNo, PriceNet) VALUES (3, 4, 5)")
        ' This table goes into the period database named by SelectedInvoiceDBName, not into Store.
        Sql(folder, Global.MyBusiness.My.MySettings.Default.SelectedInvoiceDBName, "CREATE TABLE AllOffertDetails (PDFOffertID VARCHAR(50), ProductNo INTEGER, Invoiced BIT, StockReduced BIT, StockReducedDate DATETIME)")
        ' This is the ReduceStockWhen value that the test's name calls reducing the stock on
        ' close.
        Global.MyBusiness.My.MySettings.Default.ReduceStockWhen = "2"
        Global.MyBusiness.My.MySettings.Default.ReduceStockIndividually = False
        Show()
        ' No keeps the lines, so the line count stays 1 while the stock is still reduced.
        Using Answer(DialogResult.No)
            form.Close()
        End Using
        Assert.Equal(1L, Sql(folder, "Store", "SELECT COUNT(*) FROM InvoiceDetails"))
        ' 10 in stock less the 3 invoiced leaves 7.
        Assert.Equal(7.0, Sql(folder, "Store", "SELECT Stock FROM Products WHERE [No] = 4"))
    End Sub

    <Fact>
    Public Sub ASecondNewLineIsSavedToo()
        Show()
        form.ButtonNewEmptyLine.PerformClick()
        form.InvoiceDetailsDataGridView.Rows(0).Cells("Quantity").Value = 2
        ' The second click also saves the quantity typed into the first line: the row with the
        ' lowest AutoID holds 2.
        form.ButtonNewEmptyLine.PerformClick()
        Assert.Equal(2L, Sql(folder, "Store", "SELECT COUNT(*) FROM InvoiceDetails"))
        Assert.Equal(2.0, Sql(folder, "Store", "SELECT Quantity FROM InvoiceDetails ORDER BY AutoID LIMIT 1"))
    End Sub

    <Fact>
    Public Sub ATextTypedIntoANewTextIsSavedWithTheNextSave()
        Show()
        form.TabControl1.SelectedTab = form.StandardText
        form.CheckBoxText1.Checked = True
        Application.DoEvents()
        ' The first click adds an empty text row to the grid.
        form.ButtonAdd1.PerformClick()
        Dim grid As DataGridView = form.Bodytext1DataGridView1
        grid.CurrentCell = grid.Rows(0).Cells(0)
        grid.BeginEdit(False)
        grid.EditingControl.Text = "Payable without deduction"
        grid.EndEdit()
        ' The second click saves the text typed into the first row, which the query finds at the
        ' lowest AutoID.
        form.ButtonAdd1.PerformClick()
        Assert.Equal("Payable without deduction", Sql(folder, "Store", "SELECT Text1 FROM Bodytext1 ORDER BY AutoID LIMIT 1"))
    End Sub

    ''' <summary>
    ''' The way the main window opens the editor: the number dialog's Write invoice, then the
    ''' editor's Close. The window behind (here a plain form) is usable again afterwards.
    ''' </summary>
    <Fact>
    Public Sub ClosingTheEditorOpenedFromTheNumberDialogGivesTheWindowBehindBack()
        ' A plain form plays the window left behind while the number dialog and the editor are
        ' modal.
        Dim behind As New Form()
        behind.Show()
        Application.DoEvents()
        ' The dialog and the editor are reached through their My.Forms default instances, which is
        ' how the program opens them.
        Dim forms As Global.MyBusiness.My.MyProject.MyForms = Global.MyBusiness.My.MyProject.Forms
        ' stage counts progress: 0 until the number dialog shows, 1 once its Yes is clicked, 2
        ' once the editor's Close is clicked.
        Dim stage As Integer = 0
        Using timer As New Timer With {.Interval = 100}
            ' Tick runs on the UI thread inside the modal loop of ShowDialog, so it can see each
            ' window as it appears.
            AddHandler timer.Tick, Sub()
                                       If stage = 0 AndAlso forms.DialogNewInvoiceNumber.Visible Then
                                           stage = 1
                                           ' BeginInvoke queues the click on the message loop, so
                                           ' the click runs after the Tick handler returns rather
                                           ' than inside it.
                                           behind.BeginInvoke(New MethodInvoker(AddressOf forms.DialogNewInvoiceNumber.ButtonYes.PerformClick))
                                       ElseIf stage = 1 AndAlso forms.FormWriteInvoice.Visible Then
                                           stage = 2
                                           behind.BeginInvoke(New MethodInvoker(AddressOf forms.FormWriteInvoice.ButtonClose.PerformClick))
                                       End If
                                   End Sub
            timer.Start()
            ' ShowDialog only returns once the dialog closes, after both queued clicks have run.
            forms.DialogNewInvoiceNumber.ShowDialog()
        End Using
        Application.DoEvents()
        Assert.Equal(2, stage)
        ' A modal window disables the other forms; this checks that the window behind is enabled
        ' again after the dialog and the editor close.
        Assert.True(behind.Enabled)
        behind.Dispose()
        ' Assigning Nothing to a My.Forms property disposes its default instance, so a later
        ' access builds a new editor.
        forms.FormWriteInvoice = Nothing
    End Sub

End Class
