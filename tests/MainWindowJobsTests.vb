Imports System.IO
Imports MyBusiness.My

''' <summary>
''' The main window's jobs as a user runs them: the period database chosen and created, the
''' folders, the backup on close, the Internet link, the external programs, signing, the showcase,
''' the language and the colours. Programs are the stand-ins of stubs/bin, seen in their log.
''' </summary>
Public Class MainWindowJobsTests

    ''' <summary>stubs/bin of this checkout, beside tests/bin/(configuration)/net48.</summary>
    Private Shared ReadOnly StandInFolder As String = Path.GetFullPath(Path.Combine(
        Path.GetDirectoryName(GetType(MainWindowJobsTests).Assembly.Location), "..", "..", "..", "..", "stubs", "bin"))

    ''' <summary>Puts the stand-ins first on PATH, lets them log into a new folder and returns the log.</summary>
    Private Shared Function StandInLog() As String
        ' Every call puts the folder in front of PATH again, and the change lasts for the rest of
        ' the test process.
        Environment.SetEnvironmentVariable("PATH", StandInFolder & ":" & Environment.GetEnvironmentVariable("PATH"))
        ' The log goes into a new store folder, so each test reads only what its own run logged.
        Dim log As String = Path.Combine(TestDatabase.NewStore(), "programs.log")
        ' The programs write their log to the file named in MYBUSINESS_LOG.
        Environment.SetEnvironmentVariable("MYBUSINESS_LOG", log)
        Return log
    End Function

    ''' <summary>Lets the window run until the condition holds, for at most ten seconds.</summary>
    Private Shared Function Waited(ByVal condition As Func(Of Boolean)) As Boolean
        ' DoEvents runs the window's timers and events between checks, every 50 ms, until the
        ' condition holds or ten seconds have passed.
        Dim until As Date = Now.AddSeconds(10)
        Do Until condition() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        ' The condition is checked once more after the loop, so a wait that ends exactly at the
        ' deadline still reports a true condition.
        Return condition()
    End Function

    Private Shared Function Logged(ByVal log As String, ByVal line As String) As Boolean
        ' The log may not exist yet while a program is still starting, so the file's existence is
        ' checked before it is read.
        Return Waited(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains(line))
    End Function

    ''' <summary>Clicks the item and returns the name of the modal dialog it showed, which is closed.</summary>
    Private Shared Function Opened(ByVal item As ToolStripItem) As String
        Dim shown As String = ""
        ' The timer ticks inside the modal loop of the dialog the click opens. It records the
        ' first modal form's type name and closes it by setting DialogResult to Cancel.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal Then
                                           shown = open.GetType().Name
                                           open.DialogResult = DialogResult.Cancel
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        item.PerformClick()
        ' The click only returns once the dialog has closed, so the timer is disposed afterwards.
        ' shown stays "" when the click opened no modal form.
        timer.Dispose()
        Return shown
    End Function

    ''' <summary>A main window shown as at the program's start, message boxes of its start closed.</summary>
    Private Shared Function ShownMain() As FORM_MAIN
        Dim main As New FORM_MAIN()
        ' Message boxes shown while Load runs inside Show are modal, so the timer closes them for
        ' Show to return; it is disposed once Show is back.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.GetType().Name.Contains("MessageBox") Then open.Close() : Exit For
                                   Next
                               End Sub
        timer.Start()
        main.Show()
        timer.Dispose()
        Return main
    End Function

    Private Shared Sub Click(ByVal control As Control)
        ' PictureBox has no PerformClick, so the protected Control.OnClick is invoked through
        ' reflection to raise Click as a user click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub TheChosenPeriodDatabaseIsNamedInTheMainWindow()
        Dim folder As String = TestDatabase.NewStore()
        ' Two copies of the store: the selected period database and the one chosen in the dialog.
        File.Copy(Path.Combine(folder, "Store.mdb"), Path.Combine(folder, "Business20XX.mdb"))
        File.Copy(Path.Combine(folder, "Store.mdb"), Path.Combine(folder, "Business2024.mdb"))
        MySettings.Default.SelectedInvoiceDBName = "Business20XX"
        Dim main As FORM_MAIN = ShownMain()
        Dim dialog As DialogInvoicesDatabase = MyProject.Forms.DialogInvoicesDatabase
        dialog.Show()
        For Each item As ListViewItem In dialog.ListView1.Items
            ' Only the item whose trimmed text is Business2024 is selected; every other item is
            ' deselected.
            item.Selected = item.Text.Trim() = "Business2024"
        Next
        dialog.ButtonSelect.PerformClick()
        ' LinkLabelDB shows the newly chosen database name.
        Assert.Equal("Business2024", main.LinkLabelDB.Text)
        main.Close()
    End Sub

    ''' <summary>
    ''' The year chosen names the new database, which gets the period tables; the invoice numbers
    ''' offered next open on their own tab.
    ''' </summary>
    <Fact>
    Public Sub ANewYearsDatabaseIsCreatedWithItsTables()
        Dim folder As String = TestDatabase.NewStore()
        File.Copy(Path.Combine(folder, "Store.mdb"), Path.Combine(folder, "Business20XX.mdb"))
        MySettings.Default.SelectedInvoiceDBName = "Business20XX"
        Dim dialog As DialogInvoicesDatabase = MyProject.Forms.DialogInvoicesDatabase
        dialog.Show()
        ' The second tab creates a new database; the chosen year names it Business2031, which the
        ' last assert queries.
        dialog.TabControlInvoiceDatabase.SelectedIndex = 1
        dialog.DateTimePickerYear.Value = New Date(2031, 1, 1)
        Dim boxes As Integer = 0
        ' tab stays -1 unless DialogInvoiceSettings comes up while the timer is running.
        Dim tab As Integer = -1
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       ' Invoice settings are checked before message boxes; the
                                       ' dialog's open tab is recorded and the dialog is
                                       ' cancelled.
                                       If TypeOf open Is DialogInvoiceSettings AndAlso open.Visible Then
                                           tab = DirectCast(open, DialogInvoiceSettings).TabControl1.SelectedIndex
                                           open.DialogResult = DialogResult.Cancel
                                           Exit For
                                       ElseIf open.GetType().Name.Contains("MessageBox") Then
                                           boxes += 1
                                           ' Created; yes to the invoice numbers, no to the rest.
                                           open.DialogResult = If(boxes = 1, DialogResult.OK, If(boxes = 2, DialogResult.Yes, DialogResult.No))
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        dialog.ButtonNewDatabase.PerformClick()
        timer.Dispose()
        dialog.Close()
        ' The invoice settings opened on the tab with index 3.
        Assert.Equal(3, tab)
        ' All three period tables exist in the new database's sqlite_master.
        Assert.Equal(3L, Sql(folder, "Business2031", "SELECT COUNT(*) FROM sqlite_master WHERE type = 'table' AND name IN ('Invoices', 'DeliveryNotes', 'Offerte')"))
    End Sub

    <Fact>
    Public Sub TheDefaultFoldersAreThoseOfTheSettings()
        TestDatabase.NewStore()
        Dim dialog As DialogDatabaseDirectory = MyProject.Forms.DialogDatabaseDirectory
        dialog.Show()
        dialog.ButtonStandard.PerformClick()
        dialog.ButtonStandardImg.PerformClick()
        dialog.Close()
        ' Each Standard button sets its paths back to the default values stored in the settings'
        ' property definitions.
        Assert.Equal(MySettings.Default.Properties("DBPath").DefaultValue, MySettings.Default.DBPath)
        Assert.Equal(MySettings.Default.Properties("PDFInvoicePath").DefaultValue, MySettings.Default.PDFInvoicePath)
        Assert.Equal(MySettings.Default.Properties("ImagePath").DefaultValue, MySettings.Default.ImagePath)
        TestDatabase.NewStore()
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowBacksUpTheDatabasesWhenAsked()
        Dim folder As String = TestDatabase.NewStore()
        File.Copy(Path.Combine(folder, "Store.mdb"), Path.Combine(folder, "Business20XX.mdb"))
        MySettings.Default.SelectedInvoiceDBName = "Business20XX"
        MySettings.Default.BackupFolder = Path.Combine(folder, "Backup")
        ' Closing backs up without asking because ConfirmAutobackup is off and BackupBMClosed is
        ' on. BackupBMClosed is turned off again after the window closes, as it is shared.
        MySettings.Default.ConfirmAutobackup = False
        MySettings.Default.BackupBMClosed = True
        ShownMain().Close()
        MySettings.Default.BackupBMClosed = False
        Assert.True(File.Exists(Path.Combine(folder, "Backup", "Store.mdb")))
        Assert.True(File.Exists(Path.Combine(folder, "Backup", "Business20XX.mdb")))
    End Sub

    ''' <summary>Where the shell cannot open an address (Mono), the home-page link reaches xdg-open.</summary>
    <Fact>
    Public Sub TheHomePageLinkReachesTheDesktopsOpener()
        Dim log As String = StandInLog()
        ' With the internal browser off, the link goes to an outside opener, which writes to the
        ' log.
        MySettings.Default.UseInternalBrowser = False
        MySettings.Default.MyHomepage = "https://home.example/"
        Dim main As FORM_MAIN = MyProject.Forms.FORM_MAIN
        ' OnLinkClicked is protected, so it is invoked through reflection with the label's first
        ' link, as a click on that link would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
            main.LinkLabelWWW, {New LinkLabelLinkClickedEventArgs(main.LinkLabelWWW.Links(0))})
        Assert.True(Logged(log, "xdg-open https://home.example/"))
    End Sub

    <Fact>
    Public Sub TheCalculatorButtonStartsTheCalculator()
        Dim log As String = StandInLog()
        MyProject.Forms.FORM_MAIN.ButtonCalculator.PerformClick()
        Assert.True(Logged(log, "calc.exe"))
    End Sub

    <Fact>
    Public Sub EachSignerChosenFromTheMenuIsKeptAndItsSettingsOpen()
        Dim main As FORM_MAIN = MyProject.Forms.FORM_MAIN
        ' Each menu item opens its signer's settings as a modal dialog, named by Opened, and
        ' stores the signer's name in SigningSoftware.
        Assert.Equal("DialogDigiSignerSettings", Opened(main.DigiSignerToolStripMenuItem))
        Assert.Equal("DigiSigner", MySettings.Default.SigningSoftware)
        Assert.Equal("DialogAloahaSignerSettings", Opened(main.AloahaPDFSignatorToolStripMenuItem))
        Assert.Equal("Aloaha", MySettings.Default.SigningSoftware)
        Assert.Equal("DialogASignSettings", Opened(main.AsignPDFATrustToolStripMenuItem))
        Assert.Equal("asignPDF", MySettings.Default.SigningSoftware)
        Assert.Equal("DialogOtherSignerSettings", Opened(main.OtherSoftwareToolStripMenuItem))
        Assert.Equal("Other", MySettings.Default.SigningSoftware)
        ' The Invoices menu's choices name their signer in the main window at once too.
        Assert.Equal("DialogDigiSignerSettings", Opened(main.MenuItemDigiSigner))
        Assert.Equal("DigiSigner", main.LinkLabelSigner.Text)
        ' None opens no dialog and sets the signer's label at once.
        main.MenuItemNone.PerformClick()
        Assert.Equal("None", main.LinkLabelSigner.Text)
    End Sub

    <Fact>
    Public Sub EachConfiguredSignerSignsTheChosenDocument()
        Dim folder As String = Path.GetDirectoryName(StandInLog())
        With MySettings.Default
            ' Each signer's start path points at its program in StandInFolder.
            .DigiSignerStartPath = Path.Combine(StandInFolder, "DigiSigner.exe")
            .AloahaSignerStartPath = Path.Combine(StandInFolder, "PDFSignator.exe")
            .asignPDFStartPath = Path.Combine(StandInFolder, "asignPDF.exe")
            .OtherSigningSoftwareStartPath = Path.Combine(StandInFolder, "OtherSigner.exe")
        End With
        For Each signer As String In {"DigiSigner", "Aloaha", "asignPDF", "Other"}
            MySettings.Default.SigningSoftware = signer
            Dim pdf As String = Path.Combine(folder, signer & ".pdf")
            ' A file holding only a PDF header line is enough for the program to be handed a
            ' document.
            File.WriteAllText(pdf, "%PDF-1.1")
            Dim dialog As DialogSignDocument = MyProject.Forms.DialogSignDocument
            dialog.Show()
            dialog.ListBox1.Items.Add(pdf)
            dialog.ListBox1.SelectedIndex = 0
            dialog.ButtonSign.PerformClick()
            ' Signing removes the document from the list.
            Assert.Equal(0, dialog.ListBox1.Items.Count)
            dialog.Close()
            ' The signed copy is expected beside the original as name(signed).pdf; the signer's
            ' name is the message that tells which one failed.
            Assert.True(Waited(Function() File.Exists(Path.Combine(folder, signer & "(signed).pdf"))), signer)
        Next
    End Sub

    <Fact>
    Public Sub TheShowcaseShowsTheMarkedProductsPicture()
        Dim folder As String = TestDatabase.NewStore()
        MySettings.Default.ImagePath = folder
        ' A blank 40 × 30 PNG in the image folder is the marked product's picture.
        Using picture As New Drawing.Bitmap(40, 30)
            picture.Save(Path.Combine(folder, "chair.png"), Drawing.Imaging.ImageFormat.Png)
        End Using
        Using connection As Data.Common.DbConnection = TestDatabase.OpenStore()
            Using command As Data.Common.DbCommand = connection.CreateCommand()
                ' YesNo1 = 1 marks the product for the showcase; Comments is the text the label
                ' shows.
                command.CommandText = "INSERT INTO Products ([No], Name, Comments, Image1, YesNo1) VALUES (1, 'Chair', 'Orange chair', 'chair.png', 1)"
                command.ExecuteNonQuery()
            End Using
        End Using
        MySettings.Default.ShowcaseSpeed = 500
        Dim showcase As New FormShowcase()
        showcase.Show()
        ' Clicking the picture box starts the showcase, which loads the picture asynchronously, so
        ' the test waits for it.
        Click(showcase.PictureBox1)
        Assert.True(Waited(Function() showcase.PictureBox1.Image IsNot Nothing))
        Assert.Equal("Orange chair", showcase.LabelSCText.Text)
        showcase.Close()
    End Sub

    <Fact>
    Public Sub TheShowcaseDefaultsShowInTheColourFields()
        Dim dialog As DialogShowcaseSettings = MyProject.Forms.DialogShowcaseSettings
        dialog.Show()
        ' The Standard button restores the default colours, which the panels show as their back
        ' colours.
        dialog.ButtonStandard.PerformClick()
        Assert.Equal(Drawing.Color.SteelBlue, dialog.PanelTextBackColor.BackColor)
        Assert.Equal(Drawing.Color.Lavender, dialog.PanelTextColor.BackColor)
        dialog.Close()
    End Sub

    <Fact>
    Public Sub TheLanguageMenuTurnsTheMainWindowGermanAndBack()
        TestDatabase.NewStore()
        Dim main As New FORM_MAIN()
        ' The language items switch the window's captions; the licence label starts with the trial
        ' text in each language.
        main.GermanToolStripMenuItem.PerformClick()
        Assert.Equal("Rechnungen", main.GroupBoxInvoices.Text)
        Assert.StartsWith("Testversion", main.LabelLicense.Text)
        main.EnglishToolStripMenuItem.PerformClick()
        Assert.Equal("Invoices", main.GroupBoxInvoices.Text)
        Assert.StartsWith("Trial version", main.LabelLicense.Text)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub TheBackColourMenuRecoloursTheMainWindow()
        TestDatabase.NewStore()
        Dim main As FORM_MAIN = ShownMain()
        Dim before As Drawing.Color = main.BackColor
        ' The menu item changes the back colour and stores it in BackColor; LinkLabelDB takes its
        ' fore colour from LabelForeColor.
        main.BackColorToolStripMenuItem.PerformClick()
        Assert.NotEqual(before, main.BackColor)
        Assert.Equal(MySettings.Default.BackColor, main.BackColor)
        Assert.Equal(MySettings.Default.LabelForeColor, main.LinkLabelDB.ForeColor)
        main.Close()
    End Sub

End Class
