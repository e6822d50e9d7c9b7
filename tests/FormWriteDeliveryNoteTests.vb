Imports System.IO

''' <summary>
''' The delivery-note editor's joined handlers and its close, and the delivery-note report's save,
''' against a Store made from src/Store.sql.
''' </summary>
Public Class FormWriteDeliveryNoteTests
    Implements IDisposable

    ''' <summary>
    ''' A new Store folder per test instance. The period database is only created in tests that need
    ''' one.
    ''' </summary>
    Private ReadOnly folder As String = TestDatabase.NewStore()
    ''' <summary>
    ''' The editor's default instance; Dispose sets it to Nothing so each test starts with a new
    ''' editor.
    ''' </summary>
    Private ReadOnly form As FormWriteDeliveryNote = Global.MyBusiness.My.MyProject.Forms.FormWriteDeliveryNote
    Private ReadOnly main As FORM_MAIN = Global.MyBusiness.My.MyProject.Forms.FORM_MAIN
    Private ReadOnly settings As Global.MyBusiness.My.MySettings = Global.MyBusiness.My.MySettings.Default

    Public Sub New()
        ' The main window outlives each test's folder, so its Store connection is set again for
        ' this one.
        main.OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
        ' Off unless AnOfferTurnedIntoADeliveryNote switches it on, so the editor opens on the
        ' Store's own lines.
        main.OffertIntoLieferschein = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.MyBusiness.My.MyProject.Forms.FormWriteDeliveryNote = Nothing
    End Sub

    Private Function Period(ByVal text As String) As Object
        Return Sql(folder, settings.SelectedInvoiceDBName, text)
    End Function

    ''' <summary>
    ''' DoEvents lets the Load and Shown handlers finish before the test touches controls.
    ''' </summary>
    Private Sub Show(ByVal editor As Form)
        editor.Show()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ANewLineIsSavedAndEditingItsQuantityWorksOutItsTotals()
        Show(form)
        form.ButtonNewEmptyLine.PerformClick()
        ' A new empty line is inserted into the Store at once, not only into the grid.
        Assert.Equal(1L, Sql(folder, "Store", "SELECT COUNT(*) FROM DelNoteDetails"))
        Dim grid As DataGridView = form.DelNoteDetailsDataGridView
        grid.Rows(0).Cells("ColumnPriceNet").Value = 10
        grid.Rows(0).Cells("ColumnUnitWeight").Value = 2
        grid.Rows(0).Cells("ColumnTaxRate").Value = 20
        grid.CurrentCell = grid.Rows(0).Cells("ColumnQuantity")
        grid.BeginEdit(False)
        ' Quantity 3 is typed and committed like a user's entry. That works out 3 × 10 = 30 net, 3
        ' × 2 = 6 weight, and 30 + 20% = 36 gross.
        grid.EditingControl.Text = "3"
        grid.EndEdit()
        Assert.Equal(30.0, CDbl(grid.Rows(0).Cells("ColumnTotalPriceNet").Value))
        Assert.Equal(6.0, CDbl(grid.Rows(0).Cells("ColumnTotalWeight").Value))
        Assert.Equal(36.0, CDbl(grid.Rows(0).Cells("ColumnTotalPriceGross").Value))
        ' The same strings resource the form uses, so the expected label follows the current UI
        ' language.
        Dim rm As New Resources.ResourceManager("MyBusiness.WinFormStrings", GetType(FormWriteDeliveryNote).Assembly)
        Assert.Equal("1 " & rm.GetString("String24"), form.LabelPositionen.Text)
    End Sub

    <Fact>
    Public Sub AcceptTakesTheCustomerNamedInTheSearchBoxWithItsShippingAddress()
        Sql(folder, "Store", "INSERT INTO Customers (CustomerNo, IsCompany, CompanyName, Street, PostCode, City, DeliveryStreet, PayDays, UIDMnemo) VALUES (12, 1, 'Miller Ltd', 'Main St 1', '1010', 'Vienna', 'Dock 4', 14, 'ATU123')")
        Show(form)
        form.ComboBoxSearch.Text = "Miller Ltd"
        ' Accept looks the customer up by the text in the search box and fills the fields from
        ' that Store row.
        form.ButtonAccept.PerformClick()
        Assert.Equal("12", form.TextBoxCustomerNo.Text)
        Assert.Equal("Miller Ltd", form.TextBoxCompany.Text)
        ' The shipping street comes from DeliveryStreet, not from Street.
        Assert.Equal("Dock 4", form.TextBoxShippingStreet.Text)
        Assert.Equal("ATU123", form.TextBoxUID.Text)
        ' Clearing the customer leaves nothing of it for the next one typed in.
        form.ButtonDeleteCustomer.PerformClick()
        Assert.Equal("", form.TextBoxUID.Text)
    End Sub

    <Fact>
    Public Sub AnIntroductionTextIsAddedToTheStore()
        Show(form)
        ' Selecting the tab, ticking the box and letting events run gets the introduction grid
        ' ready before a text is added.
        form.TabControlMain.SelectedTab = form.StandardText
        form.CheckBoxIntroduction.Checked = True
        Application.DoEvents()
        form.ButtonAddText1.PerformClick()
        ' The added text is a row in DelNoteIntroduction, so it is stored at once.
        Assert.Equal(1L, Sql(folder, "Store", "SELECT COUNT(*) FROM DelNoteIntroduction"))
    End Sub

    <Fact>
    Public Sub HidingTheCustomerListIsRememberedForTheNextDeliveryNote()
        ' The test starts with the list shown, so the menu click is a change that has to be
        ' stored.
        settings.ShowLSCustomerList = True
        Show(form)
        form.HideCustomerListToolStripMenuItem.PerformClick()
        ' The next editor is a new instance, so its ticked menu item can only come from the stored
        ' setting.
        form.Dispose()
        Dim nextNote As New FormWriteDeliveryNote()
        Show(nextNote)
        Assert.True(nextNote.HideCustomerListToolStripMenuItem.Checked)
        nextNote.Dispose()
    End Sub

    <Fact>
    Public Sub ClosingAndDeletingTheLinesEmptiesThemAndReleasesTheLock()
        ' One leftover line, and the in-progress flag set by 'me' (WertBoolean = 1), is what
        ' closing has to clean up.
        Sql(folder, "Store", "INSERT INTO DelNoteDetails (Quantity, PriceNet) VALUES (1, 5)")
        Sql(folder, "Store", "UPDATE Settings SET WertTextA = 'me', WertBoolean = 1 WHERE SettingName = 'DeliveryNoteInProgress'")
        Show(form)
        ' The width is changed so the test can check that closing stores it in
        ' WriteDeliveryNoteWidth.
        form.Width = 900
        ' Yes answers the prompt about the lines; the test expects them deleted.
        Using Answer(DialogResult.Yes)
            form.ButtonClose.PerformClick()
        End Using
        Assert.True(form.IsDisposed)
        Assert.Equal(0L, Sql(folder, "Store", "SELECT COUNT(*) FROM DelNoteDetails"))
        Assert.Equal(0L, Sql(folder, "Store", "SELECT COUNT(*) FROM Settings WHERE SettingName = 'DeliveryNoteInProgress' AND WertBoolean = 1"))
        Assert.Equal(900, settings.WriteDeliveryNoteWidth)
    End Sub

    <Fact>
    Public Sub ClosingAndKeepingTheLinesReducesTheStockWhenSetToReduceOnClose()
        Sql(folder, "Store", "INSERT INTO Products ([No], DisplayWarehouse, Stock, StockMin) VALUES (4, 1, 10, 2)")
        Sql(folder, "Store", "INSERT INTO DelNoteDetails (Quantity, ProductNo, Description) VALUES (3, 4, 'Bolt')")
        ' With this value the stock is expected to drop on closing with the lines kept (10 to 7).
        settings.LSReduceStockWhen = "2"
        Show(form)
        ' The answers are given in the order the boxes appear: No keeps the lines, and Yes
        ' confirms the stock reduction.
        Using Answer(DialogResult.No, DialogResult.Yes)
            form.Close()
        End Using
        Assert.Equal(1L, Sql(folder, "Store", "SELECT COUNT(*) FROM DelNoteDetails"))
        ' 10 in stock less the 3 delivered bolts gives 7.
        Assert.Equal(7.0, Sql(folder, "Store", "SELECT Stock FROM Products WHERE [No] = 4"))
    End Sub

    <Fact>
    Public Sub SavingTheSameDeliveryNoteAgainUpdatesItsRow()
        ' Only the DeliveryNotes table is created. Its PDFDeliveryNoteID is the primary key, so
        ' the second save of the same note must update the row rather than insert another.
        Period("CREATE TABLE DeliveryNotes (AutoID INTEGER, strDeliveryNoteNo VARCHAR(50), DeliveryNoteDate DATETIME, CustomerName VARCHAR(50), intCustomerNo INTEGER, PDFDeliveryNoteID VARCHAR(50) PRIMARY KEY, TotalNet DOUBLE, TotalGross DOUBLE, IssuedByCompUser VARCHAR(50), strMemoM VARCHAR(5), strMemoText VARCHAR(255), Invoiced VARCHAR(5))")
        settings.PDFLieferscheinPath = folder
        Sql(folder, "Store", "INSERT INTO DelNoteDetails (Quantity, PriceNet, TaxRate, TotalPriceNet, TotalPriceGross) VALUES (1, 5, 20, 5, 6)")
        main.strDNNumber = "0007"
        ' The transaction date is kept as a string in the # date literal form.
        main.strLieferscheinTransDate = "#1/2/2025#"
        main.prmCompanyName = "Miller Ltd"
        main.LSOfferteInvoicedYN = ""
        Show(form)
        Using Answer()
            For Each gross As Double In {6.0, 12.0}
                ' Each round sets the line's net one below its gross, first 5 and 6, then 11 and
                ' 12.
                Sql(folder, "Store", "UPDATE DelNoteDetails SET TotalPriceNet = " & gross - 1 & ", TotalPriceGross = " & gross)
                ' The editor's dataset is refilled so the report built next reads the changed
                ' totals.
                form.DelNoteDetailsTableAdapter.Fill(form.DataSet_Store_DelNoteDetails.DelNoteDetails)
                ' A new report each round, each saving under the same number, 0007.
                Dim report As New FormReportDeliveryNote()
                Show(report)
                report.ButtonPDF.PerformClick()
                report.Dispose()
            Next
        End Using
        Assert.Equal(1L, Period("SELECT COUNT(*) FROM DeliveryNotes"))
        ' The row holds the second save's gross of 12.
        Assert.Equal(12.0, Period("SELECT TotalGross FROM DeliveryNotes"))
    End Sub

    <Fact>
    Public Sub IssuingADeliveryNoteWritesItsPdfItsRowUnderTheFamilyNameAndItsLinesAndReducesTheStock()
        ' This test needs the full period database, since the note's row and lines are both
        ' written there.
        TestDatabase.NewPeriod(folder)
        settings.PDFLieferscheinPath = folder
        settings.LSReduceStockWhen = "1"
        Sql(folder, "Store", "INSERT INTO Products ([No], DisplayWarehouse, Stock, StockMin) VALUES (4, 1, 10, 2)")
        Sql(folder, "Store", "INSERT INTO DelNoteDetails (Quantity, ProductNo, Description, PriceNet, TaxRate, TotalPriceNet, TaxAmount, TotalPriceGross) VALUES (3, 4, 'Bolt', 5, 20, 15, 3, 18)")
        ' The logo is the own company's, also where another company's row comes first.
        Sql(folder, "Store", "INSERT INTO Company (AutoID, CompanyID, Logo1) VALUES (0, 9, 'other.png')")
        Sql(folder, "Store", "UPDATE Company SET Logo1 = 'own.png' WHERE CompanyID = 1")
        main.strDNNumber = "0008"
        main.strLieferscheinNumber = "0008"
        main.strLieferscheinTransDate = "#1/2/2025#"
        ' A private customer, named family name first (FirstNameFirst off): stored under the family name.
        settings.FirstNameFirst = False
        ' No company name, so the customer is named from the first and last names.
        main.prmCompanyName = ""
        main.prmFirstName = "Anna"
        main.prmLastName = "Berger"
        main.LSOfferteInvoicedYN = ""
        Show(form)
        Dim report As New FormReportDeliveryNote()
        Show(report)
        ' Yes answers the box raised while saving the PDF.
        Using Answer(DialogResult.Yes)
            report.ButtonPDF.PerformClick()
        End Using
        ' Printing the saved note (the print dialog cancelled) saves nothing and reduces nothing again.
        Using Answer(DialogResult.Cancel, DialogResult.Yes)
            report.ButtonPrintNote.PerformClick()
        End Using
        report.Dispose()
        ' The same id scheme as the PDF file: period database name + DatumPrefix + "_0008".
        Dim id As String = settings.SelectedInvoiceDBName & form.DatumPrefix & "_0008"
        Assert.True(File.Exists(Path.Combine(folder, id & ".pdf")))
        ' The logo parameter ends in the file's name after a backslash, which the PDF doubles.
        Assert.Contains("\\own.png)", File.ReadAllText(Path.Combine(folder, id & ".pdf")))
        ' 3 × 5 = 15 net + 3 tax = 18 gross, matching the line inserted above.
        Assert.Equal(18.0, Period("SELECT TotalGross FROM DeliveryNotes WHERE PDFDeliveryNoteID = '" & id & "'"))
        Assert.Equal("Berger", Period("SELECT CustomerName FROM DeliveryNotes WHERE PDFDeliveryNoteID = '" & id & "'"))
        Assert.Equal("Bolt", Period("SELECT Description FROM AllDelNoteDetails WHERE PDFDeliveryNoteID = '" & id & "'"))
        ' The main window's delivery-note count now shows the one saved note.
        Assert.Equal("1", main.LabelTotalLieferscheine.Text)
        ' Reduced once, 10 − 3 = 7, although the note was both saved and printed.
        Assert.Equal(7.0, Sql(folder, "Store", "SELECT Stock FROM Products WHERE [No] = 4"))
    End Sub

    <Fact>
    Public Sub ANoteWhoseLinesCannotBeStoredIsNotMarkedSavedAndReducesNoStock()
        TestDatabase.NewPeriod(folder)
        ' Every insert into AllDelNoteDetails is aborted, so the note's lines cannot be stored.
        Period("CREATE TRIGGER Locked BEFORE INSERT ON AllDelNoteDetails BEGIN SELECT RAISE(ABORT, 'locked'); END")
        settings.PDFLieferscheinPath = folder
        settings.LSReduceStockWhen = "1"
        Sql(folder, "Store", "INSERT INTO Products ([No], DisplayWarehouse, Stock, StockMin) VALUES (4, 1, 10, 2)")
        Sql(folder, "Store", "INSERT INTO DelNoteDetails (Quantity, ProductNo, Description) VALUES (3, 4, 'Bolt')")
        main.strLieferscheinTransDate = "#1/2/2025#"
        main.LSOfferteInvoicedYN = ""
        Show(form)
        Dim report As New FormReportDeliveryNote()
        Show(report)
        Using Answer(DialogResult.Yes, DialogResult.Yes)
            report.ButtonPDF.PerformClick()
        End Using
        ' LabelSaved stays hidden when the lines failed to store.
        Assert.False(report.LabelSaved.Visible)
        report.Dispose()
        ' The stock stays at 10 because the save failed.
        Assert.Equal(10.0, Sql(folder, "Store", "SELECT Stock FROM Products WHERE [No] = 4"))
    End Sub

    <Fact>
    Public Sub ALineWithoutAStockFlagAfterAReducedOneIsAskedAboutAsNotYetReduced()
        Sql(folder, "Store", "INSERT INTO Products ([No], DisplayWarehouse, Stock, StockMin) VALUES (4, 1, 10, 2)")
        ' The first line has StockReduced 1; the second has NULL, and it is this second line the
        ' test asks about.
        Sql(folder, "Store", "INSERT INTO DelNoteDetails (Quantity, ProductNo, Description, StockReduced) VALUES (3, 4, 'Bolt', 1), (2, 4, 'Nut', NULL)")
        Show(form)
        Dim texts As New List(Of String)
        Dim read As Action = Sub()
                                 ' The box text is read from Mono's MessageBoxForm by reflection
                                 ' on its non-public msgbox_text field.
                                 Dim box As Form = Application.OpenForms.Cast(Of Form)().First(Function(open) open.GetType().Name = "MessageBoxForm")
                                 texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                             End Sub
        ' read is passed along with the two No answers so the shown boxes' texts are collected
        ' into texts.
        Using Answer(read, DialogResult.No, DialogResult.No)
            ' The stock reduction is called directly, without closing the editor.
            form.LagerstandVerringern()
        End Using
        Dim rm As New Resources.ResourceManager("MyBusiness.WinFormStrings", GetType(FormWriteDeliveryNote).Assembly)
        ' The second text, the one for the NULL line, must hold the String115 wording.
        Assert.Contains(rm.GetString("String115"), texts(1))
    End Sub

    <Fact>
    Public Sub ASecondLineIsAddedBelowTheFirst()
        Show(form)
        form.ButtonNewEmptyLine.PerformClick()
        ' The first line's description is edited in the grid only. The second add has to save it
        ' to the Store.
        form.DelNoteDetailsDataGridView.Rows(0).Cells("ColumnDescription").Value = "Bolt"
        form.ButtonNewEmptyLine.PerformClick()
        Assert.Equal(2L, Sql(folder, "Store", "SELECT COUNT(*) FROM DelNoteDetails"))
        ' The first row by AutoID holds Bolt, so the edit reached the Store.
        Assert.Equal("Bolt", Sql(folder, "Store", "SELECT Description FROM DelNoteDetails ORDER BY AutoID LIMIT 1"))
    End Sub

    <Fact>
    Public Sub ATextWrittenIntoAnAddedLineIsSavedWithTheNextOne()
        Show(form)
        form.TabControlMain.SelectedTab = form.StandardText
        form.CheckBoxIntroduction.Checked = True
        Application.DoEvents()
        form.ButtonAddText1.PerformClick()
        ' The text is written only in the grid. The next add has to save it, as the second line's
        ' test does for descriptions.
        form.DataGridViewIntroduction.Rows(0).Cells("ColumnIntroduction").Value = "Delivered as agreed"
        form.ButtonAddText1.PerformClick()
        Assert.Equal(2L, Sql(folder, "Store", "SELECT COUNT(*) FROM DelNoteIntroduction"))
        ' The first introduction row by AutoID holds the written text.
        Assert.Equal("Delivered as agreed", Sql(folder, "Store", "SELECT Text1 FROM DelNoteIntroduction ORDER BY AutoID LIMIT 1"))
    End Sub

    <Fact>
    Public Sub AnOfferTurnedIntoADeliveryNoteBringsItsLinesWithTheirTotalsAndIsMarkedDelivered()
        TestDatabase.NewPeriod(folder)
        Period("INSERT INTO Offerte (PDFOffertID, strOffertNo, CustomerName, DelNoteYN) VALUES ('OF1', 'OF1', 'Miller Ltd', 'N')")
        ' The offer line has no totals: 2 × 10 = 20 net + 20% = 24 gross, which the editor must
        ' work out when it loads.
        Period("INSERT INTO AllOffertDetails (PDFOffertID, Quantity, ProductNo, Description, PriceNet, TaxRate) VALUES ('OF1', 2, 4, 'Bolt', 10, 20)")
        settings.PDFLieferscheinPath = folder
        ' With this value stock is not meant to drop on issuing; the test checks only the totals
        ' and the offer's mark.
        settings.LSReduceStockWhen = "2"
        main.OffertIntoLieferschein = True
        main.OffertIntoLSOffertID = "OF1"
        main.strDNNumber = "0009"
        main.strLieferscheinNumber = "0009"
        main.strLieferscheinTransDate = "#1/2/2025#"
        main.LSOfferteInvoicedYN = ""
        Show(form)
        ' The 24 is worked out when the editor loads, before any edit.
        Assert.Equal(24.0, CDbl(form.DelNoteDetailsDataGridView.Rows(0).Cells("ColumnTotalPriceGross").Value))
        Dim report As New FormReportDeliveryNote()
        Show(report)
        Using Answer()
            report.ButtonPDF.PerformClick()
        End Using
        report.Dispose()
        Assert.Equal(24.0, Period("SELECT TotalGross FROM DeliveryNotes"))
        ' DelNoteYN marks the offer as delivered.
        Assert.Equal("Y", Period("SELECT DelNoteYN FROM Offerte WHERE PDFOffertID = 'OF1'"))
    End Sub

    <Fact>
    Public Sub TheNumberDialogClosesWithTheEditorItOpenedAndFreesTheLock()
        Dim dialog As DialogNewDeliveryNumber = Global.MyBusiness.My.MyProject.Forms.DialogNewDeliveryNumber
        Dim title As String = Nothing
        Dim waited As Integer = 0
        ' On Shown the dialog's Yes button is clicked, which opens the editor while ShowDialog is
        ' still running.
        AddHandler dialog.Shown, Sub() dialog.ButtonYes.PerformClick()
        Dim result As DialogResult
        Using timer As New Timer With {.Interval = 100}
            ' The first tick that finds the editor visible records its title and closes it. Later
            ' ticks count up until the dialog has closed.
            AddHandler timer.Tick, Sub()
                                       Dim editor As FormWriteDeliveryNote = Global.MyBusiness.My.MyProject.Forms.FormWriteDeliveryNote
                                       If title Is Nothing Then
                                           If editor.Visible Then title = editor.Text : editor.Close()
                                       Else
                                           ' The user's Cancel, should the dialog have stayed open.
                                           waited += 1
                                           ' After 20 ticks of 100 ms each, Abort ends the wait,
                                           ' so the result check below fails instead of hanging.
                                           If waited = 20 Then dialog.DialogResult = DialogResult.Abort
                                       End If
                                   End Sub
            timer.Start()
            ' ShowDialog blocks here, and the timer keeps ticking inside its modal loop.
            result = dialog.ShowDialog()
        End Using
        dialog.Dispose()
        ' Cancel is expected: the dialog closed by itself with its editor, not through the timer's
        ' Abort.
        Assert.Equal(DialogResult.Cancel, result)
        ' The editor's title is the delivery-note number from the main window.
        Assert.Equal(main.prmLieferscheinNumber, title)
        ' Closing the editor clears the in-progress flag in Settings.
        Assert.Equal(0L, Sql(folder, "Store", "SELECT COUNT(*) FROM Settings WHERE SettingName = 'DeliveryNoteInProgress' AND WertBoolean = 1"))
    End Sub

End Class
