' Handles main-form housekeeping: a click on the form brings forward any of three dialogs that is
' visible, and shutdown happens in two stages. FormClosing calls DeleteUser first. FormClosed then
' ends two helper processes, optionally runs two backups with an optional confirmation, and
' optionally calls RepairAndCompact, all driven by user settings. Each step sits in its own Try
' block, so one failure does not stop the rest. ComputerUser reduces the signed-in user name to
' uppercase letters and digits.
Imports System
Imports System.Security.Cryptography
Imports MyBusiness.My
Imports System.Windows.Forms
Imports System.Windows.Forms.Keys
Imports System.Windows.Forms.KeyEventArgs
Imports System.Drawing.Printing
Imports System.Text.StringBuilder
Imports System.Data.OleDb
Imports ADOX
Imports JRO

Partial Public Class FORM_MAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps only characters matching a digit or the A-Z/a-z patterns, then uppercases the result.
    ''' For example, "CORP\jo.smith" gives "CORPJOSMITH", and an empty name gives "".
    ''' </summary>
    Function ComputerUser()
        Dim ALPHANUMERIC As Boolean
        Dim NAME As String = My.User.Name
        Dim LEN_NAME As Integer = NAME.Length - 1
        Dim CHAR_NAME As String
        Dim ONLY_CHAR As String = ""
        Dim indice As Integer

        For indice = 0 To LEN_NAME
            CHAR_NAME = NAME.Chars(indice)
            ALPHANUMERIC = CHAR_NAME Like "#" Or CHAR_NAME Like "[A-Z]" Or CHAR_NAME Like "[a-z]"
            If ALPHANUMERIC Then
                ONLY_CHAR = ONLY_CHAR & CHAR_NAME
            End If
        Next
        Return ONLY_CHAR.ToUpper
    End Function

    Private Sub FORM_MAIN_Click(sender As Object, e As System.EventArgs) Handles Me.Click

        ' Each dialog is checked in its own Try, so an error from one does not skip activating the
        ' others.
        Try
            If DialogProductsSettings.Visible = True Then
                DialogProductsSettings.Activate()
            Else
            End If
        Catch ex As Exception
        End Try

        Try
            If DialogInvoiceSettings.Visible = True Then
                DialogInvoiceSettings.Activate()
            Else
            End If
        Catch ex As Exception
        End Try

        Try
            If DialogCompanyData.Visible = True Then
                DialogCompanyData.Activate()
            Else
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub FORM_MAIN_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim Action As Boolean = True

        ' Kill raises an exception when there is no running process to end; the empty Catch lets
        ' shutdown continue.
        Try
            ProcessRDLDesigner.Kill()
        Catch ex As Exception
        End Try

        Try
            ProcessCalculator.Kill()
        Catch ex As Exception
        End Try

        Try
            If My.Settings.BackupBMClosed = True Then

                ' BackupOk becomes False if either backup throws. The second backup is still
                ' attempted after the first fails, and each error is shown separately.
                Dim BackupOk As Boolean = True
                Try
                    BackUp()
                Catch ex As Exception
                    BackupOk = False
                    MessageBox.Show(ex.Message, "Backup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

                Try
                    BackUpInvoiceList()
                Catch ex As Exception
                    BackupOk = False
                    MessageBox.Show(ex.Message, "Backup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

                ' The confirmation is shown only when backups on close are enabled and both succeeded.
                If My.Settings.ConfirmAutobackup = True AndAlso BackupOk Then
                    Try
                        ConfirmBackup()
                    Catch ex As Exception
                    End Try
                Else
                End If

            Else
            End If
        Catch ex As Exception
        End Try

        Try
            ' Action is always True, so Case Action calls RepairAndCompact when CompactDB is True,
            ' while Case False does nothing.
            Select Case My.Settings.CompactDB
                Case False
                Case Action
                    Try
                        RepairAndCompact()
                    Catch ex As Exception
                    End Try
                Case Else
            End Select
        Catch ex As Exception
        End Try

    End Sub

    Private Sub FORM_MAIN_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Errors from DeleteUser are swallowed so they never cancel the close. This handler runs
        ' before FormClosed.
        Try
            DeleteUser()
        Catch ex As Exception
        End Try
    End Sub

End Class
