Imports System.Reflection

''' <summary>
''' The invoice settings dialog's handlers, driven as a user drives them, against a Store made from
''' src/Store.sql (its Company row: prefix IN, year on, separator "-", last number 0000, 4 digits;
''' four VAT rates). Message boxes and the colour dialog are answered from a Timer.
''' </summary>
Public Class DialogInvoiceSettingsTests
    Implements IDisposable

    Private ReadOnly folder As String = TestDatabase.NewStore()
    Private ReadOnly form As DialogInvoiceSettings
    Private ReadOnly main As FORM_MAIN = Global.MyBusiness.My.MyProject.Forms.FORM_MAIN

    Public Sub New()
        ' Both settings are made before the dialog is constructed, so they are in place when it is
        ' created and loads.
        main.OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
        ' English is selected, so the number's word comes from REPrefixEN, "Invoice" by default.
        Global.MyBusiness.My.MySettings.Default.Language = "en"
        Global.MyBusiness.My.MySettings.Default.GutschriftSchreiben = False
        form = New DialogInvoiceSettings()
        form.Show()
        ' Pumps the queued messages so the dialog's Load and first layout have run before a test
        ' touches its controls.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls this after each test. The guard covers a test that has already closed the
        ' dialog, for example through OK.
        If Not form.IsDisposed Then form.Dispose()
    End Sub

    Private Sub ShowTab(ByVal index As Integer)
        form.TabControl1.SelectedIndex = index
        ' Lets the newly selected tab create and bind its controls. The tests use tab 1 for the
        ' lock, 3 for numbering, 4 for payment and 5 for colours.
        Application.DoEvents()
    End Sub

    Private Shared Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        ' The method is looked up on Control, but Invoke dispatches to the control's own override,
        ' just as when the control receives the event.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Private Shared Sub PressEnter(ByVal box As Control)
        Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>A click on the check box at the left of a date picker.</summary>
    Private Shared Sub Tick(ByVal picker As DateTimePicker)
        ' X = 8 with Y at mid-height lands on the check box at the picker's left edge.
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 8, picker.Height \ 2, 0)
        Raise(picker, "OnMouseDown", e)
        Raise(picker, "OnMouseUp", e)
    End Sub

    <Fact>
    Public Sub TheNumberFieldsAreSavedAndThePreviewIsTheNumberTheNextInvoiceGets()
        ShowTab(3)
        form.INPrefixTextBox.Text = "RE"
        PressEnter(form.INPrefixTextBox)
        Tick(form.DateTimePickerMonth)
        form.IND2TextBox.Text = "/"
        PressEnter(form.IND2TextBox)
        Assert.Equal("RE", Sql(folder, "Store", "SELECT INPrefix FROM Company WHERE CompanyID = 1"))
        Assert.True(CBool(Sql(folder, "Store", "SELECT INMonthYN FROM Company WHERE CompanyID = 1")))
        Dim preview As String = form.LabelIN.Text
        ' The preview is the word, prefix RE, year, the store's "-", the month unpadded, the new
        ' "/", then 0000 + 1 padded to four digits. In March 2025 that gives "Invoice
        ' RE2025-3/0001".
        Assert.Equal("Invoice RE" & Today.Year & "-" & Today.Month & "/0001", preview)

        main.NextInvoiceNumber()
        main.INDate = Today
        ' The main window, set to today's date, must build exactly the number the preview
        ' promised.
        Assert.Equal(preview, main.getInvoiceNumber())
    End Sub

    <Fact>
    Public Sub ALastNumberThatIsNoWholeNumberIsRefusedAndTheSavedOneComesBack()
        ShowTab(3)
        form.INumberTextBox.Text = "12a"
        Using Answer(DialogResult.OK)
            PressEnter(form.INumberTextBox)
        End Using
        ' After the message box is answered, both the box and the store still hold the last saved
        ' value.
        Assert.Equal("0000", form.INumberTextBox.Text)
        Assert.Equal("0000", Sql(folder, "Store", "SELECT INumber FROM Company WHERE CompanyID = 1"))
    End Sub

    <Fact>
    Public Sub MoreDigitsPadTheLastNumberAndResetSetsItBackToZero()
        ShowTab(3)
        form.INumberTextBox.Text = "41"
        PressEnter(form.INumberTextBox)
        form.INDigitsNumericUpDown.Value = 6
        ' Raising the digits to 6 repads the saved 41, and the preview shows the next number, 42,
        ' after the store's "-" separator.
        Assert.Equal("000041", Sql(folder, "Store", "SELECT INumber FROM Company WHERE CompanyID = 1"))
        Assert.EndsWith("-000042", form.LabelIN.Text)
        Using Answer(DialogResult.Yes)
            form.ButtonReset.PerformClick()
        End Using
        ' Reset writes zero at the current width of six digits.
        Assert.Equal("000000", Sql(folder, "Store", "SELECT INumber FROM Company WHERE CompanyID = 1"))
    End Sub

    <Fact>
    Public Sub TheWordOfTheNumberGoesIntoTheSettingThatTheNumberIsBuiltFrom()
        ShowTab(3)
        form.INInvoiceTextBox.Text = "Bill"
        PressEnter(form.INInvoiceTextBox)
        Assert.Equal("Bill", Global.MyBusiness.My.MySettings.Default.REPrefixEN)
        ' The word and the store prefix IN are joined by a space.
        Assert.StartsWith("Bill IN", main.getInvoiceNumber())
        ' Restored for the tests that expect "Invoice".
        Global.MyBusiness.My.MySettings.Default.REPrefixEN = "Invoice"
    End Sub

    <Fact>
    Public Sub AFifthTaxRateIsAddedWithAWarningAndDeletedAfterAsking()
        Using Answer(DialogResult.OK)
            form.ButtonAdd.PerformClick()
        End Using
        ' The store starts with four rates, so the added row makes five.
        Assert.Equal(5L, Sql(folder, "Store", "SELECT COUNT(*) FROM VAT"))
        form.VATDataGridView.CurrentCell.Value = 5
        form.VATBindingNavigatorSaveItem.PerformClick()
        ' The newest row, highest AutoID, is the one that was just added.
        Assert.Equal(5.0, CDbl(Sql(folder, "Store", "SELECT VATPercent FROM VAT ORDER BY AutoID DESC LIMIT 1")))
        Using Answer(DialogResult.Yes)
            form.ButtonDelete.PerformClick()
        End Using
        Assert.Equal(0L, Sql(folder, "Store", "SELECT COUNT(*) FROM VAT WHERE VATPercent = 5"))
    End Sub

    <Fact>
    Public Sub AnAddedPaymentMethodAndTheCashTextAreSavedByOK()
        ShowTab(4)
        form.ButtonAddMethod.PerformClick()
        form.PayMethodsDataGridView1.CurrentCell.Value = "Bank transfer"
        form.TextBoxCashPaymentText.Text = "Paid in cash"
        ' OK is the only save here: the method goes to the PayMethods table and the text to the
        ' CashPaymentTextEN setting.
        form.OK_Button.PerformClick()
        Assert.Equal("Bank transfer", Sql(folder, "Store", "SELECT MethodL1 FROM PayMethods"))
        Assert.Equal("Paid in cash", Global.MyBusiness.My.MySettings.Default.CashPaymentTextEN)
        Global.MyBusiness.My.MySettings.Default.CashPaymentTextEN = "Cash payment"
    End Sub

    <Fact>
    Public Sub TheColourChosenForPaidInvoicesIsKept()
        ' Kept so the setting can be put back at the end.
        Dim kept As Color = Global.MyBusiness.My.MySettings.Default.ColorPaid
        ShowTab(5)
        ' Mono's colour dialog gives the colour of the panel that a click on a colour sets.
        Dim chosen As Panel = DirectCast(GetType(ColorDialog).GetField("selectedColorPanel", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form.ColorDialog1), Panel)
        ' The action sets the panel before OK is pressed, so the dialog returns Navy.
        Using Answer(Sub() chosen.BackColor = Color.Navy, DialogResult.OK)
            form.ButtonPaid.PerformClick()
        End Using
        ' Compared as ARGB because Color equality also compares whether a colour is a named known
        ' colour.
        Assert.Equal(Color.Navy.ToArgb, Global.MyBusiness.My.MySettings.Default.ColorPaid.ToArgb)
        Assert.Equal(Color.Navy.ToArgb, form.Panel1.BackColor.ToArgb)
        Global.MyBusiness.My.MySettings.Default.ColorPaid = kept
    End Sub

    <Fact>
    Public Sub ReleaseFreesTheInvoiceLock()
        ' Marks the invoice lock as taken.
        Sql(folder, "Store", "UPDATE Settings SET WertTextA = 'me', WertBoolean = 1 WHERE SettingName = 'InvoiceInProgress'")
        ShowTab(1)
        Using Answer(DialogResult.OK)
            form.ButtonRelease.PerformClick()
        End Using
        ' No row may still hold the lock after Release is confirmed.
        Assert.Equal(0L, Sql(folder, "Store", "SELECT COUNT(*) FROM Settings WHERE SettingName = 'InvoiceInProgress' AND WertBoolean = 1"))
    End Sub

    <Fact>
    Public Sub ANewPeriodDatabaseOpensTheDialogOnTheNumberTab()
        Dim database As DialogInvoicesDatabase = Global.MyBusiness.My.MyProject.Forms.DialogInvoicesDatabase
        database.DialogInvoiceSettingsTab = 3
        Using Answer(DialogResult.OK)
            database.Show()
        End Using
        Using second As New DialogInvoiceSettings()
            second.Show()
            ' The tab index set on the database dialog is the one that a settings dialog created
            ' afterwards opens on.
            Assert.Equal(3, second.TabControl1.SelectedIndex)
        End Using
        ' Disposing the default instance makes My.Forms build a fresh one the next time it is
        ' used.
        database.Dispose()
    End Sub

End Class
