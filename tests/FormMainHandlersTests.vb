Imports Microsoft.Win32

''' <summary>
''' The main window's joined menu items and buttons, clicked as a user clicks them. Dialogs they
''' open are read and closed from a Timer.
''' </summary>
Public Class FormMainHandlersTests

    Private ReadOnly folder As String = TestDatabase.NewStore()
    Private ReadOnly main As FORM_MAIN = Global.MyBusiness.My.MyProject.Forms.FORM_MAIN

    ''' <summary>Clicks the item and returns the name of the dialog it showed, with the dialog's tab where it has one.</summary>
    Private Function Opened(ByVal item As ToolStripItem) As String
        Dim shown As String = ""
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal Then
                                           shown = open.GetType().Name
                                           If TypeOf open Is DialogProgramSettings Then shown &= "/" & DirectCast(open, DialogProgramSettings).TabControlColumns.SelectedTab.Name
                                           open.DialogResult = DialogResult.Cancel
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        item.PerformClick()
        timer.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub TheMenuItemsAndButtonsOpenTheirDialogs()
        Assert.Equal("DialogBackup", Opened(main.ButtonBackup))
        Assert.Equal("DialogProgramSettings/Internet", Opened(main.MenuProgramSettings))
        Assert.Equal("DialogProgramSettings/Internet", Opened(main.SettingsToolStripMenuItem))
        Assert.Equal("DialogCustomersSettings", Opened(main.SettingsToolStripMenuItem1))
        Assert.Equal("DialogLicense", Opened(main.EnterProductKeyToolStripMenuItem))
        Assert.Equal("DialogNewInvoiceNumber", Opened(main.WriteInvoiceToolStripMenuItem))
    End Sub

    ''' <summary>
    ''' With the built-in browser chosen, each item opens its page there (Mono's Process.Start of
    ''' an address reaches no browser here).
    ''' </summary>
    <Fact>
    Public Sub TheInternetItemsOpenTheirPages()
        With Global.MyBusiness.My.MySettings.Default
            .UseInternalBrowser = True
            .Language = "en"
            .MyHomepage = "https://home.example/"
            .MyDefaultHomepage = "https://start.example/"
        End With
        main.VATNumberValidationToolStripMenuItem.PerformClick()
        Assert.Equal(Global.MyBusiness.My.MySettings.Default.VATValidationEN, Page())
        main.InternetToolStripMenuItem1.PerformClick()
        Assert.Equal("https://start.example/", Page())
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
            main.LinkLabelWWW, {New LinkLabelLinkClickedEventArgs(main.LinkLabelWWW.Links(0))})
        Assert.Equal("https://home.example/", Page())
        Global.MyBusiness.My.MyProject.Forms.FormWebBrowser.Close()
    End Sub

    ''' <summary>The address the built-in browser shows.</summary>
    Private Function Page() As String
        Return Global.MyBusiness.My.MyProject.Forms.FormWebBrowser.ComboBoxURL.Text
    End Function

    ''' <summary>
    ''' The password set from the menu is the one the start-up login accepts; an empty answer
    ''' removes it, so none is asked for.
    ''' </summary>
    <Fact>
    Public Sub ThePasswordSetFromTheMenuIsTheOneTheLoginAccepts()
        Try
            Answer("secret")
            main.PasswordToolStripMenuItem.PerformClick()
            Dim login As New LoginFormStart()
            login.Show()
            login.TextBoxPassword.Text = "secret"
            login.OK_Button.PerformClick()
            Assert.Equal(DialogResult.OK, login.DialogResult)
        Finally
            Answer("")
            main.PasswordToolStripMenuItem.PerformClick()
        End Try
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Pelnorix\SecurityBM").GetValue(Global.MyBusiness.My.User.Name))
    End Sub

    ''' <summary>Types the answer into the next input box and confirms it.</summary>
    Private Sub Answer(ByVal text As String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal Then
                                           For Each box As Control In open.Controls
                                               If TypeOf box Is TextBox Then box.Text = text
                                           Next
                                           open.DialogResult = DialogResult.OK
                                           timer.Dispose()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

End Class
