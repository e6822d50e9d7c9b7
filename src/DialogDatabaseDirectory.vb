''' <summary>
''' Lets the user choose the data folder and the image folder, writing each choice straight into
''' My.Settings and mirroring it in a text box. Load fills both boxes from the settings. The
''' standard buttons and the browse buttons each overwrite settings and then refresh their box.
''' Changing the data folder also moves the three PDF folders beneath it, while the image folder
''' changes alone.
''' </summary>
Public Class DialogDatabaseDirectory

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Only the result is reported here; no setting is written, because each button has already
        ' stored its choice.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Settings change at once, not on OK, so closing the dialog afterwards keeps the defaults. The
    ''' PDF folders are reset with the data folder so they stay beneath it. The defaults are those of
    ''' the settings: a folder with a drive letter cannot be opened under Mono.
    ''' </summary>
    Private Sub ButtonStandard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStandard.Click
        Try
            My.Settings.DBPath = "/var/tmp/MyBusiness/BusinessServerData"
            My.Settings.PDFInvoicePath = "/var/tmp/MyBusiness/BusinessServerData/PDFInvoices"
            My.Settings.PDFLieferscheinPath = "/var/tmp/MyBusiness/BusinessServerData/PDFDelivery"
            My.Settings.PDFOffertPath = "/var/tmp/MyBusiness/BusinessServerData/PDFOffer"
            ' The box is read back from the setting just stored, so it shows what the setting now
            ' holds.
            TextBoxDBDir.Text = My.Settings.DBPath
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonStandardImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStandardImg.Click
        Try
            My.Settings.ImagePath = "/var/tmp/MyBusiness/BusinessServerData/Images"
            TextBoxImageDir.Text = My.Settings.ImagePath
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonChangeDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeDir.Click
        FolderBrowserDialogDBDir.RootFolder = Environment.SpecialFolder.MyComputer
        Try
            ' If this assignment throws, the browser still opens, just without the current folder
            ' preselected.
            FolderBrowserDialogDBDir.SelectedPath = My.Settings.DBPath
        Catch ex As Exception

        End Try
        Try
            ' Cancelling the browser leaves all four settings unchanged; an exception partway
            ' through can leave some of them already changed.
            If FolderBrowserDialogDBDir.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                My.Settings.DBPath = FolderBrowserDialogDBDir.SelectedPath
                ' Subfolders are joined with a backslash, so choosing C:\Data gives
                ' C:\Data\PDFInvoices, C:\Data\PDFDelivery and C:\Data\PDFOffer.
                My.Settings.PDFInvoicePath = FolderBrowserDialogDBDir.SelectedPath & "\PDFInvoices"
                My.Settings.PDFLieferscheinPath = FolderBrowserDialogDBDir.SelectedPath & "\PDFDelivery"
                My.Settings.PDFOffertPath = FolderBrowserDialogDBDir.SelectedPath & "\PDFOffer"
                TextBoxDBDir.Text = My.Settings.DBPath
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonChangeImageDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeImageDir.Click
        FolderBrowserDialogImgDir.RootFolder = Environment.SpecialFolder.MyComputer
        Try
            FolderBrowserDialogImgDir.SelectedPath = My.Settings.ImagePath
        Catch ex As Exception
        End Try
        Try
            If FolderBrowserDialogImgDir.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' Only the image folder moves; the PDF folders stay tied to the data folder.
                My.Settings.ImagePath = FolderBrowserDialogImgDir.SelectedPath
                TextBoxImageDir.Text = My.Settings.ImagePath
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub DialogDatabaseDirectory_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = "'" Then
            MsgBox(FORM_MAIN.rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            ' Marking the key as handled keeps the apostrophe from being typed after the message
            ' is shown.
            e.Handled = True
        End If
    End Sub

    Private Sub DialogDatabaseDirectory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxDBDir.Text = My.Settings.DBPath
        TextBoxImageDir.Text = My.Settings.ImagePath
    End Sub
End Class
