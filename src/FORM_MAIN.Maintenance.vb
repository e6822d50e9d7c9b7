Imports System.IO

Partial Public Class FORM_MAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies Store.mdb into BackupFolder.
    ''' </summary>
    Public Sub BackUp()
        OriginalDBPathAndFileNameToSave = My.Settings.DBPath & "\Store.mdb"
        FileName = "Store"
        CopyToBackupFolder()
    End Sub

    ''' <summary>
    ''' Copies the selected period database (the invoice list) into BackupFolder.
    ''' </summary>
    Public Sub BackUpInvoiceList()
        OriginalDBPathAndFileNameToSave = My.Settings.DBPath & "\" & My.Settings.SelectedInvoiceDBName & ".mdb"
        FileName = My.Settings.SelectedInvoiceDBName
        CopyToBackupFolder()
    End Sub

    ''' <summary>
    ''' OverwriteBackup keeps one copy under the database's own name; AddBackup adds a copy named
    ''' with the date and time.
    ''' </summary>
    Private Sub CopyToBackupFolder()
        TargetPath = My.Settings.BackupFolder
        If My.Settings.AddBackup = True Then
            TargetDBPathAndFileName = TargetPath & "\" & FileName & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".mdb"
        Else
            TargetDBPathAndFileName = TargetPath & "\" & FileName & ".mdb"
        End If
        Directory.CreateDirectory(TargetPath)
        File.Copy(OriginalDBPathAndFileNameToSave, TargetDBPathAndFileName, True)
    End Sub

    Public Sub ConfirmBackup()
        MessageBox.Show("The databases were saved in" & vbLf & My.Settings.BackupFolder, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Compacts Store.mdb and the selected period database: each into a temporary file, which then
    ''' takes the place of the original.
    ''' </summary>
    Public Sub RepairAndCompact()
        Dim Engine As New JRO.JetEngine
        Dim DBFile As String
        For Each DBFile In New String() {My.Settings.DBPath & "\Store.mdb", My.Settings.DBPath & "\" & My.Settings.SelectedInvoiceDBName & ".mdb"}
            Dim TempFile As String = DBFile & ".compact.mdb"
            If File.Exists(TempFile) Then File.Delete(TempFile)
            Engine.CompactDatabase(BuildConnectionStringVarPath(DBFile), BuildConnectionStringVarPath(TempFile))
            File.Copy(TempFile, DBFile, True)
            File.Delete(TempFile)
        Next
    End Sub

    ''' <summary>
    ''' Opens the address in the built-in browser when UseInternalBrowser is set, else in the
    ''' system's browser, and in the built-in one when that cannot be started.
    ''' </summary>
    Public Sub StartInternet(ByVal url As String)
        If My.Settings.UseInternalBrowser = False Then
            Try
                Process.Start(url)
                Exit Sub
            Catch ex As Exception
            End Try
        End If
        Try
            FormWebBrowser.Dispose()
        Catch ex As Exception
        End Try
        FormWebBrowser.Show()
        FormWebBrowser.ComboBoxURL.Text = url
        ' The start button navigates to the address, adding "http://" where it is missing.
        FormWebBrowser.ToolStripButtonStart.PerformClick()
    End Sub

    ''' <summary>
    ''' The orange licence label tells of an unlicensed copy; a valid key hides it.
    ''' </summary>
    Public Sub Licensed()
        LabelLicense.Visible = False
    End Sub

    Public Sub NotLicensed()
        LabelLicense.Visible = True
    End Sub

End Class
