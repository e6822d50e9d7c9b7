Imports System.IO

''' <summary>
''' The offer editor's handlers that had no code (navigator save, payment, grid), the terms its
''' report prints, and the offer number dialog, against a Store made from src/Store.sql.
''' </summary>
Public Class FormWriteOffertTests
    Implements IDisposable

    ''' <summary>
    ''' One folder per test instance, as xUnit builds one instance per Fact.
    ''' </summary>
    Private ReadOnly folder As String = TestDatabase.NewStore()
    ''' <summary>
    ''' Unlike the invoice tests, this is the My.Forms default instance, the same one the offer
    ''' number dialog opens in the number-dialog test.
    ''' </summary>
    Private ReadOnly form As FormWriteOffert = Global.MyBusiness.My.MyProject.Forms.FormWriteOffert
    Private ReadOnly main As FORM_MAIN = Global.MyBusiness.My.MyProject.Forms.FORM_MAIN

    Public Sub New()
        main.OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
        ' A shared setting, reset so that no test starts with the deadline box checked.
        Global.MyBusiness.My.MySettings.Default.CheckBoxDeadline = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing disposes the default editor, so the next test's field gets a new one.
        Global.MyBusiness.My.MyProject.Forms.FormWriteOffert = Nothing
    End Sub

    ''' <summary>
    ''' Runs SQL against the period database named by SelectedInvoiceDBName, where Offerte and
    ''' AllOffertDetails are read, rather than against Store.
    ''' </summary>
    Private Function Period(ByVal text As String) As Object
        Return Sql(folder, Global.MyBusiness.My.MySettings.Default.SelectedInvoiceDBName, text)
    End Function

    Private Sub Show()
        form.Show()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ThePaymentMethodAndItsDueDateAreThoseTheReportPrints()
        ' The one method inserted here yields two list entries: the asserts select index 1 and
        ' expect the report to print this method.
        Sql(folder, "Store", "INSERT INTO PayMethods (MethodL1) VALUES ('Bank transfer')")
        main.prmOffertDate = #3/1/2025#
        Show()
        Assert.Equal(2, form.ListBoxPayment.Items.Count)
        ' Pay days stay disabled until the second entry is chosen.
        Assert.False(form.PayDaysNumericUpDown.Enabled)
        form.ListBoxPayment.SelectedIndex = 1
        Assert.True(form.PayDaysNumericUpDown.Enabled)
        form.PayDaysNumericUpDown.Value = 10
        ' The due date is the offer date plus the 10 pay days.
        Assert.Equal(#3/11/2025#, main.prmDueDate)
        ' Showing the report form is what sets prmTermsOfPayment from the chosen method; the form
        ' is disposed straight after.
        Dim report As New FormReportOffert()
        report.Show()
        Application.DoEvents()
        report.Dispose()
        Assert.Equal("Bank transfer", main.prmTermsOfPayment)
    End Sub

    <Fact>
    Public Sub TheNavigatorSaveWritesTheEditedLine()
        Sql(folder, "Store", "INSERT INTO OffertDetails (Quantity, PriceNet) VALUES (1, 5)")
        Show()
        form.OffertDetailsDataGridView.Rows(0).Cells("Quantity").Value = 4
        ' The navigator's save item writes the grid edit to the store: quantity 1 becomes 4.
        form.OffertDetailsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(4.0, Sql(folder, "Store", "SELECT Quantity FROM OffertDetails"))
    End Sub

    <Fact>
    Public Sub TheNumberDialogOpensTheEditorUnderTheNewNumberAndClosingReleasesTheLock()
        ' The number dialog is the default instance, and so is the editor it opens.
        Dim dialog As DialogNewOffertNumber = Global.MyBusiness.My.MyProject.Forms.DialogNewOffertNumber
        dialog.Show()
        Application.DoEvents()
        ' title stays Nothing until the editor is seen, so the Tick handler acts only once.
        Dim title As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' The test relies on the Yes click not returning while the
                                       ' editor is open. If it returned sooner, the timer would be
                                       ' disposed before it ticked.
                                       If title Is Nothing AndAlso Global.MyBusiness.My.MyProject.Forms.FormWriteOffert.Visible Then
                                           title = Global.MyBusiness.My.MyProject.Forms.FormWriteOffert.Text
                                           Global.MyBusiness.My.MyProject.Forms.FormWriteOffert.Close()
                                       End If
                                   End Sub
            timer.Start()
            dialog.ButtonYes.PerformClick()
        End Using
        ' The editor's caption is the new offer number that the dialog left in prmOffertNumber.
        Assert.Equal(main.prmOffertNumber, title)
        Assert.False(dialog.Visible)
        ' Closing the editor leaves no OffertInProgress row with WertBoolean 1.
        Assert.Equal(0L, Sql(folder, "Store", "SELECT COUNT(*) FROM Settings WHERE SettingName = 'OffertInProgress' AND WertBoolean = 1"))
    End Sub

    <Fact>
    Public Sub IssuingAnOfferWritesItsPdfItsRowUnderTheFamilyNameAndItsLines()
        ' Makes the period database that Period and the issue step write to.
        TestDatabase.NewPeriod(folder)
        Global.MyBusiness.My.MySettings.Default.PDFOffertPath = folder
        ' Worked numbers: 2 × 10 = 20 net, 20 % tax gives 4, and 20 + 4 = 24 gross, the total
        ' checked in Offerte.
        Sql(folder, "Store", "INSERT INTO OffertDetails (Quantity, Description, PriceNet, TaxRate, TotalPriceNet, TaxAmount, TotalPriceGross) VALUES (2, 'Bolt', 10, 20, 20, 4, 24)")
        ' The logo is the own company's, also where another company's row comes first.
        Sql(folder, "Store", "INSERT INTO Company (AutoID, CompanyID, Logo1) VALUES (0, 9, 'other.png')")
        ' Own company row, CompanyID 1.
        Sql(folder, "Store", "UPDATE Company SET Logo1 = 'own.png' WHERE CompanyID = 1")
        main.strOFNumber = "0005"
        main.strOffertNumber = "0005"
        ' The transaction date is a string in the #…# date-literal form, while prmOffertDate holds
        ' the Date itself.
        main.strOffertTransDate = "#3/1/2025#"
        main.prmOffertDate = #3/1/2025#
        ' A private customer, named family name first (FirstNameFirst off): stored under the family name.
        Global.MyBusiness.My.MySettings.Default.FirstNameFirst = False
        ' An empty company name makes the customer private.
        main.prmCompanyName = ""
        main.prmFirstName = "Anna"
        main.prmLastName = "Berger"
        Show()
        Dim report As New FormReportOffert()
        report.Show()
        Application.DoEvents()
        ' Answer is held open around the save click, whose message box it answers.
        Using Answer()
            report.ButtonSave.PerformClick()
        End Using
        report.Dispose()
        ' The offer's ID is the period database name, the editor's DatumPrefix and "_0005"; the
        ' PDF file carries that ID as its name.
        Dim id As String = Global.MyBusiness.My.MySettings.Default.SelectedInvoiceDBName & form.DatumPrefix & "_0005"
        Assert.True(File.Exists(Path.Combine(folder, id & ".pdf")))
        ' The logo parameter ends in the file's name after a backslash, which the PDF doubles.
        Assert.Contains("\\own.png)", File.ReadAllText(Path.Combine(folder, id & ".pdf")))
        Assert.Equal(24.0, Period("SELECT OffertTotalGross FROM Offerte WHERE PDFOffertID = '" & id & "'"))
        Assert.Equal("Berger", Period("SELECT CustomerName FROM Offerte WHERE PDFOffertID = '" & id & "'"))
        Assert.Equal("Bolt", Period("SELECT Description FROM AllOffertDetails WHERE PDFOffertID = '" & id & "'"))
        ' The main window's offer count shows the one issued offer.
        Assert.Equal("1", main.LabelTotalOfferte.Text)
    End Sub

    <Fact>
    Public Sub AnOfferWhoseLinesCannotBeStoredIsNotMarkedSaved()
        TestDatabase.NewPeriod(folder)
        ' The trigger aborts every insert into AllOffertDetails, so storing the offer's lines
        ' fails.
        Period("CREATE TRIGGER Locked BEFORE INSERT ON AllOffertDetails BEGIN SELECT RAISE(ABORT, 'locked'); END")
        Global.MyBusiness.My.MySettings.Default.PDFOffertPath = folder
        Sql(folder, "Store", "INSERT INTO OffertDetails (Quantity, Description) VALUES (2, 'Bolt')")
        main.strOffertTransDate = "#3/1/2025#"
        Show()
        Dim report As New FormReportOffert()
        report.Show()
        Application.DoEvents()
        Using Answer()
            report.ButtonSave.PerformClick()
        End Using
        ' LabelSaved stays hidden when the lines could not be stored.
        Assert.False(report.LabelSaved.Visible)
        report.Dispose()
    End Sub

    <Fact>
    Public Sub AnIntroductionTextThatCannotBeSavedIsReported()
        ' Every insert into OffertIntroduction in Store is aborted.
        Sql(folder, "Store", "CREATE TRIGGER Locked BEFORE INSERT ON OffertIntroduction BEGIN SELECT RAISE(ABORT, 'locked'); END")
        Show()
        form.TabControlOffert.SelectedTab = form.StandardText
        form.CheckBoxText1.Checked = True
        Application.DoEvents()
        Dim reported As Boolean = False
        ' The action given to Answer sets reported, so the assert holds only if a message box came
        ' up during the click.
        Using Answer(Sub() reported = True)
            form.ButtonAdd1.PerformClick()
        End Using
        Assert.True(reported)
    End Sub

End Class
