' A settings dialog that shows the current options from My.Settings when it loads and applies some
' of them to FORM_MAIN at once. Clicking the check boxes shows or hides group boxes and toolbar
' items on FORM_MAIN straight away, before the dialog closes. Two link labels open a stored
' address either in FormWebBrowser or through the operating system, chosen by UseInternalBrowser.
' Database compaction is handed to FORM_MAIN.RepairAndCompact. Most steps sit in empty Catch
' blocks, so a failure leaves the screen unchanged and shows no message.
Imports System.Windows.Forms

Public Class DialogProgramSettings

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' When the dialog was opened with ShowDialog, the caller reads OK from this result after
        ' Close ends the modal loop.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Does the same as the OK handler but reports Cancel, so the caller can tell the two
        ' apart.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub


    Private Sub DialogProgramSettings_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' An apostrophe that reaches the form's KeyPress triggers an information box, and Handled
        ' is set so the character is not typed.
        If e.KeyChar = "'" Then
            MsgBox(My.Forms.FORM_MAIN.rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If
    End Sub


    Private Sub DialogProgramSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The CompactDB setting picks the panel picture: the gray image when the setting is
            ' off and the colored one when it is on.
            Select Case My.Settings.CompactDB
                Case False
                    Panel1.BackgroundImage = My.Resources.Defraggross_gray
                Case True
                    Panel1.BackgroundImage = My.Resources.Defraggross
            End Select
        Catch ex As Exception
        End Try

        Try
            ' Exactly one radio button ends up checked; any value other than True selects the
            ' installed browser.
            Select Case My.Settings.UseInternalBrowser
                Case True
                    RadioButtonIntBrowser.Checked = True
                    RadioButtonUseInstBrowser.Checked = False
                Case Else
                    RadioButtonIntBrowser.Checked = False
                    RadioButtonUseInstBrowser.Checked = True
            End Select
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ButtonCompact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCompact.Click
        Try
            ' Exceptions from the compaction are discarded, so the dialog stays open and shows no
            ' error.
            My.Forms.FORM_MAIN.RepairAndCompact()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBoxDBCompact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDBCompact.Click
        ' The picture follows the stored setting, not the check box's own Checked value, and uses
        ' the same mapping as the Load handler.
        Select Case My.Settings.CompactDB
            Case False
                Panel1.BackgroundImage = My.Resources.Defraggross_gray
            Case True
                Panel1.BackgroundImage = My.Resources.Defraggross
        End Select
    End Sub


    Private Sub LinkLabelAccountServer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelAccountServer.LinkClicked
        Try
            ' The address is read once here and used for every navigation attempt below.
            Dim Homepage As String = My.Settings.AccountServerHomePage

            If My.Settings.UseInternalBrowser = True Then

                Try
                    ' Disposing the default instance means the next My.Forms.FormWebBrowser access
                    ' creates a new form, so each click opens a fresh browser window.
                    My.Forms.FormWebBrowser.Dispose()
                Catch ex As Exception
                End Try

                Try
                    My.Forms.FormWebBrowser.Show()
                    My.Forms.FormWebBrowser.ComboBoxURL.Text = Homepage
                Catch ex As Exception
                End Try

                Try

                    Dim uriVar As Uri = New Uri(Homepage)
                    My.Forms.FormWebBrowser.WebBrowser1.Url = uriVar

                    Try
                        ' Replaces the raw text set above with the browser's own string form of
                        ' the address it was given.
                        My.Forms.FormWebBrowser.ComboBoxURL.Text = My.Forms.FormWebBrowser.WebBrowser1.Url.ToString

                    Catch ex As Exception
                    End Try

                Catch ex As Exception

                    Try
                        Dim uriVar As Uri = New Uri("http://" & Homepage)
                        My.Forms.FormWebBrowser.WebBrowser1.Url = uriVar
                    Catch ex2 As Exception
                    End Try

                End Try

            Else

                Try
                    Try
                        ' The address goes to the operating system's default handler, and any
                        ' failure is discarded right here.
                        Process.Start(My.Settings.AccountServerHomePage)
                    Catch ex As Exception
                    End Try
                Catch ex As Exception
                    Try
                        My.Forms.FormWebBrowser.Dispose()
                    Catch ex2 As Exception
                    End Try

                    Try
                        My.Forms.FormWebBrowser.Show()
                        My.Forms.FormWebBrowser.ComboBoxURL.Text = My.Settings.AccountServerHomePage
                    Catch ex2 As Exception
                    End Try

                    Try

                        Dim uriVar As Uri = New Uri(My.Settings.AccountServerHomePage)
                        My.Forms.FormWebBrowser.WebBrowser1.Url = uriVar

                        Try
                            My.Forms.FormWebBrowser.ComboBoxURL.Text = My.Forms.FormWebBrowser.WebBrowser1.Url.ToString

                        Catch ex2 As Exception
                        End Try

                    Catch ex2 As Exception

                        Try
                            Dim uriVar As Uri = New Uri("http://" & My.Settings.AccountServerHomePage)
                            My.Forms.FormWebBrowser.WebBrowser1.Url = uriVar
                        Catch ex3 As Exception
                        End Try

                    End Try

                End Try

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabelMyHomepage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelMyHomepage.LinkClicked
        Try
            ' Follows the same steps as the account server link, but uses the MyHomepage setting.
            Dim Homepage As String = My.Settings.MyHomepage

            If My.Settings.UseInternalBrowser = True Then

                ' Disposing first makes My.Forms build a new FormWebBrowser instance when Show is
                ' called next.
                Try
                    My.Forms.FormWebBrowser.Dispose()
                Catch ex As Exception
                End Try

                Try
                    My.Forms.FormWebBrowser.Show()
                    My.Forms.FormWebBrowser.ComboBoxURL.Text = Homepage
                Catch ex As Exception
                End Try

                Try

                    Dim uriVar As Uri = New Uri(Homepage)
                    My.Forms.FormWebBrowser.WebBrowser1.Url = uriVar

                    Try
                        ' Shows the browser's own string form of the address in the combo box.
                        My.Forms.FormWebBrowser.ComboBoxURL.Text = My.Forms.FormWebBrowser.WebBrowser1.Url.ToString

                    Catch ex As Exception
                    End Try

                Catch ex As Exception

                    Try
                        Dim uriVar As Uri = New Uri("http://" & Homepage)
                        My.Forms.FormWebBrowser.WebBrowser1.Url = uriVar
                    Catch ex2 As Exception
                    End Try

                End Try

            Else

                Try
                    Try
                        ' The system handler opens the address, and its exceptions are swallowed
                        ' by the inner Catch.
                        Process.Start(Homepage)
                    Catch ex As Exception
                    End Try
                Catch ex As Exception
                    Try
                        My.Forms.FormWebBrowser.Dispose()
                    Catch ex2 As Exception
                    End Try

                    Try
                        My.Forms.FormWebBrowser.Show()
                        My.Forms.FormWebBrowser.ComboBoxURL.Text = Homepage
                    Catch ex2 As Exception
                    End Try

                    Try

                        Dim uriVar As Uri = New Uri(Homepage)
                        My.Forms.FormWebBrowser.WebBrowser1.Url = uriVar

                        Try
                            My.Forms.FormWebBrowser.ComboBoxURL.Text = My.Forms.FormWebBrowser.WebBrowser1.Url.ToString

                        Catch ex2 As Exception
                        End Try

                    Catch ex2 As Exception

                        Try
                            Dim uriVar As Uri = New Uri("http://" & Homepage)
                            My.Forms.FormWebBrowser.WebBrowser1.Url = uriVar
                        Catch ex3 As Exception
                        End Try

                    End Try

                End Try

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBoxInvoiceInfoBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxArtCustInfoBox.Click
        ' The articles, customers and suppliers group boxes on FORM_MAIN are always shown or
        ' hidden together, following the check box state after the click.
        Select Case CheckBoxArtCustInfoBox.Checked
            Case False
                My.Forms.FORM_MAIN.GroupBoxArticles.Visible = False
                My.Forms.FORM_MAIN.GroupBoxCustomers.Visible = False
                My.Forms.FORM_MAIN.GroupBoxSuppliers.Visible = False
            Case True
                My.Forms.FORM_MAIN.GroupBoxArticles.Visible = True
                My.Forms.FORM_MAIN.GroupBoxCustomers.Visible = True
                My.Forms.FORM_MAIN.GroupBoxSuppliers.Visible = True
        End Select

    End Sub

    Private Sub CheckBoxShowSigner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxShowSigner.Click
        ' The signer group box on FORM_MAIN follows the check box: it is hidden when unchecked and
        ' shown when checked.
        Select Case CheckBoxShowSigner.Checked
            Case False
                My.Forms.FORM_MAIN.GroupBoxSigner.Visible = False
            Case True
                My.Forms.FORM_MAIN.GroupBoxSigner.Visible = True
            Case Else
                My.Forms.FORM_MAIN.GroupBoxSigner.Visible = True
        End Select

    End Sub

    Private Sub CheckBoxAccountServerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAccountServerButton.Click
        ' The account server button and the separator next to it change visibility together, so
        ' the separator never stays visible on its own.
        Select Case CheckBoxAccountServerButton.Checked
            Case True
                My.Forms.FORM_MAIN.ButtonAccountServer.Visible = True
                My.Forms.FORM_MAIN.ToolStripSeparator6.Visible = True
            Case False
                My.Forms.FORM_MAIN.ButtonAccountServer.Visible = False
                My.Forms.FORM_MAIN.ToolStripSeparator6.Visible = False
        End Select
    End Sub

End Class
