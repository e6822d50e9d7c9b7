''' <summary>
''' Edits the signer program's start path and homepage, copying both text boxes into My.Settings
''' whenever the form closes. After saving, it asks FORM_MAIN to re-check whether the signer
''' software is installed. Two link labels open the homepage or a language-specific download page
''' through FORM_MAIN.StartInternet, and any error from these calls is discarded.
''' </summary>
Public Class DialogDigiSignerSettings

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub DigiSignerHomePage()
        Dim Path As String = ""

        ' Every branch reads the same DigiSignerHomepage setting, so the language never changes
        ' the address opened.
        Select Case My.Settings.Language
            Case "en" : Path = My.Settings.DigiSignerHomepage
            Case "de" : Path = My.Settings.DigiSignerHomepage
            Case Else : Path = My.Settings.DigiSignerHomepage
        End Select

        ' A failed launch is swallowed, leaving the dialog open with no message.
        Try
            FORM_MAIN.StartInternet(Path)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabelHomePage_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHomePage.LinkClicked
        Try
            DigiSignerHomePage()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DialogDigiSignerSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing fires for every close, not just OK, so the edited values are saved either
        ' way.
        My.Settings.DigiSignerStartPath = TextBoxPath.Text

        Select Case My.Settings.Language
            Case "en" : My.Settings.DigiSignerHomepage = TextBoxHomePage.Text
            ' Only for "de" is the text also copied to DigiSignerHomepageDE; other languages leave
            ' that setting unchanged.
            Case "de" : My.Settings.DigiSignerHomepage = TextBoxHomePage.Text : My.Settings.DigiSignerHomepageDE = TextBoxHomePage.Text
            Case Else : My.Settings.DigiSignerHomepage = TextBoxHomePage.Text
        End Select


        Try
            ' Runs after the new path is stored, so the check sees the edited value.
            FORM_MAIN.SignerSoftwareInstalledCheck()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DialogDigiSignerSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clears any selection so the path is not shown highlighted.
        TextBoxPath.SelectionStart = 0
        TextBoxPath.SelectionLength = 0
    End Sub

    Private Sub ButtonDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefault.Click
        ' Only fills the box; the value is saved when the form closes.
        TextBoxPath.Text = "/var/tmp/MyBusiness/bin/DigiSigner.exe"
    End Sub

    Private Sub LinkLabelDownload_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelDownload.LinkClicked
        Try
            DigiSignerDownload()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DigiSignerDownload()
        Dim Path As String = ""

        ' Any language other than "de" gets the English page.
        Select Case My.Settings.Language
            Case "en" : Path = "http://www.vendorsite.example/businessmanagerEn.html#DownloadDigiSigner"
            Case "de" : Path = "http://www.vendorsite.example/businessmanager.html#DownloadDigiSigner"
            Case Else : Path = "http://www.vendorsite.example/businessmanagerEn.html#DownloadDigiSigner"
        End Select

        Try
            FORM_MAIN.StartInternet(Path)
        Catch ex As Exception

        End Try
    End Sub

End Class
