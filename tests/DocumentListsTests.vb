''' <summary>
''' The period database's delivery notes and offers listed, all of them or those of the customer
''' chosen, as the main window's menu items open the lists, against a Store made from src/Store.sql
''' and a period database made from src/Business20XX.sql.
''' </summary>
Public Class DocumentListsTests
    Implements IDisposable

    ''' <summary>
    ''' A new Store folder per test instance; the period database is added to the same folder in the
    ''' constructor.
    ''' </summary>
    Private ReadOnly folder As String = TestDatabase.NewStore()
    ''' <summary>
    ''' These are the VB default form instances. Setting one to Nothing in Dispose discards it, so
    ''' the next access creates a new form.
    ''' </summary>
    Private ReadOnly forms As Global.MyBusiness.My.MyProject.MyForms = Global.MyBusiness.My.MyProject.Forms

    Public Sub New()
        ' The period database is created beside the Store. Period reaches it through the name held
        ' in SelectedInvoiceDBName.
        TestDatabase.NewPeriod(folder)
        ' Customer 1 is a company and customer 2 a private person. The documents below match them
        ' by the text in CustomerName: 'Miller Ltd' and 'Berg'.
        Sql(folder, "Store", "INSERT INTO Customers (CustomerNo, IsCompany, CompanyName) VALUES (1, 1, 'Miller Ltd')")
        Sql(folder, "Store", "INSERT INTO Customers (CustomerNo, IsCompany, GivenName, FamilyName) VALUES (2, 0, 'Anna', 'Berg')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        forms.DialogSelectLSCustomer = Nothing
        forms.DialogDeliveryNotes = Nothing
        forms.DialogSelectOfferte = Nothing
        forms.FormReportAngebotsListe = Nothing
    End Sub

    Private Function Period(ByVal text As String) As Object
        Return Sql(folder, Global.MyBusiness.My.MySettings.Default.SelectedInvoiceDBName, text)
    End Function

    ''' <summary>
    ''' Shows the customer chooser, picks the customer and clicks its button; reads what the list
    ''' that opens modal holds, then closes it.
    ''' </summary>
    Private Function Choose(ByVal chooser As Form, ByVal customers As BindingSource, ByVal button As Button, ByVal customerNo As Integer, ByVal list As Func(Of Form), ByVal rows As Func(Of Integer)) As Integer
        ' -1 means the list has not been read yet. Choose returns -1 if the list never became
        ' visible.
        Dim count As Integer = -1
        chooser.Show()
        Application.DoEvents()
        ' Find gives the index of the row with this CustomerNo. Setting Position makes it the
        ' current customer that the button acts on.
        customers.Position = customers.Find("CustomerNo", customerNo)
        ' The button opens the list modally, so PerformClick returns only after the list closes.
        ' The timer keeps ticking inside that modal loop, and it reads and closes the list.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' list and rows are called at tick time because the default
                                       ' instance they reach is only created by the button. The
                                       ' count < 0 check makes the read happen once.
                                       If count < 0 AndAlso list().Visible Then count = rows() : list().Close()
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        chooser.Close()
        Return count
    End Function

    <Fact>
    Public Sub TheDeliveryNotesAreListedAllOrThoseOfTheCustomerChosen()
        Period("INSERT INTO DeliveryNotes (PDFDeliveryNoteID, strDeliveryNoteNo, CustomerName, Invoiced) VALUES ('LS1', 'LS1', 'Miller Ltd', 'N'), ('LS2', 'LS2', 'Berg', 'N'), ('LS3', 'LS3', 'Berg', 'Y')")
        Dim all As DialogDeliveryNotes = forms.DialogDeliveryNotes
        all.Show()
        Application.DoEvents()
        ' With no customer chosen, all three notes are listed, invoiced or not.
        Assert.Equal(3, all.DeliveryNotesDataGridView.Rows.Count)
        ' Disposing the default instance makes forms.DialogDeliveryNotes create a fresh list when
        ' the chooser opens it.
        all.Dispose()
        Dim chooser As DialogSelectLSCustomer = forms.DialogSelectLSCustomer
        ' Customer 2 is Anna Berg. LS2 and LS3 both carry 'Berg', the invoiced LS3 included, so
        ' the list holds 2 rows.
        Assert.Equal(2, Choose(chooser, chooser.CustomersBindingSource, chooser.OK_Button, 2,
                               Function() forms.DialogDeliveryNotes, Function() forms.DialogDeliveryNotes.DeliveryNotesDataGridView.Rows.Count))
        ' The chooser reports the private customer by the family name that the notes store.
        Assert.Equal("Berg", chooser.SelectedCustomer)
    End Sub

    <Fact>
    Public Sub TheOffersAreListedAllAndThoseOfTheCustomerChosenGoIntoTheOfferListReport()
        Period("INSERT INTO Offerte (PDFOffertID, strOffertNo, CustomerName, OffertDate) VALUES ('OF1', 'OF1', 'Miller Ltd', '2025-01-02 00:00:00'), ('OF2', 'OF2', 'Berg', '2025-01-03 00:00:00'), ('OF3', 'OF3', 'Miller Ltd', '2025-01-04 00:00:00')")
        Dim all As New DialogOffertList()
        all.Show()
        Application.DoEvents()
        Assert.Equal(3, all.OfferteDataGridView.Rows.Count)
        all.Dispose()
        Dim chooser As DialogSelectOfferte = forms.DialogSelectOfferte
        ' Customer 1 is Miller Ltd, which owns OF1 and OF3, so the report's Offerte table holds 2
        ' rows.
        Assert.Equal(2, Choose(chooser, chooser.CustomersBindingSource, chooser.OK_Button, 1,
                               Function() forms.FormReportAngebotsListe, Function() forms.FormReportAngebotsListe.DataSet_Business20XX_Offerte.Offerte.Count))
    End Sub

End Class
