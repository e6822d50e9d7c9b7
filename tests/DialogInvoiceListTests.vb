''' <summary>
''' The invoice lists that the main window's Invoices menu opens, over a period database made from
''' src/Business20XX.sql. The modal dialogs are read and closed from a Timer.
''' </summary>
Public Class DialogInvoiceListTests

    Private ReadOnly folder As String = TestDatabase.NewStore()
    ''' <summary>
    ''' My.Forms hands out its default instance here, so every test works on that same main window
    ''' rather than on a form of its own.
    ''' </summary>
    Private ReadOnly main As FORM_MAIN = Global.MyBusiness.My.MyProject.Forms.FORM_MAIN

    Public Sub New()
        ' The field initializers have already run, so folder holds the new store when the period
        ' database is added to it.
        TestDatabase.NewPeriod(folder)
    End Sub

    ''' <summary>
    ''' Runs the statement against the database that SelectedInvoiceDBName names in this test's
    ''' folder. A COUNT comes back as a Long, which is why the last test compares with 0L.
    ''' </summary>
    Private Function Period(ByVal text As String) As Object
        Return Sql(folder, Global.MyBusiness.My.MySettings.Default.SelectedInvoiceDBName, text)
    End Function

    Private Sub Invoice(ByVal number As String, ByVal docType As String, ByVal invoiceDate As String, ByVal paid As Integer, ByVal overdue As Date)
        ' The number serves as both strInvoiceNo and PDFInvoiceID. The reminder date is written in
        ' the same "yyyy-MM-dd HH:mm:ss" text form as the invoice dates the tests pass in.
        Period("INSERT INTO Invoices (strInvoiceNo, PDFInvoiceID, InvoiceDate, PaidYN, OverdueDate1, strDocType) VALUES ('" & number & "', '" & number &
               "', '" & invoiceDate & "', " & paid & ", '" & overdue.ToString("yyyy-MM-dd HH:mm:ss") & "', '" & docType & "')")
    End Sub

    ''' <summary>
    ''' Clicks the item; the filter dialog, where it opens, gets the year 2025 and the status
    ''' Overdue and its Show button. Returns the numbers that the list shows.
    ''' </summary>
    Private Function Listed(ByVal item As ToolStripItem) As String
        ' Stays Nothing until a list dialog has been read. It is both the result and the sign that
        ' any filter still showing should now be cancelled.
        Dim numbers As String = Nothing
        ' Makes sure the filter is filled and confirmed once only, even if it is still visible on
        ' the next tick after OK was pressed.
        Dim filtered As Boolean = False
        ' The timer's ticks run on the UI thread inside the modal loop that the menu click enters,
        ' so they can reach the dialogs while PerformClick is still blocked.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If TypeOf open Is DialogInvoiceList AndAlso open.Visible AndAlso numbers Is Nothing Then
                                           Dim list As DialogInvoiceList = DirectCast(open, DialogInvoiceList)
                                           ' Reads the rows the binding source currently exposes,
                                           ' in its order, for example "IN-1,IN-2". An empty list
                                           ' gives "" rather than Nothing, so it still counts as
                                           ' read.
                                           numbers = String.Join(",", list.InvoicesBindingSource.Cast(Of DataRowView).Select(Function(row) row("strInvoiceNo").ToString).ToArray)
                                           ' Setting DialogResult closes the modal list, which
                                           ' lets its ShowDialog return.
                                           list.DialogResult = DialogResult.Cancel
                                           ' Anything else still open is left for a later tick.
                                           Exit For
                                       ElseIf TypeOf open Is DialogInvoiceListFilter AndAlso open.Visible Then
                                           Dim filter As DialogInvoiceListFilter = DirectCast(open, DialogInvoiceListFilter)
                                           If numbers IsNot Nothing Then
                                               filter.DialogResult = DialogResult.Cancel
                                           ElseIf Not filtered Then
                                               filtered = True
                                               filter.DateTimePickerFrom.Value = New Date(2025, 1, 1)
                                               filter.DateTimePickerTo.Value = New Date(2025, 12, 31)
                                               filter.RadioButtonOverdue.Checked = True
                                               ' Posting the click makes it run after this tick
                                               ' handler and its loop over OpenForms have returned,
                                               ' instead of running inside them.
                                               filter.BeginInvoke(New MethodInvoker(AddressOf filter.OK_Button.PerformClick))
                                           End If
                                       End If
                                   Next
                               End Sub
        ' The timer must run before the click, because PerformClick does not return until every
        ' dialog it opens has closed.
        timer.Start()
        item.PerformClick()
        ' Stops the ticks so they cannot act on dialogs opened by a later call or test.
        timer.Dispose()
        Return numbers
    End Function

    <Fact>
    Public Sub ACreditNoteIsListedUnderCreditNotesOnly()
        ' "R" rows are expected under Invoices and "G" rows under Credit Notes, while All Invoices
        ' shows both in number order.
        Invoice("IN-1", "R", "2025-01-10 00:00:00", 0, Today.AddDays(30))
        Invoice("IN-2", "G", "2025-01-11 00:00:00", 1, Today.AddDays(30))
        Assert.Equal("IN-2", Listed(main.CreditNotesToolStripMenuItem))
        Assert.Equal("IN-1", Listed(main.InvoicesToolStripMenuItem))
        Assert.Equal("IN-1,IN-2", Listed(main.AllInvoicesToolStripMenuItem))
    End Sub

    <Fact>
    Public Sub TheFilterListsTheUnpaidInvoicesOfThePeriodPastTheirFirstReminderDate()
        ' Only IN-1 fits the filter. IN-2 is paid, IN-3's reminder date is 30 days ahead, and IN-4
        ' lies in 2024, outside the 1 Jan to 31 Dec 2025 range.
        Invoice("IN-1", "R", "2025-01-10 00:00:00", 0, New Date(2025, 2, 1))
        Invoice("IN-2", "R", "2025-01-11 00:00:00", 1, New Date(2025, 2, 1))
        Invoice("IN-3", "R", "2025-01-12 00:00:00", 0, Today.AddDays(30))
        Invoice("IN-4", "R", "2024-05-01 00:00:00", 0, New Date(2024, 6, 1))
        Assert.Equal("IN-1", Listed(main.ShowByInvoiceDateToolStripMenuItem))
    End Sub

    ''' <summary>The invoice settings' list tab: the tax-rate and issued-by columns shown, and Delete only where allowed.</summary>
    <Fact>
    Public Sub TheListShowsTheChosenColumnsAndDeletesOnlyWhereAllowed()
        Invoice("IN-1", "R", "2025-01-10 00:00:00", 0, Today.AddDays(30))
        Dim settings As Global.MyBusiness.My.MySettings = Global.MyBusiness.My.MySettings.Default
        settings.Tax1Visible = False
        Try
            ' The False pass comes first, so the row still exists when the True pass deletes it.
            For Each allowed As Boolean In {False, True}
                settings.AllowDeleteInvoice = allowed
                Using list As New DialogInvoiceList()
                    list.Show()
                    Assert.True(list.tax0.Visible AndAlso list.TaxAmount0.Visible)
                    Assert.False(list.tax1.Visible OrElse list.TaxAmount1.Visible OrElse list.IssuedByCompUser.Visible)
                    Assert.Equal(allowed, list.ButtonDelete.Visible)
                    If allowed Then
                        ' Refreshes the main window's count and period labels first, so the
                        ' asserts after the delete show the change that the delete itself brings.
                        main.CountInvoices()
                        main.GetInvoicesPeriod()
                        Assert.Equal("1", main.LabelTotalInvoices.Text)
                        Assert.DoesNotContain("----", main.LabelPeriod.Text)
                        Using Answer(DialogResult.Yes)
                            list.ButtonDelete.PerformClick()
                        End Using
                        Assert.Equal("0", main.LabelTotalInvoices.Text)
                        Assert.Equal(main.rm.GetString("String75") & ": ----", main.LabelPeriod.Text)
                    End If
                End Using
            Next
        Finally
            ' Restored in Finally, so later tests see the defaults even when an assert fails.
            settings.Tax1Visible = True
            settings.AllowDeleteInvoice = False
        End Try
        ' Checks that the row has left the database, not only the list.
        Assert.Equal(0L, Period("SELECT COUNT(*) FROM Invoices"))
    End Sub

End Class
