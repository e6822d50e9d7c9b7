Imports System.IO

''' <summary>
''' Issuing from the invoice editor: Preview opens the invoice report, whose PDF button writes the
''' PDF and the Invoices row of the period database (made from src/Business20XX.sql). The report is
''' answered from a Timer, as a user would click it.
''' </summary>
Public Class FormReportInvoiceTests
    Implements IDisposable

    ''' <summary>
    ''' A new folder per test. PDFInvoicePath points here too, so the issued PDF lands beside the
    ''' databases.
    ''' </summary>
    Private ReadOnly folder As String = TestDatabase.NewStore()
    ''' <summary>
    ''' The main window's default instance is never reset here. Its public fields carry the invoice
    ''' number, date and billing flags that the editor and report read.
    ''' </summary>
    Private ReadOnly main As FORM_MAIN = Global.MyBusiness.My.MyProject.Forms.FORM_MAIN
    Private ReadOnly settings As Global.MyBusiness.My.MySettings = Global.MyBusiness.My.MySettings.Default

    ''' <summary>The editor's default instance, which the report reads.</summary>
    Private ReadOnly Property editor As FormWriteInvoice
        Get
            Return Global.MyBusiness.My.MyProject.Forms.FormWriteInvoice
        End Get
    End Property

    Public Sub New()
        ' The main window outlives each test's folder, so its Store connection string is set again
        ' from ModuleDBConn for this test.
        main.OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
        ' Both billing modes start off so Issue writes a plain invoice. The delivery-note and
        ' offer tests switch one of them on.
        main.LieferscheinVerrechnen = False
        main.OffertVerrechnen = False
        ' The credit-note setting is shared across tests, so it is also cleared in Dispose after
        ' the credit-note test sets it.
        settings.GutschriftSchreiben = False
        settings.PDFInvoicePath = folder
        ' With this value the stock is expected to drop when the invoice is issued, as the first
        ' test checks (10 to 8).
        settings.ReduceStockWhen = "1"
        settings.ReduceStockIndividually = False
        settings.SigningSoftware = "None"
        TestDatabase.NewPeriod(folder)
        Sql(folder, "Store", "INSERT INTO Customers (CustomerNo, IsCompany, CompanyName, Street, PostCode, City, PayDays, NoReminder) VALUES (12, 1, 'Miller Ltd', 'Main St 1', '1010', 'Vienna', 14, 0)")
        Sql(folder, "Store", "INSERT INTO Products ([No], DisplayWarehouse, Stock, StockMin) VALUES (4, 1, 10, 2)")
        ' One line: 2 × 5 = 10 net, 20% tax = 2, gross 12. That is the invoice total the first
        ' test expects, and product 4's stock falls from 10 by 2.
        Sql(folder, "Store", "INSERT INTO InvoiceDetails (Quantity, ProductNo, Description, PriceNet, TaxRate, TotalPriceNet, TaxAmount, TotalPriceGross) VALUES (2, 4, 'Bolt', 5, 20, 10, 2, 12)")
        ' The short number "0007" is also the suffix of the PDF id built in PdfInvoiceID.
        main.strINumber = "0007"
        main.ShortInvoiceNumber = "IN2025-0007"
        main.prmInvoiceNumber = "Invoice IN2025-0007"
        main.prmInvoiceDate = New Date(2025, 1, 2)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Dropping the editor's default instance gives the next test, or the next Issue, a freshly
        ' loaded editor.
        Global.MyBusiness.My.MyProject.Forms.FormWriteInvoice = Nothing
        settings.GutschriftSchreiben = False
    End Sub

    Private Function Period(ByVal text As String) As Object
        Return Sql(folder, settings.SelectedInvoiceDBName, text)
    End Function

    Private ReadOnly Property PdfInvoiceID As String
        Get
            ' Example: period database name + the editor's DatumPrefix + "_0007". The same id
            ' names the PDF file and the Invoices row.
            Return settings.SelectedInvoiceDBName & editor.DatumPrefix & "_0007"
        End Get
    End Property

    ''' <summary>
    ''' Opens the editor on the customer Miller Ltd, runs the given edit, then clicks Preview and, in
    ''' the report that it opens, the PDF button and Close. Message boxes get OK.
    ''' </summary>
    Private Sub Issue(Optional ByVal edit As Action = Nothing)
        ' Issue relies on the constructor's Store data: Accept finds customer 12 by the text
        ' 'Miller Ltd', and the first payment entry is chosen.
        editor.Show()
        Application.DoEvents()
        editor.ComboBoxSearch.Text = "Miller Ltd"
        editor.ButtonAccept.PerformClick()
        editor.ListBoxPayment.SelectedIndex = 0
        If edit IsNot Nothing Then edit()
        Dim clicked As Boolean = False
        ' boxes answers message boxes; report drives the report that Preview opens. Both timers
        ' are disposed when Preview returns.
        Using boxes As Timer = Answer(), report As New Timer With {.Interval = 100}
            AddHandler report.Tick, Sub()
                                        Dim shown As FormReportInvoice = Global.MyBusiness.My.MyProject.Forms.FormReportInvoice
                                        ' clicked keeps the clicks to one round. Checking Visible
                                        ' waits until the report is actually up.
                                        If clicked OrElse Not shown.Visible Then Exit Sub
                                        clicked = True
                                        ' The clicks are posted with BeginInvoke, so they run on
                                        ' the message loop after this Tick handler has returned.
                                        shown.BeginInvoke(New MethodInvoker(Sub()
                                                                                 shown.ButtonPDF.PerformClick()
                                                                                 shown.ButtonClose.PerformClick()
                                                                             End Sub))
                                    End Sub
            report.Start()
            ' Preview returns only once the report has closed, so the assertions after Issue see
            ' the finished save.
            editor.ButtonInvoicePreview.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub IssuingAnInvoiceWritesItsPdfAndItsInvoicesRowAndReducesTheStock()
        Issue()
        Assert.True(File.Exists(Path.Combine(folder, PdfInvoiceID & ".pdf")))
        Assert.Equal("IN2025-0007", Period("SELECT strInvoiceNo FROM Invoices WHERE PDFInvoiceID = '" & PdfInvoiceID & "'"))
        Assert.Equal("Miller Ltd", Period("SELECT CustomerName FROM Invoices"))
        ' The receivable equals the line's gross of 12, and R is the document type of an ordinary
        ' invoice.
        Assert.Equal(12.0, Period("SELECT InvoiceReceivableDebit FROM Invoices"))
        Assert.Equal("R", Period("SELECT strDocType FROM Invoices"))
        ' 10 in stock less the 2 invoiced gives 8. The column comes back as a Double.
        Assert.Equal(8.0, Sql(folder, "Store", "SELECT Stock FROM Products WHERE [No] = 4"))
    End Sub

    <Fact>
    Public Sub LinesThatCannotBeSavedOpenNoPreviewToIssue()
        ' Updates to InvoiceDetails are aborted, so the quantity change made in Issue cannot be
        ' saved.
        Sql(folder, "Store", "CREATE TRIGGER Locked BEFORE UPDATE ON InvoiceDetails BEGIN SELECT RAISE(ABORT, 'locked'); END")
        Issue(Sub() editor.InvoiceDetailsDataGridView.Rows(0).Cells("Quantity").Value = 3)
        ' With the lines unsaved, no Invoices row is written.
        Assert.Equal(0L, Period("SELECT COUNT(*) FROM Invoices"))
    End Sub

    <Fact>
    Public Sub IssuingAgainUnderTheSameNumberUpdatesItsRow()
        Issue()
        ' Quantity 4 at 5 net: 20 net, 4 tax, 24 gross.
        Sql(folder, "Store", "UPDATE InvoiceDetails SET Quantity = 4, TotalPriceNet = 20, TaxAmount = 4, TotalPriceGross = 24")
        ' A new editor is needed so the second Issue reloads the changed lines.
        Global.MyBusiness.My.MyProject.Forms.FormWriteInvoice = Nothing
        Issue()
        ' The same number gives the same PDF id, so the second issue updates the one row, whose
        ' total is now 24.
        Assert.Equal(1L, Period("SELECT COUNT(*) FROM Invoices"))
        Assert.Equal(24.0, Period("SELECT InvoiceReceivableDebit FROM Invoices"))
    End Sub

    <Fact>
    Public Sub ACreditNoteIsStoredWithTheTotalsOfEachLineNegated()
        ' The second line is 1 × 10 net plus 2 tax = 12. With the bolt line that makes 24 gross
        ' before negation.
        Sql(folder, "Store", "INSERT INTO InvoiceDetails (Quantity, Description, PriceNet, TaxRate, TotalPriceNet, TaxAmount, TotalPriceGross) VALUES (1, 'Nut', 10, 20, 10, 2, 12)")
        ' A free text line with no price counts as 0.
        Sql(folder, "Store", "INSERT INTO InvoiceDetails (Description, PriceNet) VALUES ('Returned goods', NULL)")
        settings.GutschriftSchreiben = True
        Issue()
        Assert.Equal("G", Period("SELECT strDocType FROM Invoices"))
        ' Both 12s are negated and the empty line adds 0, giving -24. The Store's own lines are
        ' negated as well, so their sum is also -24.
        Assert.Equal(-24.0, Period("SELECT InvoiceReceivableDebit FROM Invoices"))
        Assert.Equal(-24.0, Sql(folder, "Store", "SELECT SUM(TotalPriceGross) FROM InvoiceDetails"))
    End Sub

    <Fact>
    Public Sub BillingADeliveryNoteMarksItInvoiced()
        Period("INSERT INTO DeliveryNotes (PDFDeliveryNoteID, CustomerName, intCustomerNo, Invoiced) VALUES ('DN1', 'Miller Ltd', 12, 'N')")
        ' The note's line carries no totals: 3 × 5 = 15 net plus 20% = 18 gross, the invoice total
        ' asserted below.
        Period("INSERT INTO AllDelNoteDetails (PDFDeliveryNoteID, Quantity, ProductNo, Description, PriceNet, TaxRate) VALUES ('DN1', 3, 4, 'Bolt', 5, 20)")
        main.LieferscheinVerrechnen = True
        main.LSVerrDeliveryNote = "DN1"
        main.LSVerrCustomerNo = 12
        ' These fields tell the editor to bill DN1 for customer 12, with the customers dialog as
        ' the requestor.
        main.CustomerRequestor = "ButtonCustomers"
        Dim customers As DialogCustomers = Global.MyBusiness.My.MyProject.Forms.DialogCustomers
        customers.Show()
        ' The dialog is opened on the tab pages that hold its delivery notes, so its copy of DN1
        ' can be checked after issuing.
        customers.TabControlCustomers.SelectedIndex = 1
        customers.TabControlCustomerDetails.SelectedIndex = 3
        Application.DoEvents()
        Issue()
        Assert.Equal("Y", Period("SELECT Invoiced FROM DeliveryNotes"))
        ' The customers dialog's own dataset must show the note as invoiced too, not just the
        ' database.
        Assert.Equal("Y", customers.DataSet_Business20XX_DeliveryNotes.DeliveryNotes(0)("Invoiced"))
        Global.MyBusiness.My.MyProject.Forms.DialogCustomers = Nothing
        Assert.Equal(18.0, Period("SELECT InvoiceReceivableDebit FROM Invoices"))
        ' The delivery note is linked back to the invoice through its PDF id.
        Assert.Equal(PdfInvoiceID, Period("SELECT PDFInvoiceID FROM DeliveryNotes"))
    End Sub

    <Fact>
    Public Sub BillingAnOfferMarksItInvoiced()
        Period("INSERT INTO Offerte (PDFOffertID, CustomerName, CustomerNo, InvoicedYN) VALUES ('OF1', 'Miller Ltd', 12, 'N')")
        ' One offer line: 60 net + 12 tax = 72, the invoice total expected.
        Period("INSERT INTO AllOffertDetails (PDFOffertID, Quantity, Description, PriceNet, TaxRate, TotalPriceNet, TaxAmount, TotalPriceGross) VALUES ('OF1', 1, 'Repair', 60, 20, 60, 12, 72)")
        main.OffertVerrechnen = True
        main.OffertVerrOffertID = "OF1"
        ' An empty delivery-note id: only the offer is billed.
        main.OffertVerrLieferscheinID = ""
        main.OffertVerrCustomerNo = 12
        Issue()
        Assert.Equal("Y", Period("SELECT InvoicedYN FROM Offerte"))
        Assert.Equal(72.0, Period("SELECT InvoiceReceivableDebit FROM Invoices"))
        ' The offer stores the number of the invoice that billed it.
        Assert.Equal("IN2025-0007", Period("SELECT strInvoiceNo FROM Offerte"))
    End Sub

End Class
