Imports System.IO

''' <summary>
''' The customer dialog's joined handler and mended slips, as a user meets them, against a Store
''' made from src/Store.sql and a period database with the delivery notes' columns.
''' </summary>
Public Class DialogCustomersTests
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run before the constructor body, so this Store exists for the inserts
    ''' there; xUnit builds a new instance for each test, so NewStore runs once per test.
    ''' </summary>
    Private ReadOnly folder As String = TestDatabase.NewStore()
    Private ReadOnly form As DialogCustomers

    Public Sub New()
        ' Mono's Binding throws into the message loop where .NET reports a binding error and goes
        ' on (a CheckState bound to a Boolean column, an empty date in a DateTimePicker); the
        ' tests go on as a user's Continue in Mono's error box does.
        AddHandler Application.ThreadException, AddressOf BindingError
        ' Customer 1 carries the picture name zeta.jpg; with Alpha Ltd as number 2, number order
        ' puts Zeta first and name order puts Alpha first, which the sorting and navigation tests
        ' rely on.
        Sql(folder, "Store", "INSERT INTO Customers (CustomerNo, IsCompany, CompanyName, Street, [Image]) VALUES (1, 1, 'Zeta Ltd', 'Old St 1', 'zeta.jpg')")
        Sql(folder, "Store", "INSERT INTO Customers (CustomerNo, IsCompany, CompanyName, Street) VALUES (2, 1, 'Alpha Ltd', 'Main St 2')")
        ' Built from the program's typed DeliveryNotes table, so the period table has exactly its
        ' columns, keyed on PDFDeliveryNoteID.
        PeriodTable(New DataSet_Business20XX_DeliveryNotes().DeliveryNotes, "PDFDeliveryNoteID")
        ' One delivery note, not yet invoiced ('N'), tied to customer 1 by both name and number;
        ' the delivery note tests expect it as the only row and turn it to 'Y'.
        Sql(folder, period, "INSERT INTO DeliveryNotes (PDFDeliveryNoteID, strDeliveryNoteNo, CustomerName, intCustomerNo, Invoiced) VALUES ('LS1', 'LS1', 'Zeta Ltd', 1, 'N')")
        Global.MyBusiness.My.MyProject.Forms.FORM_MAIN.CustomerRequestor = "ButtonCustomers"
        ' My.Settings.Default is shared by every test in the process, so values a test changes are
        ' set back here; sorting by number makes customer 1 the one shown first, which the tests
        ' that edit without moving rely on.
        With Global.MyBusiness.My.MySettings.Default
            .ShowAllCustomers = True
            .SortCustomersBy = "Sort by Number"
            .DisplayCustomerSearchFirst = True
        End With
        form = New DialogCustomers()
    End Sub

    ''' <summary>
    ''' Left empty on purpose: having a handler attached is what keeps a binding exception from
    ''' stopping the test.
    ''' </summary>
    Private Sub BindingError(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Application.ThreadException is shared, so the handler is taken off here or it would
        ' outlive this instance.
        RemoveHandler Application.ThreadException, AddressOf BindingError
        ' A test that closed the shown form has already disposed it, since closing a modeless form
        ' disposes it.
        If Not form.IsDisposed Then form.Dispose()
    End Sub

    ''' <summary>
    ''' Set when the instance is built, like folder and before the constructor body, so the
    ''' constructor's period-database statements already use it.
    ''' </summary>
    Private ReadOnly period As String = Global.MyBusiness.My.MySettings.Default.SelectedInvoiceDBName

    ''' <summary>Makes a table of the period database with the columns of the program's typed table.</summary>
    Private Sub PeriodTable(ByVal table As DataTable, ByVal key As String)
        Dim columns As New List(Of String)
        For Each column As DataColumn In table.Columns
            columns.Add("[" & column.ColumnName & "]")
        Next
        ' Columns get names only, no types, each bracketed so keyword-like names still parse; for
        ' DeliveryNotes this gives CREATE TABLE DeliveryNotes ([PDFDeliveryNoteID],
        ' [strDeliveryNoteNo], ..., PRIMARY KEY (PDFDeliveryNoteID)).
        Sql(folder, period, "CREATE TABLE " & table.TableName & " (" & String.Join(", ", columns) & ", PRIMARY KEY (" & key & "))")
    End Sub

    Private Sub Show()
        form.Show()
        ' Lets the form's Load and the messages it queues run before the test acts on its
        ' controls.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AnEmptySearchListsTheCustomersInTheStoredOrder()
        ' Overrides the constructor's number order; by name Alpha Ltd (number 2) comes before Zeta
        ' Ltd (number 1), so Alpha in the first row proves the stored order was used.
        Global.MyBusiness.My.MySettings.Default.SortCustomersBy = "Sort by Customer"
        Show()
        form.ButtonClear.PerformClick()
        form.ButtonSearch.PerformClick()
        Assert.Equal("Alpha Ltd", form.CustomersDataGridView.Rows(0).Cells("CustomerCompanyName").Value)
    End Sub

    ''' <summary>A picture removed before an edit of the same customer stays removed when the edit is saved on close.</summary>
    <Fact>
    Public Sub ARemovedPictureStaysRemovedWhenTheCustomerIsSaved()
        Show()
        form.TabControlCustomers.SelectedIndex = 1
        Application.DoEvents()
        form.MenuItemRemovePic.PerformClick()
        form.StreetTextBox.Text = "New St 3"
        ' WriteValue pushes the typed street into the bound row now, without waiting for the box
        ' to lose focus.
        form.StreetTextBox.DataBindings("Text").WriteValue()
        form.Close()
        Assert.Equal("New St 3", Sql(folder, "Store", "SELECT Street FROM Customers WHERE CustomerNo = 1"))
        ' The removed picture must read back as one double-quote character, so saving the later
        ' edit did not write back zeta.jpg.
        Assert.Equal("""", Sql(folder, "Store", "SELECT [Image] FROM Customers WHERE CustomerNo = 1"))
    End Sub

    <Fact>
    Public Sub LeavingTheDeliveryNotesSavesTheirChanges()
        Show()
        form.TabControlCustomers.SelectedIndex = 1
        form.TabControlCustomerDetails.SelectedIndex = 3
        Application.DoEvents()
        ' Only LS1 belongs to customer 1, so exactly one delivery note is loaded.
        Assert.Equal(1, form.DataSet_Business20XX_DeliveryNotes.DeliveryNotes.Count)
        form.DataSet_Business20XX_DeliveryNotes.DeliveryNotes(0)("Invoiced") = "Y"
        ' OnLostFocus is protected, so reflection raises LostFocus on the grid as leaving it
        ' would, without needing real keyboard focus in a test window.
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
            form.DeliveryNotesDataGridView, {EventArgs.Empty})
        Assert.Equal("Y", Sql(folder, Global.MyBusiness.My.MySettings.Default.SelectedInvoiceDBName, "SELECT Invoiced FROM DeliveryNotes"))
    End Sub

    ''' <summary>A new customer gets the next number, lands in its own row, and its unset Yes/No fields are saved as No.</summary>
    <Fact>
    Public Sub ANewCustomerGetsTheNextNumberAndIsSavedAsItsOwnRow()
        Show()
        ' Customers 1 and 2 exist, so the new customer must get 3.
        form.ButtonNewItem.PerformClick()
        Assert.Equal("3", form.CustomerNoTextBox.Text)
        form.FamilyNameTextBox.Text = "Miller"
        ' Save runs inside Answer with OK, so a message box it shows is answered instead of
        ' blocking the test.
        Using Answer(DialogResult.OK)
            form.ButtonSave.PerformClick()
        End Using
        ' Customer 1 still named Zeta Ltd shows the new customer did not overwrite the row that
        ' was current when New was clicked.
        Assert.Equal("Zeta Ltd", Sql(folder, "Store", "SELECT CompanyName FROM Customers WHERE CustomerNo = 1"))
        Assert.Equal("Miller", Sql(folder, "Store", "SELECT FamilyName FROM Customers WHERE CustomerNo = 3"))
        ' NoReminder was never set, yet it must read back as the Boolean False rather than null.
        Assert.Equal(False, Sql(folder, "Store", "SELECT NoReminder FROM Customers WHERE CustomerNo = 3"))
    End Sub

    <Fact>
    Public Sub ADeletedCustomerIsGoneAndTheNextOneIsShown()
        ' With 3 and 4 added the list in number order is 1, 2, 3, 4, and Next moves from customer
        ' 1 to customer 2.
        Sql(folder, "Store", "INSERT INTO Customers (CustomerNo, IsCompany, CompanyName) VALUES (3, 1, 'Omega Ltd'), (4, 1, 'Sigma Ltd')")
        Show()
        form.ButtonNext.PerformClick()
        Using Answer(DialogResult.Yes)
            form.ButtonDelete.PerformClick()
        End Using
        ' COUNT(*) reads back as a 64-bit integer, hence 0L.
        Assert.Equal(0L, Sql(folder, "Store", "SELECT COUNT(*) FROM Customers WHERE CustomerNo = 2"))
        ' With 2 gone the list is 1, 3, 4, so customer 3 is shown next and its grid row is index
        ' 1.
        Assert.Equal("3", form.CustomerNoTextBox.Text)
        Assert.Equal(1, form.CustomersDataGridView.CurrentRow.Index)
    End Sub

    ''' <summary>
    ''' Opened by Search customer (the list empty): Save reports no error, and Delete removes
    ''' it and leaves the private customer shown next as it was.
    ''' </summary>
    <Fact>
    Public Sub SaveAndDeleteWorkOnTheCustomerShownWhileTheListIsEmpty()
        Sql(folder, "Store", "INSERT INTO Customers (CustomerNo, IsCompany, GivenName, FamilyName) VALUES (3, 0, 'Anna', 'Berger')")
        ' Opened as from the search menu item, under which the customer list starts empty.
        Global.MyBusiness.My.MyProject.Forms.FORM_MAIN.CustomerRequestor = "SearchCustomerMenuItem"
        Show()
        form.ButtonNext.PerformClick()
        form.TabControlCustomers.SelectedIndex = 1
        Application.DoEvents()
        Dim boxes As Integer = 0
        ' Answer here counts the message boxes Save shows instead of giving a result; exactly one
        ' box is expected.
        Using Answer(Sub() boxes += 1)
            form.ButtonSave.PerformClick()
        End Using
        Assert.Equal(1, boxes)
        Using Answer(DialogResult.Yes)
            form.ButtonDelete.PerformClick()
        End Using
        ' Customer 2 must be gone; since || with NULL gives NULL and group_concat skips NULLs, the
        ' text also needs customer 3, inserted without one, to carry its family name as
        ' CompanyName by now.
        Assert.Equal("1 Zeta Ltd, 3 Berger", Sql(folder, "Store", "SELECT group_concat(CustomerNo || ' ' || CompanyName, ', ') FROM Customers"))
    End Sub

    <Fact>
    Public Sub TheGroupFilterShowsOnlyThatGroup()
        ' Only customer 2 gets the group, so filtering leaves 1 of the 2 customers and clearing
        ' the filter brings back both.
        Sql(folder, "Store", "UPDATE Customers SET CustomerGroup = 'VIP' WHERE CustomerNo = 2")
        Show()
        form.GroupComboBoxFilter.Text = "VIP"
        form.ButtonFilter.PerformClick()
        Assert.Equal(1, form.CustomersBindingSource.Count)
        form.ButtonClearFilter.PerformClick()
        Assert.Equal(2, form.CustomersBindingSource.Count)
    End Sub

    <Fact>
    Public Sub TheCustomersPictureIsShownWhenTheCustomerOpens()
        ' The picture goes into an Images folder of this test's store, under the name customer 1
        ' holds in its Image column.
        Dim images As String = Path.Combine(folder, "Images")
        Directory.CreateDirectory(images)
        Using picture As New System.Drawing.Bitmap(4, 4)
            picture.Save(Path.Combine(images, "zeta.jpg"), System.Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        ' Set before Show, so the folder is already in the setting when customer 1 opens.
        Global.MyBusiness.My.MySettings.Default.ImagePath = images
        Show()
        form.TabControlCustomers.SelectedIndex = 1
        form.TabControlCustomerDetails.SelectedIndex = 1
        Assert.NotNull(form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub AnOfferMarkedOrderedIsSavedSo()
        PeriodTable(New DataSet_Business20XX_Offerte().Offerte, "PDFOffertID")
        Sql(folder, period, "INSERT INTO Offerte (PDFOffertID, strOffertNo, CustomerName, OfferAcceptedYN) VALUES ('OF1', 'OF1', 'Zeta Ltd', 'N')")
        Show()
        form.TabControlCustomers.SelectedIndex = 1
        form.TabControlCustomerDetails.SelectedIndex = 2
        Application.DoEvents()
        ' The current cell picks the offer row that Ordered acts on.
        form.OfferteDataGridView.CurrentCell = form.OfferteDataGridView.Rows(0).Cells("OfferAcceptedYN")
        Using Answer(DialogResult.OK)
            form.ButtonOrdered.PerformClick()
        End Using
        ' The accepted mark is stored as the text Y.
        Assert.Equal("Y", Sql(folder, period, "SELECT OfferAcceptedYN FROM Offerte"))
    End Sub

    <Fact>
    Public Sub TheLastButtonListsTheLastCustomersOffers()
        PeriodTable(New DataSet_Business20XX_Offerte().Offerte, "PDFOffertID")
        ' One offer per customer, matched by CustomerName alone, since these rows carry no
        ' customer number.
        Sql(folder, period, "INSERT INTO Offerte (PDFOffertID, strOffertNo, CustomerName) VALUES ('OF1', 'OF1', 'Zeta Ltd')")
        Sql(folder, period, "INSERT INTO Offerte (PDFOffertID, strOffertNo, CustomerName) VALUES ('OF2', 'OF2', 'Alpha Ltd')")
        Show()
        ' Last in number order is customer 2, so only its offer OF2 may be loaded; Assert.Single
        ' fails if OF1 is still listed.
        form.ButtonMoveLast.PerformClick()
        Assert.Equal("OF2", Assert.Single(form.DataSet_Business20XX_Offerte.Offerte.Rows)("strOffertNo"))
    End Sub

    <Fact>
    Public Sub AnInvoiceMarkedPaidIsSavedSo()
        PeriodTable(New InvoicesDataSetInvoices().Invoices, "PDFInvoiceID")
        Sql(folder, period, "INSERT INTO Invoices (PDFInvoiceID, strInvoiceNo, CustomerName, PaidYN) VALUES ('IN1', 'IN1', 'Zeta Ltd', 0)")
        Show()
        form.TabControlCustomers.SelectedIndex = 1
        form.TabControlCustomerDetails.SelectedIndex = 4
        Application.DoEvents()
        form.InvoicesDataGridView.CurrentCell = form.InvoicesDataGridView.Rows(0).Cells("PaidYN")
        Using Answer(DialogResult.OK)
            form.ButtonPaid.PerformClick()
        End Using
        ' Paid must be stored as 1, which reads back as a 64-bit integer.
        Assert.Equal(1L, Sql(folder, period, "SELECT PaidYN FROM Invoices"))
    End Sub

    <Fact>
    Public Sub ADeliveryNoteMarkedBilledIsSavedSo()
        Show()
        form.TabControlCustomers.SelectedIndex = 1
        form.TabControlCustomerDetails.SelectedIndex = 3
        Application.DoEvents()
        ' The grid column is named ColumnInvoiced, while the data column is Invoiced.
        form.DeliveryNotesDataGridView.CurrentCell = form.DeliveryNotesDataGridView.Rows(0).Cells("ColumnInvoiced")
        Using Answer(DialogResult.OK)
            form.ButtonBilled.PerformClick()
        End Using
        Assert.Equal("Y", Sql(folder, period, "SELECT Invoiced FROM DeliveryNotes"))
    End Sub

    ''' <summary>
    ''' Billing a delivery note opens the invoice number dialog and then the invoice editor; once the
    ''' editor is closed the customer window can be used again.
    ''' </summary>
    <Fact>
    Public Sub AfterBillingADeliveryNoteTheCustomerWindowCanBeUsedAgain()
        ' Points the main form's Store connection at this test's store before billing starts.
        Global.MyBusiness.My.MyProject.Forms.FORM_MAIN.OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
        Global.MyBusiness.My.MySettings.Default.GutschriftSchreiben = False
        Show()
        form.TabControlCustomers.SelectedIndex = 1
        form.TabControlCustomerDetails.SelectedIndex = 3
        Application.DoEvents()
        form.DeliveryNotesDataGridView.CurrentCell = form.DeliveryNotesDataGridView.Rows(0).Cells("ColumnInvoiced")
        Dim clicked As Boolean = False
        Dim editorSeen As Boolean = False
        ' A WinForms Timer ticks on the UI thread, so its ticks run inside the message loops of
        ' the dialogs the billing click shows, while PerformClick below has not yet returned.
        Dim timer As New Timer With {.Interval = 100}
        ' Each tick does at most one thing, in this order: answer a message box with OK, else
        ' close a visible invoice editor and note it, else click Yes in the invoice number dialog
        ' once.
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.GetType().Name = "MessageBoxForm" Then
                                           ' Setting DialogResult on a modal form closes it with
                                           ' that result.
                                           open.DialogResult = DialogResult.OK
                                           Exit Sub
                                       End If
                                   Next
                                   For Each open As Form In Application.OpenForms
                                       If TypeOf open Is FormWriteInvoice AndAlso open.Visible Then
                                           editorSeen = True
                                           open.Close()
                                           Exit Sub
                                       End If
                                   Next
                                   For Each open As Form In Application.OpenForms
                                       If TypeOf open Is DialogNewInvoiceNumber AndAlso open.Visible AndAlso Not clicked Then
                                           ' Clicked after this tick, so the timer goes on while the editor is open.
                                           open.BeginInvoke(New MethodInvoker(AddressOf DirectCast(open, DialogNewInvoiceNumber).ButtonYes.PerformClick))
                                           ' The flag keeps a number dialog still visible on a
                                           ' later tick from being clicked twice.
                                           clicked = True
                                           Exit Sub
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            form.ButtonVerrechnen.PerformClick()
        Finally
            timer.Dispose()
        End Try
        Assert.True(editorSeen)
        ' The customer dialog must be enabled again once the editor has closed.
        Assert.True(form.Enabled)
    End Sub

    <Fact>
    Public Sub TheCustomerListReportShowsTheCustomers()
        Show()
        form.ButtonReport.PerformClick()
        Dim report As FormReportCustomers = Global.MyBusiness.My.MyProject.Forms.FormReportCustomers
        Assert.True(report.Visible)
        ' Both stored customers must reach the report's own dataset.
        Assert.Equal(2, report.StoreDataSetCustomers.Customers.Count)
        ' Closed here because Dispose only disposes the test's own dialog, not this default
        ' instance.
        report.Close()
    End Sub

    ''' <summary>A click on an offer's number hands its PDF to the reader (the stand-in in stubs/bin, which logs it).</summary>
    <Fact>
    Public Sub ClickingAnOffersNumberOpensItsPdf()
        PeriodTable(New DataSet_Business20XX_Offerte().Offerte, "PDFOffertID")
        Sql(folder, period, "INSERT INTO Offerte (PDFOffertID, strOffertNo, CustomerName) VALUES ('OF1', 'OF1', 'Zeta Ltd')")
        Dim pdfs As String = Path.Combine(folder, "PDFOffer")
        Directory.CreateDirectory(pdfs)
        File.WriteAllText(Path.Combine(pdfs, "OF1.pdf"), "%PDF-1.4")
        Global.MyBusiness.My.MySettings.Default.PDFOffertPath = pdfs
        Dim log As String = ProgramsLogged(
            Sub()
                form.TabControlCustomers.SelectedIndex = 1
                form.TabControlCustomerDetails.SelectedIndex = 2
                Application.DoEvents()
                Dim grid As DataGridView = form.OfferteDataGridView
                Dim cell As New DataGridViewCellEventArgs(grid.Columns("strOffertNo").Index, 0)
                grid.CurrentCell = grid.Rows(0).Cells("strOffertNo")
                ' Both protected handlers are invoked through reflection, so the test holds
                ' whichever of the two events the dialog handles.
                For Each handler As String In {"OnCellClick", "OnCellContentClick"}
                    GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {cell})
                Next
            End Sub)
        ' With pdfs as <folder>/PDFOffer, the entry must end in <folder>/PDFOffer\OF1.pdf: the
        ' dialog is expected to join folder and file with a backslash.
        Assert.Contains("AcroRd32.exe " & pdfs & "\OF1.pdf", log)
    End Sub

    ''' <summary>A click on the business e-mail label hands the address to the mail program (the stand-in xdg-open).</summary>
    <Fact>
    Public Sub ClickingTheEMailLabelOpensTheMailProgram()
        Dim log As String = ProgramsLogged(
            Sub()
                form.Email1TextBox.Text = "anna@example.org"
                ' OnLinkClicked is protected, so reflection raises LinkClicked for the label's
                ' first link, as a click on it would.
                GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
                    form.LinkLabelEMailBusiness, {New LinkLabelLinkClickedEventArgs(form.LinkLabelEMailBusiness.Links(0))})
            End Sub)
        ' Under Mono a mailto: address fails to start through the shell, and the Process class in
        ' stubs/ShellStart.vb hands it on to xdg-open, found first on PATH.
        Assert.Contains("xdg-open mailto:anna@example.org", log)
    End Sub

    ''' <summary>Shows the dialog, runs what a user does with stubs/bin first on PATH, and returns the stand-ins' log.</summary>
    Private Function ProgramsLogged(ByVal action As Action) As String
        Dim log As String = Path.Combine(folder, "programs.log")
        Dim programs As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(DialogCustomersTests).Assembly.Location), "..", "..", "..", "..", "stubs", "bin"))
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        ' Prepended, so a program started by name is found in stubs/bin before anywhere else;
        ' started processes inherit this environment.
        Environment.SetEnvironmentVariable("PATH", programs & Path.PathSeparator & searchPath)
        Environment.SetEnvironmentVariable("MYBUSINESS_LOG", log)
        Try
            Show()
            action()
            ' Started programs run in their own processes and may write after the action returns,
            ' so the log is polled every 100 ms; the loop stops once it exists or after 51 sleeps
            ' (about 5.1 s), when waited passes 5000.
            Dim waited As Integer = 0
            Do Until File.Exists(log) OrElse waited > 5000
                Threading.Thread.Sleep(100)
                waited += 100
            Loop
            ' An empty string when nothing was logged, so the caller's Assert.Contains fails on it
            ' rather than on a missing file.
            Return If(File.Exists(log), File.ReadAllText(log), "")
        Finally
            ' PATH and the log variable are process-wide, so PATH is put back and the variable
            ' removed even if the action throws.
            Environment.SetEnvironmentVariable("PATH", searchPath)
            Environment.SetEnvironmentVariable("MYBUSINESS_LOG", Nothing)
        End Try
    End Function

End Class
