''' <summary>
''' The delivery-note and offer number systems set in their settings dialogs, against a Store made
''' from src/Store.sql: what the dialog saves is what FORM_MAIN numbers the next document with.
''' </summary>
Public Class NumberSystemTests

    Private ReadOnly folder As String = TestDatabase.NewStore()
    ''' <summary>
    ''' This is the My.Forms default instance, reused by every test, so its connection string is
    ''' reset in each constructor rather than left from an earlier test.
    ''' </summary>
    Private ReadOnly main As FORM_MAIN = Global.MyBusiness.My.MyProject.Forms.FORM_MAIN

    Public Sub New()
        ' getConnStore is read only after NewStore has set DBPath, so FORM_MAIN reads and writes
        ' the same Store that the Sql checks open.
        main.OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
        ' The English setting makes the preview and FORM_MAIN use the word from TextBoxWordEN,
        ' such as "Note" or "Quote", as the expected strings assume.
        Global.MyBusiness.My.MySettings.Default.Language = "en"
    End Sub

    ''' <summary>Shows the dialog, lets the action fill it in and returns how it closed.</summary>
    Private Function Run(ByVal dialog As Form, ByVal action As Action) As DialogResult
        ' The action runs on Shown, inside the modal loop, so its PerformClick on OK or Cancel
        ' closes the dialog and lets ShowDialog return; without it ShowDialog would block.
        AddHandler dialog.Shown, Sub() action()
        Return dialog.ShowDialog()
    End Function

    <Fact>
    Public Sub TheDeliveryNoteNumberSystemSavedIsTheNumberTheNextNoteGets()
        ' Worked example: word "Note", prefix "LS", the month with no year, "/" and last number 41
        ' padded to 5 digits are saved as "00041". The next note gets 42, so both the preview and
        ' FORM_MAIN give "Note LS-<month>/00042".
        Dim dialog As New DialogLieferscheinSettings
        Dim preview As String = Nothing
        Dim result As DialogResult = Run(dialog, Sub()
                                                     dialog.TextBoxWordEN.Text = "Note"
                                                     dialog.DNPrefixTextBox.Text = "LS"
                                                     dialog.CheckBoxYear.Checked = False
                                                     dialog.CheckBoxMonth.Checked = True
                                                     dialog.DND2TextBox.Text = "/"
                                                     dialog.DNNumberTextBox.Text = "41"
                                                     dialog.DNDigitsNumericUpDown.Value = 5
                                                     dialog.CheckBoxWeight.Checked = True
                                                     preview = dialog.LabelPreview.Text
                                                     dialog.OK_Button.PerformClick()
                                                 End Sub)
        Assert.Equal(DialogResult.OK, result)
        Assert.Equal("00041", Sql(folder, "Store", "SELECT DNNumber FROM DelNoteCompany WHERE CompanyID = 1"))
        ' The weight checkbox goes to My.Settings, not to DelNoteCompany.
        Assert.True(Global.MyBusiness.My.MySettings.Default.LSWeightVisible)
        ' FORM_MAIN must advance its counter from the saved value before getDeliveryNoteNumber can
        ' return the next note's number.
        main.NextLieferscheinNumber()
        Assert.Equal("Note LS-" & Today.Month & "/00042", preview)
        Assert.Equal(preview, main.getDeliveryNoteNumber())
    End Sub

    <Fact>
    Public Sub TheOfferNumberSystemSavedIsTheNumberTheNextOfferGets()
        Dim dialog As New DialogOffertSettings
        Dim preview As String = Nothing
        ' No prefix is set here, so the "OF" and the year in the expected string come from the
        ' dialog's starting values. An empty last number with 2 digits is saved as "00", so the
        ' next offer ends in "01", written straight after the day.
        Dim result As DialogResult = Run(dialog, Sub()
                                                     dialog.TextBoxWordEN.Text = "Quote"
                                                     dialog.CheckBoxDay.Checked = True
                                                     dialog.OFNumberTextBox.Text = ""
                                                     dialog.OFDigitsNumericUpDown.Value = 2
                                                     preview = dialog.LabelPreview.Text
                                                     dialog.OK_Button.PerformClick()
                                                 End Sub)
        Assert.Equal(DialogResult.OK, result)
        Assert.Equal("00", Sql(folder, "Store", "SELECT OFNumber FROM OffertCompany WHERE CompanyID = 1"))
        main.NextOffertNumber()
        Assert.Equal("Quote OF" & Today.Year & "-" & Today.Day & "01", preview)
        Assert.Equal(preview, main.getOffertNumber())
    End Sub

    <Fact>
    Public Sub ALastNumberThatIsNoWholeNumberIsRefusedAndNothingIsSaved()
        Dim dialog As New DialogLieferscheinSettings
        ' Typing "4a" makes OK raise a message box. The timer answers it with OK so that
        ' PerformClick returns and the action can go on.
        Dim answered As Timer = Answer(DialogResult.OK)
        Dim stillOpen As Boolean
        Dim result As DialogResult = Run(dialog, Sub()
                                                     dialog.DNPrefixTextBox.Text = "XX"
                                                     dialog.DNNumberTextBox.Text = "4a"
                                                     dialog.OK_Button.PerformClick()
                                                     ' Visible is still True after OK, which shows the
                                                     ' click was refused and the dialog did not close.
                                                     stillOpen = dialog.Visible
                                                     dialog.Cancel_Button.PerformClick()
                                                 End Sub)
        ' The timer is stopped so it cannot answer boxes opened by later tests.
        answered.Stop()
        Assert.True(stillOpen)
        Assert.Equal(DialogResult.Cancel, result)
        ' The "XX" typed above was not written: prefix and counter still hold the Store.sql
        ' values.
        Assert.Equal("DN", Sql(folder, "Store", "SELECT DNPrefix FROM DelNoteCompany WHERE CompanyID = 1"))
        Assert.Equal("0000", Sql(folder, "Store", "SELECT DNNumber FROM DelNoteCompany WHERE CompanyID = 1"))
    End Sub

End Class
