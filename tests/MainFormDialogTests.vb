Imports System.IO
Imports Microsoft.Win32
Imports MyBusiness.My

''' <summary>
''' The main form's backup and compaction, the licence and start-up password dialogs, the memo,
''' address and company data dialogs, each through the program's own forms.
''' </summary>
Public Class MainFormDialogTests

    ''' <summary>Runs the action from a timer, once the dialog that the test opens next is up.</summary>
    Private Shared Sub Later(ByVal action As Action)
        ' The timer stops on its first tick, so the action runs once. The 200 ms interval lets the
        ' caller open its dialog first; the tick then runs inside that dialog's modal loop.
        Dim timer As New Timer() With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Closes the message box that the program shows next.</summary>
    Private Shared Sub CloseMessageBoxLater()
        Later(Sub()
                  ' Only the first open form whose type name contains MessageBox is closed, one
                  ' box per call.
                  For Each form As Form In Application.OpenForms
                      If form.GetType().Name.Contains("MessageBox") Then
                          form.Close()
                          Exit For
                      End If
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub BackUpCopiesStoreAndThePeriodDatabaseAndAddsADatedCopyWhenAsked()
        Dim folder As String = TestDatabase.NewStore()
        ' A copy of the store serves as the period database Business2024.
        File.Copy(Path.Combine(folder, "Store.mdb"), Path.Combine(folder, "Business2024.mdb"))
        MySettings.Default.SelectedInvoiceDBName = "Business2024"
        MySettings.Default.BackupFolder = Path.Combine(folder, "Backup")
        ' The first BackUp and BackUpInvoiceList run without the added copy. The second BackUp
        ' runs with AddBackup on, which leaves a second Store*.mdb beside Store.mdb.
        MySettings.Default.AddBackup = False
        Dim main As New FORM_MAIN()
        main.BackUp()
        main.BackUpInvoiceList()
        MySettings.Default.AddBackup = True
        main.BackUp()
        Assert.True(File.Exists(Path.Combine(folder, "Backup", "Store.mdb")))
        Assert.True(File.Exists(Path.Combine(folder, "Backup", "Business2024.mdb")))
        Assert.Equal(2, Directory.GetFiles(Path.Combine(folder, "Backup"), "Store*.mdb").Length)
        ' AddBackup is shared across tests, so it is turned off again.
        MySettings.Default.AddBackup = False
    End Sub

    <Fact>
    Public Sub RepairAndCompactLeavesBothDatabasesInPlaceAndReadable()
        Dim folder As String = TestDatabase.NewStore()
        File.Copy(Path.Combine(folder, "Store.mdb"), Path.Combine(folder, "Business2024.mdb"))
        MySettings.Default.SelectedInvoiceDBName = "Business2024"
        ' Call is needed to invoke a method on a New expression as a statement.
        Call New FORM_MAIN().RepairAndCompact()
        ' Exactly two files in the folder shows that compaction left both databases under their
        ' names and no extra files.
        Assert.Equal(2, Directory.GetFiles(folder).Length)
        ' The compacted store still opens and its Company table still has rows.
        Using connection As Data.Common.DbConnection = TestDatabase.OpenStore()
            Using command As Data.Common.DbCommand = connection.CreateCommand()
                command.CommandText = "SELECT COUNT(*) FROM Company"
                Assert.True(CInt(command.ExecuteScalar()) > 0)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AKeyThatDoesNotFitLeavesTheProgramUnlicensed()
        Dim dialog As DialogLicense = MyProject.Forms.DialogLicense
        dialog.TextBoxCompany.Text = "Test Company"
        dialog.TextBoxKey1.Text = "AAAA"
        dialog.TextBoxKey2.Text = "BBBB"
        dialog.TextBoxKey3.Text = "CCCC"
        dialog.TextBoxKey4.Text = "DDDD"
        ' OK shows a message box for a key that does not fit; closing it lets PerformClick return.
        CloseMessageBoxLater()
        dialog.OK_Button.PerformClick()
        Assert.Null(ModuleLicense.LicensedVersion)
        ' The ?. returns Nothing when the key is absent, so the assert covers both a missing key
        ' and a missing value.
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\BeltaVik\BusinessManager")?.GetValue("Seca"))
        dialog.Dispose()
    End Sub

    ''' <summary>Stores the password as the code stores its SecurityBM values, shows the login with it typed.</summary>
    Private Shared Function Login(ByVal typed As String) As DialogResult
        ' The password is stored encrypted under the current user's name, as ModuleLicense.Encrypt
        ' produces it.
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Pelnorix\SecurityBM")
        key.SetValue(MyProject.User.Name, ModuleLicense.Encrypt("s3cret"))
        Try
            ' The action runs once the login dialog is up. It first schedules the closing of the
            ' message box a wrong password brings up, then types the password and clicks OK.
            Later(Sub()
                      CloseMessageBoxLater()
                      MyProject.Forms.LoginFormStart.TextBoxPassword.Text = typed
                      MyProject.Forms.LoginFormStart.OK_Button.PerformClick()
                  End Sub)
            ' ShowDialog's result is OK for the stored password and Cancel for a wrong one, as the
            ' two tests below assert.
            Return MyProject.Forms.LoginFormStart.ShowDialog()
        Finally
            ' Removing the value and disposing the default login form leaves no password behind
            ' and makes the next call build a new dialog.
            key.DeleteValue(MyProject.User.Name)
            MyProject.Forms.LoginFormStart.Dispose()
        End Try
    End Function

    <Fact>
    Public Sub TheStoredStartUpPasswordLetsTheProgramGoOn()
        Assert.Equal(DialogResult.OK, Login("s3cret"))
    End Sub

    <Fact>
    Public Sub AWrongStartUpPasswordDoesNot()
        Assert.Equal(DialogResult.Cancel, Login("guess"))
    End Sub

    <Fact>
    Public Sub TheMemoWrittenInTheDialogGoesToTheInvoice()
        ' The memo is set on the invoice editor's default instance before the dialog opens, and
        ' the dialog shows it.
        MyProject.Forms.FormWriteInvoice.InvoiceMemoText = "first"
        Later(Sub()
                  Assert.Equal("first", MyProject.Forms.DialogInvoiceMemo.RichTextBox1.Text)
                  MyProject.Forms.DialogInvoiceMemo.RichTextBox1.Text = "Deliver to the back door"
                  MyProject.Forms.DialogInvoiceMemo.OK_Button.PerformClick()
              End Sub)
        MyProject.Forms.DialogInvoiceMemo.ShowDialog()
        Assert.Equal("Deliver to the back door", MyProject.Forms.FormWriteInvoice.InvoiceMemoText)
        ' Disposing the default editor makes a later access build a new one.
        MyProject.Forms.FormWriteInvoice.Dispose()
    End Sub

    <Fact>
    Public Sub AddressSettingsAreWrittenByOKAndNotByCancel()
        MySettings.Default.FirstNameFirst = False
        ' Cancel runs first, so the OK pass starts from an unchanged False. clicked is copied per
        ' pass for the lambda.
        For Each button As String In {"Cancel", "OK"}
            Dim clicked As String = button
            Later(Sub()
                      MyProject.Forms.DialogAddressSettings.CheckBoxFirstNameFirst.Checked = True
                      If clicked = "OK" Then MyProject.Forms.DialogAddressSettings.OK_Button.PerformClick() Else MyProject.Forms.DialogAddressSettings.Cancel_Button.PerformClick()
                  End Sub)
            MyProject.Forms.DialogAddressSettings.ShowDialog()
            ' The dialog is disposed after each pass, so the next pass gets a new one that reads
            ' the current settings.
            MyProject.Forms.DialogAddressSettings.Dispose()
            Assert.Equal(clicked = "OK", MySettings.Default.FirstNameFirst)
        Next
        ' FirstNameFirst is shared, so it is reset to False.
        MySettings.Default.FirstNameFirst = False
    End Sub

    <Fact>
    Public Sub TheSenderEditedInCompanyDataIsSavedToTheCompanyRow()
        ' Only the new store matters here; the folder is not needed.
        TestDatabase.NewStore()
        Dim dialog As DialogCompanyData = MyProject.Forms.DialogCompanyData
        dialog.Show()
        dialog.TabControl1.SelectedIndex = 1
        dialog.TextBoxSender.Text = "Test Ltd, 1 High Street"
        dialog.OK_Button.PerformClick()
        Using connection As Data.Common.DbConnection = TestDatabase.OpenStore()
            Using command As Data.Common.DbCommand = connection.CreateCommand()
                ' Reads the row of the company numbered MyCompanyNo, the row the dialog saved to.
                command.CommandText = "SELECT Sender FROM Company WHERE CompanyID = " & MySettings.Default.MyCompanyNo
                Assert.Equal("Test Ltd, 1 High Street", command.ExecuteScalar())
            End Using
        End Using
    End Sub

End Class
