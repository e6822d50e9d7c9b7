''' <summary>
''' Lets the user edit the signing program's path and the homepage URL for the current language, and
''' opens that URL from two link labels. Load fills the homepage box from the setting for the
''' current language. FormClosing writes both boxes back to settings and then asks FORM_MAIN to
''' recheck the install. Any language other than "de" uses the English entry.
''' </summary>
Public Class DialogASignSettings

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before Close lets a ShowDialog caller see OK, and closing still
        ' runs FormClosing, which saves the fields.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub asignPDFHomePage()
        Dim url As String = ""
        ' Goto HomePage
        If My.Settings.Language = "en" Then
            url = My.Settings.asignHomepageEN
        ElseIf My.Settings.Language = "de" Then
            url = My.Settings.asignHomepageDE
        Else
            url = My.Settings.asignHomepageEN
        End If
        Try
            ' Exceptions from opening the URL are discarded, so a failed launch shows no message.
            FORM_MAIN.StartInternet(url)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LinkLabelHomePage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHomePage.LinkClicked
        Try
            asignPDFHomePage()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub asignPDFDownload()
        Dim url As String = ""
        ' Picks the same language-specific homepage setting as asignPDFHomePage, so both links
        ' open the same URL.
        If My.Settings.Language = "en" Then
            url = My.Settings.asignHomepageEN
        ElseIf My.Settings.Language = "de" Then
            url = My.Settings.asignHomepageDE
        Else
            url = My.Settings.asignHomepageEN
        End If

        Try
            FORM_MAIN.StartInternet(url)
        Catch ex As Exception
        End Try


    End Sub

    Private Sub DialogASignSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only the homepage entry for the active language is overwritten, so the other language's
        ' entry keeps its value.
        My.Settings.asignPDFStartPath = TextBoxPath.Text
        If My.Settings.Language = "en" Then
            My.Settings.asignHomepageEN = TextBoxHomePage.Text
        ElseIf My.Settings.Language = "de" Then
            My.Settings.asignHomepageDE = TextBoxHomePage.Text
        Else
            My.Settings.asignHomepageEN = TextBoxHomePage.Text
        End If
        ' Recheck installpath
        Try
            ' Runs after the new path has been stored in settings.
            FORM_MAIN.SignerSoftwareInstalledCheck()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DialogASignSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.Language = "en" Then
            TextBoxHomePage.Text = My.Settings.asignHomepageEN
        ElseIf My.Settings.Language = "de" Then
            TextBoxHomePage.Text = My.Settings.asignHomepageDE
        Else
            TextBoxHomePage.Text = My.Settings.asignHomepageEN
        End If

    End Sub

    Private Sub LinkLabelDownload_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelDownload.LinkClicked
        Try
            asignPDFDownload()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefault.Click
        ' Only fills the text box, and the setting changes when the form closes.
        TextBoxPath.Text = "/var/tmp/MyBusiness/bin/asignPDF.exe"
    End Sub
End Class
