''' <summary>
''' Lets the user edit the start path and home page of the other signing software. Both values are
''' written to My.Settings only when the form closes, and FORM_MAIN.SignerSoftwareInstalledCheck is
''' then called. The home page link opens the saved setting rather than the text box, so an edited
''' URL applies only after the dialog is closed. Exceptions from FORM_MAIN calls are swallowed.
''' </summary>
Public Class DialogOtherSignerSettings

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub LinkLabelHomePage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHomePage.LinkClicked
        Try
            OtherSignerHomePage()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub OtherSignerHomePage()
        Dim val As String = ""
        val = My.Settings.OtherSigningSoftwareHomepage
        Try
            FORM_MAIN.StartInternet(val)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on every close, including Cancel, so edits are saved whatever the DialogResult is.
    ''' </summary>
    Private Sub DialogOtherSignerSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.OtherSigningSoftwareStartPath = Me.TextBoxPath.Text
        My.Settings.OtherSigningSoftwareHomepage = Me.TextBox2.Text
        Try
            FORM_MAIN.SignerSoftwareInstalledCheck()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DialogOtherSignerSettings_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' An apostrophe is rejected with a message and is never inserted.
        If e.KeyChar = "'" Then
            MsgBox(FORM_MAIN.rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If
    End Sub

    Private Sub DialogOtherSignerSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Clears the selection so the path does not open fully highlighted.
        Me.TextBoxPath.SelectionStart = 0
        Me.TextBoxPath.SelectionLength = 0
    End Sub
End Class
