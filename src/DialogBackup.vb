''' <summary>
''' Runs a backup through FORM_MAIN when OK is pressed: BackUp first, then BackUpInvoiceList, then
''' ConfirmBackup only if both succeeded. The folder button stores the chosen target in
''' My.Settings.BackupFolder before OK is pressed. The radio button handlers only force their own
''' checked state.
''' </summary>
Public Class DialogBackup


    Private Sub DialogBackup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono the path box follows a newly chosen folder only through this.
        FollowSettings(Me)
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim BackupOk As Boolean = True
        Try

            ' Each step has its own Try, so a failure here still lets the invoice list backup
            ' run. A failure is shown, and then no confirmation follows.
            FORM_MAIN.BackUp()

        Catch ex As Exception

            BackupOk = False
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Try

            FORM_MAIN.BackUpInvoiceList()

        Catch ex As Exception

            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try

        ' Reached only once the invoice list backup has succeeded, so confirmation also needs the
        ' main backup's result.
        If Not BackupOk Then Exit Sub

        ' Errors from confirmation are swallowed, so the user sees no message if it fails.
        Try

            FORM_MAIN.ConfirmBackup()

        Catch ex As Exception

        End Try

    End Sub


    Private Sub ButtonBackupDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackupDirectory.Click

        Try

            ' If the saved folder cannot be applied, the browser opens with its default selection.
            Me.FolderBrowserDialogBackup.SelectedPath = My.Settings.BackupFolder

        Catch ex As Exception

        End Try


        Me.FolderBrowserDialogBackup.Description = FORM_MAIN.rm.GetString("String17")


        Try

            If Me.FolderBrowserDialogBackup.ShowDialog = System.Windows.Forms.DialogResult.OK Then

                ' Saved only on OK, so cancelling the browser keeps the previous folder.
                My.Settings.BackupFolder = Me.FolderBrowserDialogBackup.SelectedPath

                Me.OK_Button.Focus()

            End If

        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Setting Checked to True makes WinForms clear the other radio button in the same container.
    ''' </summary>
    Private Sub RadioButtonOverwrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOverwrite.Click
        Me.RadioButtonOverwrite.Checked = True
    End Sub


    Private Sub RadioButtonAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAddNew.Click
        Me.RadioButtonAddNew.Checked = True
    End Sub

End Class
