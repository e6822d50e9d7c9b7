''' <summary>
''' Edits two settings: the signer program's start path and the home page address for the current
''' language. Load fills the home page box from the setting chosen by
''' My.MySettings.Default.Language, where "de" picks the DE setting and any other value picks EN.
''' Closing writes both boxes back through the same language rule and then asks FORM_MAIN to recheck
''' the signer installation. Both links open a language-chosen address through
''' FORM_MAIN.StartInternet, and errors there are swallowed.
''' </summary>
Public Class DialogAloahaSignerSettings

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before Close lets a ShowDialog caller see OK. Close then raises
        ' FormClosing, which stores the values.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefault.Click
        ' Only fills the box. The path is stored when the form closes.
        Me.TextBoxPath.Text = "/var/tmp/MyBusiness/bin/PDFSignator.exe"
    End Sub

    ''' <summary>
    ''' Picks the URL by language, so "fr" falls back to the EN setting. Any exception from
    ''' StartInternet is caught and ignored.
    ''' </summary>
    Private Sub AloahaPDFSignatorHomePage()
        Dim hp As String = ""
        Dim ex As Exception
        Dim language As String
        language = My.MySettings.Default.Language
        Select Case language
            Case "en"
                hp = My.MySettings.Default.AloahaHomepageEN
            Case "de"
                hp = My.MySettings.Default.AloahaHomepageDE
            Case Else
                hp = My.MySettings.Default.AloahaHomepageEN
        End Select
        Try
            FORM_MAIN.StartInternet(hp)
        Catch ex
        End Try
    End Sub

    Private Sub LinkLabelHomePage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHomePage.LinkClicked
        Try
            AloahaPDFSignatorHomePage()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabelDownload_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelDownload.LinkClicked
        Try
            AloahaPDFSignatorDownload()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the same home page settings as AloahaPDFSignatorHomePage, so both links open the same
    ''' address.
    ''' </summary>
    Private Sub AloahaPDFSignatorDownload()
        Dim hp As String = ""
        Dim ex As Exception
        Dim language As String
        language = My.MySettings.Default.Language
        Select Case language
            Case "en"
                hp = My.MySettings.Default.AloahaHomepageEN
            Case "de"
                hp = My.MySettings.Default.AloahaHomepageDE
            Case Else
                hp = My.MySettings.Default.AloahaHomepageEN
        End Select
        Try
            FORM_MAIN.StartInternet(hp)
        Catch ex
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every close, whether through OK or any other way, so the box contents are always
    ''' written back.
    ''' </summary>
    Private Sub DialogAloahaSignerSettings_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.MySettings.Default.AloahaSignerStartPath = Me.TextBoxPath.Text
        Dim language As String
        language = My.MySettings.Default.Language
        Select Case language
            Case "en"
                My.MySettings.Default.AloahaHomepageEN = Me.TextBoxHomePage.Text
            Case "de"
                My.MySettings.Default.AloahaHomepageDE = Me.TextBoxHomePage.Text
            Case Else
                My.MySettings.Default.AloahaHomepageEN = Me.TextBoxHomePage.Text
        End Select
        Dim ex As Exception
        Try
            ' Rechecks after the path may have changed. A failure is ignored so the close still
            ' completes.
            FORM_MAIN.SignerSoftwareInstalledCheck()
        Catch ex

        End Try
    End Sub

    ''' <summary>
    ''' Fills only the home page box. TextBoxPath is not filled here.
    ''' </summary>
    Private Sub DialogAloahaSignerSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim language As String
        language = My.MySettings.Default.Language
        Select Case language
            Case "en"
                Me.TextBoxHomePage.Text = My.MySettings.Default.AloahaHomepageEN
            Case "de"
                Me.TextBoxHomePage.Text = My.MySettings.Default.AloahaHomepageDE
            Case Else
                Me.TextBoxHomePage.Text = My.MySettings.Default.AloahaHomepageEN
        End Select
    End Sub
End Class
