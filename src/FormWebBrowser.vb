' A browser window that turns the address box text, or an address held in the settings, into a Uri
' and hands it to the WebBrowser control. Toolbar buttons, menu items and the Enter key start
' navigation, and they show the progress bar first. DocumentCompleted hides the bar and writes the
' loaded address back into the combo box and its list. The settings carry the home page, the
' account server pages and the window size; the size is restored on load and saved on close. Most
' steps wrap their work in a Try with an empty Catch, so a failure simply skips that step.
Option Strict On
Option Explicit On

Imports System.Windows.Forms
Imports System.Drawing
Imports System.Media
Partial Public Class FormWebBrowser

    ''' <summary>
    ''' Parses the box text as a Uri and retries once with a prefix if parsing fails; an exception
    ''' thrown by the retry is not caught in this method.
    ''' </summary>
    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim uriAddress As Uri
        Try
            uriAddress = New Uri(ComboBoxURL.Text)
            WebBrowser1.Url = uriAddress
        Catch ex As Exception
            uriAddress = New Uri("http:\\" + ComboBoxURL.Text)
            WebBrowser1.Url = uriAddress
        End Try

        Try
            ComboBoxURL.Text = WebBrowser1.Url.ToString
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ToolStripButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonStart.Click
        ProgressBarBrowser.Visible = True
        Dim uriAddress As Uri
        Try
            uriAddress = New Uri(ComboBoxURL.Text)
            WebBrowser1.Url = uriAddress
        Catch ex As Exception
            Try
                uriAddress = New Uri("http://" + ComboBoxURL.Text)
                WebBrowser1.Url = uriAddress
            Catch ex2 As Exception
                ProgressBarBrowser.Visible = False
                MessageBox.Show(ex2.Message)
            End Try
        End Try

        ' Shows the address as the control reports it; the empty Catch absorbs the exception when
        ' Url is Nothing.
        Try
            ComboBoxURL.Text = WebBrowser1.Url.ToString
        Catch ex3 As Exception
        End Try
    End Sub

    Private Sub GoToGoogle()
        ProgressBarBrowser.Visible = True
        Try
            ' The setting is written into the box before parsing, so the box shows the target even
            ' if the Uri constructor throws.
            ComboBoxURL.Text = CStr(My.Settings.GoogleAddress)
            Dim uriAddress As Uri
            uriAddress = New Uri(ComboBoxURL.Text)
            WebBrowser1.Url = uriAddress
        Catch ex3 As Exception
        End Try
    End Sub

    Private Sub ToolStripButtonGoogle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonGoogle.Click
        GoToGoogle()
    End Sub

    Private Sub ButtonDefaultHomePage_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefaultHomePage.ButtonClick
        ProgressBarBrowser.Visible = True
        Try
            ComboBoxURL.Text = CStr(My.Settings.MyDefaultHomepage)
            Dim uriAddress As Uri
            uriAddress = New Uri(ComboBoxURL.Text)
            WebBrowser1.Url = uriAddress
        Catch ex3 As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each of the three steps has its own Try, so a failure in one does not skip the beep or the
    ''' tooltip refresh.
    ''' </summary>
    Private Sub MenuSetThisPageAsHomePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSetThisPageAsHomePage.Click
        Try
            My.Settings.MyDefaultHomepage = WebBrowser1.Url.ToString
        Catch ex23 As Exception
        End Try

        Try
            My.Computer.Audio.PlaySystemSound(SystemSounds.Beep)
        Catch ex789 As Exception
        End Try

        Try
            ButtonDefaultHomePage.ToolTipText = CStr(My.Settings.MyDefaultHomepage)
        Catch ex99 As Exception
        End Try
    End Sub

    Private Sub MenuButtonAccountServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButtonAccountServer.Click
        ProgressBarBrowser.Visible = True
        Try
            Dim Sprache As String = CStr(My.Settings.Language)
            ' Only "de" selects the German page; "en" and every other value use the default
            ' account server page.
            Select Case Sprache
                Case "en"
                    ComboBoxURL.Text = My.Settings.AccountServerHomePage
                Case "de"
                    ComboBoxURL.Text = My.Settings.AccountServerHomePageDE
                Case Else
                    ComboBoxURL.Text = My.Settings.AccountServerHomePage
            End Select
            Dim uriAddress As Uri
            uriAddress = New Uri(ComboBoxURL.Text)
            WebBrowser1.Url = uriAddress
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormWebBrowser_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' CShort limits each size to 32767; an overflow throws and skips any assignment not
            ' yet made.
            My.Settings.BrowserHeight = CShort(Me.Height)
            My.Settings.BrowserWidth = CShort(Me.Width)
        Catch ex3 As Exception
        End Try
        ProgressBarBrowser.Visible = False
    End Sub

    Private Sub FormWebBrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim XY As New Point(0, 0)
        ' A location of (0,0) is taken as not yet placed, so the window is centred on its parent.
        If Me.Location = XY Then
            Me.CenterToParent()
        End If

        ' Restores the size that FormClosing saved.
        Me.Height = CInt(My.Settings.BrowserHeight)
        Me.Width = CInt(My.Settings.BrowserWidth)

        Try
            ButtonDefaultHomePage.ToolTipText = CStr(My.Settings.MyDefaultHomepage)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ProgressBarBrowser.Visible = False
        Try
            ' Removing before adding keeps one entry per address and moves it to the end; visiting
            ' A, B, then A leaves the items B, A.
            ComboBoxURL.Items.Remove(WebBrowser1.Url.ToString)
        Catch ex7 As Exception
        End Try

        Try
            ComboBoxURL.Items.Add(WebBrowser1.Url.ToString)
        Catch ex5 As Exception
        End Try

        Try
            ComboBoxURL.Text = WebBrowser1.Url.ToString
        Catch ex9 As Exception
        End Try
    End Sub

    Private Sub ComboBoxURL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxURL.KeyDown
        ' Enter reuses the Start button's parsing and fallback rather than navigating directly.
        If e.KeyCode = Keys.Enter Then
            ToolStripButtonStart.PerformClick()
        End If
    End Sub

    Private Sub FavoritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        OpenFileDialog1.InitialDirectory = CStr(3 + 3)

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
        End If
    End Sub

    Private Sub FavoritesToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
