''' <summary>
''' A dialog that collects file paths in ListBox1 and passes the selected one to an external signing
''' program chosen by My.Settings.SigningSoftware. Paths arrive by drag-and-drop from the shell or
''' through OpenFileDialog1, and both ways only append to the list. The Sign button sends control to
''' one of four launchers. Each launcher reuses the shared ProcessSigner component: it sets the
''' executable from a settings path, passes the quoted selected path, starts the program and removes
''' the entry from the list. If the start fails, the launcher offers to open that program's homepage
''' through FORM_MAIN.StartInternet. An item must be selected before signing.
''' </summary>
Public Class DialogSignDocument
    ''' <summary>
    ''' Resource lookup for message texts stored in the executing assembly's
    ''' MyBusiness.WinFormStrings resources; the texts are fetched by key, so they follow the UI
    ''' culture.
    ''' </summary>
    Dim rm As New System.Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly())

    Private Sub OK_Button_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles ButtonSign.Click

        Dim whichSigningSoftware As String = My.Settings.SigningSoftware

        ' The setting must equal one of the four literal names exactly; any other value, including
        ' an empty setting, falls to the warning below.
        Select Case whichSigningSoftware
            Case "DigiSigner"
                Try
                    ' A failed process start is handled inside the launcher. With no list item
                    ' selected, the launcher's SelectedItem.ToString throws before any Try of its
                    ' own, and this empty Catch absorbs the exception, so the click has no visible
                    ' effect.
                    StartDigiSigner()

                Catch ex As Exception
                End Try

            Case "Aloaha"
                Try
                    StartAloahaPDFSignator()
                Catch ex As Exception
                End Try

            Case "asignPDF"
                Try
                    StartasignPDF()
                Catch ex As Exception
                End Try

            Case "Other"
                Try
                    StartOtherSigningSoftware()
                Catch ex As Exception
                End Try

            Case Else
                MessageBox.Show(rm.GetString("String79"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select

    End Sub

    Private Sub Cancel_Button_Click( _
  ByVal sender As System.Object, _
  ByVal e As System.EventArgs) Handles Cancel_Button.Click

        ' Setting DialogResult tells a ShowDialog caller that the user cancelled; Close then
        ' dismisses the form.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub ListBox1_DragDrop(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) _
    Handles ListBox1.DragDrop

        Try
            ' For FileDrop the data is an array of full path strings. Folders are accepted as well
            ' as files, with no extension filter and no check for duplicates.
            Dim FilesOrDirectories As Array = e.Data.GetData(DataFormats.FileDrop)

            Dim FileOrDirectory As String

            For Each FileOrDirectory In FilesOrDirectories

                ListBox1.Items.Add(FileOrDirectory)
            Next

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ListBox1_DragEnter(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) _
    Handles ListBox1.DragEnter

        ' Offering Copy only for file drops means the drop handler above only ever receives file
        ' lists; any other payload shows the no-drop cursor.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub StartDigiSigner()

        ' ProcessSigner's StartInfo is overwritten on every launch, so only the last launcher's
        ' program and arguments remain in it.
        ProcessSigner.StartInfo.FileName = My.Settings.DigiSignerStartPath

        Dim selectedFile As String = ListBox1.SelectedItem.ToString

        ' Quotes keep a path with spaces as one argument; for example, C:\My Docs\a.pdf is passed
        ' as "C:\My Docs\a.pdf".
        ProcessSigner.StartInfo.Arguments = """" & selectedFile & """"

        Try
            ' Start the process.
            ProcessSigner.Start()

            ' Removal happens only after Start succeeds, so a file whose launch failed stays in
            ' the list to be retried.
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)

        Catch ex As Exception
            ' Start throws when the configured executable cannot be run, for example when the path
            ' is empty or wrong. OK opens the vendor page and Cancel does nothing.
            Dim result As DialogResult = MessageBox.Show(rm.GetString("String65") & vbLf & vbLf & rm.GetString("String69") & vbLf & vbLf & rm.GetString("String66"), "BusinessManager " & rm.GetString("String67"), MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

            Select Case result
                Case System.Windows.Forms.DialogResult.OK
                    Dim Homepage As String = ""
                    ' All three branches read the same setting, so the language has no effect on
                    ' the page opened for this program.
                    Select Case My.Settings.Language
                        Case "en"
                            Homepage = My.Settings.DigiSignerHomepage
                        Case "de"
                            Homepage = My.Settings.DigiSignerHomepage
                        Case Else
                            Homepage = My.Settings.DigiSignerHomepage
                    End Select
                    Try
                        FORM_MAIN.StartInternet(Homepage)
                    Catch ex1 As Exception
                    End Try

                Case System.Windows.Forms.DialogResult.Cancel

            End Select
        End Try
    End Sub

    Private Sub StartAloahaPDFSignator()

        ' Same flow as the DigiSigner launcher, with Aloaha's own settings and its own message
        ' keys.
        ProcessSigner.StartInfo.FileName = My.Settings.AloahaSignerStartPath

        Dim selectedFile As String = ListBox1.SelectedItem.ToString

        ProcessSigner.StartInfo.Arguments = """" & selectedFile & """"

        Try
            ' Start the process.
            ProcessSigner.Start()

            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)

        Catch ex As Exception
            Dim result As DialogResult = MessageBox.Show(rm.GetString("String72") & vbLf & vbLf & rm.GetString("String71"), "BusinessManager", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

            Select Case result
                Case System.Windows.Forms.DialogResult.OK
                    Dim Homepage As String = ""
                    ' A German interface gets the DE page; "en" and every other language get the
                    ' EN page.
                    Select Case My.Settings.Language
                        Case "en"
                            Homepage = My.Settings.AloahaHomepageEN
                        Case "de"
                            Homepage = My.Settings.AloahaHomepageDE
                        Case Else
                            Homepage = My.Settings.AloahaHomepageEN
                    End Select
                    Try
                        FORM_MAIN.StartInternet(Homepage)
                    Catch ex1 As Exception
                    End Try

                Case System.Windows.Forms.DialogResult.Cancel

            End Select
        End Try
    End Sub

    Private Sub StartasignPDF()

        ' Same flow as the other launchers; its failure message uses the same keys as the Aloaha
        ' launcher.
        ProcessSigner.StartInfo.FileName = My.Settings.asignPDFStartPath

        Dim selectedFile As String = ListBox1.SelectedItem.ToString

        ProcessSigner.StartInfo.Arguments = """" & selectedFile & """"

        Try
            ' Start the process.
            ProcessSigner.Start()

            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)

        Catch ex As Exception
            Dim result As DialogResult = MessageBox.Show(rm.GetString("String72") & vbLf & vbLf & rm.GetString("String71"), "BusinessManager", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

            Select Case result
                Case System.Windows.Forms.DialogResult.OK
                    Dim Homepage As String = ""
                    Select Case My.Settings.Language
                        Case "en"
                            Homepage = My.Settings.asignHomepageEN
                        Case "de"
                            Homepage = My.Settings.asignHomepageDE
                        Case Else
                            Homepage = My.Settings.asignHomepageEN
                    End Select
                    Try
                        FORM_MAIN.StartInternet(Homepage)
                    Catch ex1 As Exception
                    End Try

                Case System.Windows.Forms.DialogResult.Cancel

            End Select
        End Try
    End Sub
    Private Sub StartOtherSigningSoftware()

        ' The user configures this program's path in settings. Whatever is there is run with the
        ' quoted file path as its only argument.
        ProcessSigner.StartInfo.FileName = My.Settings.OtherSigningSoftwareStartPath

        Dim selectedFile As String = ListBox1.SelectedItem.ToString

        ProcessSigner.StartInfo.Arguments = """" & selectedFile & """"

        Try
            ' Start the process.
            ProcessSigner.Start()

            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)

        Catch ex As Exception
            Dim result As DialogResult = MessageBox.Show(rm.GetString("String70") & vbLf & vbLf & rm.GetString("String71"), "BusinessManager", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

            Select Case result
                Case System.Windows.Forms.DialogResult.OK
                    Dim Homepage As String = ""
                    Select Case My.Settings.Language
                        Case "en"
                            ' As with DigiSigner, one homepage setting serves every language.
                            Homepage = My.Settings.OtherSigningSoftwareHomepage
                        Case "de"
                            Homepage = My.Settings.OtherSigningSoftwareHomepage
                        Case Else
                            Homepage = My.Settings.OtherSigningSoftwareHomepage
                    End Select
                    Try
                        FORM_MAIN.StartInternet(Homepage)
                    Catch ex1 As Exception
                    End Try

                Case System.Windows.Forms.DialogResult.Cancel

            End Select
        End Try
    End Sub

    Private Sub ButtonFolderBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFolderBrowser.Click

        Try
            If (OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                Try
                    ' The filter is assigned after ShowDialog has returned, so it applies from the
                    ' next time the dialog is opened.
                    OpenFileDialog1.Filter = ".pdf-Files|*.pdf"
                    ' FileNames holds every path chosen in the dialog, and AddRange appends them
                    ' after any items already listed.
                    ListBox1.Items.AddRange(OpenFileDialog1.FileNames)

                Catch ex As Exception
                End Try
                Try
                    ' Selecting the last added path lets Sign work at once without the user
                    ' clicking in the list.
                    ListBox1.SelectedItem = ListBox1.Items(ListBox1.Items.Count - 1)
                Catch ex1 As Exception
                End Try
            End If
        Catch ex1 As Exception
        End Try


    End Sub

    Private Sub DialogSignDocument_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' An apostrophe typed in the form is blocked. The user sees an informational message, and
        ' Handled suppresses the character.
        If e.KeyChar = "'" Then
            MsgBox(FORM_MAIN.rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If
    End Sub

    Private Sub DialogSignDocument_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Dim location1 As New Point(0, 0)

            ' The form is centred only when it still sits at the origin, so a position set by the
            ' caller before Load is kept.
            If Me.Location = location1 Then
                Me.CenterToScreen()
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
