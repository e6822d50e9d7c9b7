' Runs the main window's start-up and holds its menu and toolbar handlers. Load first does
' one-time registry setup. It then compares the number of CompUser rows with a limit decrypted
' from the registry, adds a row for the current user when below that limit, applies the
' product-key and trial state to the controls, asks for a start-up password if one is stored, and
' finally loads company data and the counters. The shared OleDb connection and command are opened
' only when closed and are closed in a Finally after each statement. Most menu handlers dispose a
' dialog and then open it again.
Imports System.Data.OleDb
Imports System.Globalization
Imports System.Threading
Imports Microsoft.Win32
Imports System.Resources
Partial Public Class FORM_MAIN
    Inherits System.Windows.Forms.Form

    Private Sub FORM_MAIN_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Under Mono the labels bound to My.Settings follow a changed setting only through this.
        FollowSettings(Me)
        Application.AddMessageFilter(New MonoMessageBoxKeys())

        ' This must run before the limit is read below, because on a first run it is what writes
        ' the UserBM registry value.
        FirstInitialization()

        ' Connection money_erdBM.mdb
        OleDbConnectionStore.ConnectionString = (ModuleDBConn.getConnStore)

        ' WieOft is the number of CompUser rows counted before this instance adds its own row.
        Dim WieOft As Short

        Try
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                Try
                    ' A failed Open is swallowed here, but ExecuteScalar then throws and the outer
                    ' Catch sets WieOft to 0, so an unreachable database never blocks start-up at
                    ' this point.
                    OleDbConnectionStore.Open()
                Catch ex As Exception

                End Try
            End If
            Dim sqlAnzahl As String = "SELECT COUNT(CompUser) FROM CompUser"
            OleDbCommandStore.CommandText = sqlAnzahl
            ' The scalar COUNT result is converted implicitly to Short.
            WieOft = OleDbCommandStore.ExecuteScalar
        Catch ex As Exception
            WieOft = 0
        Finally
            OleDbConnectionStore.Close()
        End Try

        'Lizenz abfragen
        Dim GruenderKey As Object
        Dim RegKeyG As RegistryKey
        Dim Lizenz As Short
        ' A missing key makes OpenSubKey return Nothing and GetValue throw. Any failure here,
        ' including decryption or conversion, falls back to a limit of 5, the same value
        ' CreateUserKey writes on a first run.
        Try
            RegKeyG = Registry.CurrentUser.OpenSubKey("Software\Pelnorix\UserBM", False)
            GruenderKey = RegKeyG.GetValue("UserBM")
            GruenderKey = Decrypt(GruenderKey)
            Lizenz = CInt(GruenderKey)
        Catch ex As Exception
            Lizenz = 5
        End Try

        'WieOft im Vergleich zu Lizenz testen
        If (WieOft >= Lizenz) Then
            MessageBox.Show(rm.GetString("String116") & " " & CStr(Lizenz) & " " & rm.GetString("String117") & vbLf & CStr(WieOft) & " " & rm.GetString("String119") & vbLf & vbLf & rm.GetString("String118"), "BusinessManager", MessageBoxButtons.OK, _
                      MessageBoxIcon.Exclamation, _
                      MessageBoxDefaultButton.Button1)
            Me.Close()
        Else
            'neuer Eintrag in Datenbank, deshwegen reinrechnen
            Try
                If OleDbConnectionStore.State = ConnectionState.Closed Then
                    Try
                        OleDbConnectionStore.Open()
                    Catch ex As Exception

                    End Try
                End If
                Dim sql As String = "INSERT INTO CompUser (CompUser) VALUES (?)"
                OleDbCommandStore.CommandText = sql
                OleDbCommandStore.Parameters.Clear()
                ' The OleDb provider binds ? placeholders by position, so the parameter name is
                ' only a label.
                OleDbCommandStore.Parameters.AddWithValue("@CompUser", My.User.Name)
                OleDbCommandStore.ExecuteNonQuery()
            Catch ex As Exception

            Finally
                ' Parameters are cleared again so the next statement on the shared command starts
                ' with none.
                OleDbCommandStore.Parameters.Clear()
                OleDbConnectionStore.Close()
            End Try
        End If

        Try
            ' CheckProductKey runs before InstallTimeOut and LicensedVersion are read below, and
            ' any exception it raises is ignored.
            CheckProductKey()
        Catch ex As Exception

        End Try

        Select Case InstallTimeOut
            Case False
                lockstatus(False)
            Case True
                lockstatus(True)
        End Select

        ' Only the "SE" value hides the showcase items. Any other value, including an empty one,
        ' shows them.
        Select Case LicensedVersion
            Case "SE"
                ShowcaseToolStripMenuItem.Visible = False
                ToolStripButtonShowcase.Visible = False
                ToolStripSeparator11.Visible = False
            Case Else
                ShowcaseToolStripMenuItem.Visible = True
                ToolStripButtonShowcase.Visible = True
                ToolStripSeparator11.Visible = True
        End Select

        ' The account server button and its separator follow the user setting on every start.
        If My.Settings.ShowAccountServerButton = True Then
            ButtonAccountServer.Visible = True
            ToolStripSeparator6.Visible = True
        Else
            ButtonAccountServer.Visible = False
            ToolStripSeparator6.Visible = False
        End If

        If StartUpPasswordRequired() = True Then
            ' Without the right password the program ends here.
            If LoginFormStart.ShowDialog() <> DialogResult.OK Then
                Me.Close()
                Exit Sub
            End If
        End If

        Try
            ' Both adapters get the same connection string as the shared store connection before
            ' the company table is filled.
            Me.TableAdapterManager.Connection.ConnectionString = (ModuleDBConn.getConnStore)
            Me.CompanyTableAdapter.Connection.ConnectionString = (ModuleDBConn.getConnStore)
        Catch ex As Exception

        End Try

        Try
            ' If Fill fails, the Company table stays as it was and start-up continues.
            Me.CompanyTableAdapter.Fill(Me.StoreDataSetCompanyIN.Company)
        Catch ex As Exception

        End Try

        ' Both status labels stay hidden until a handler such as ButtonProducts_Click sets text
        ' and shows them.
        StatusLabelInvoiceNumber.Visible = False
        StatusLabelWait.Visible = False

        ' The counters and period queries run in this order, and none of them is wrapped in a Try
        ' here.
        CountInvoices()
        GetInvoicesPeriod()
        CountLieferscheine()
        GetLieferscheinPeriod()
        CountArticles()
        CountCustomers()
        CountOfferte()
        GetOffertePeriod()
        CountSuppliers()

        Try
            RefreshGroupBoxInfo()
        Catch ex As Exception

        End Try

        Try
            UpdateLinkLabelSigner()
        Catch ex As Exception

        End Try

        Try
            SignerSoftwareInstalledCheck()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Removes every CompUser row whose value equals My.User.Name, so rows added by several
    ''' instances under the same user name all go at once. This undoes the insert made in Load.
    ''' </summary>
    Private Sub DeleteUser()
        Try
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                Try
                    OleDbConnectionStore.Open()
                Catch ex As Exception

                End Try
            End If
            Dim sql As String = "DELETE FROM CompUser WHERE CompUser = ?"
            OleDbCommandStore.CommandText = sql
            OleDbCommandStore.Parameters.Clear()
            OleDbCommandStore.Parameters.AddWithValue("@CompUser", My.User.Name)
            OleDbCommandStore.ExecuteNonQuery()
        Catch ex As Exception

        Finally
            OleDbCommandStore.Parameters.Clear()
            OleDbConnectionStore.Close()
        End Try
    End Sub
    ''' <summary>
    ''' True disables the same eighteen buttons and menu items that False enables, and only True
    ''' also shows a message. Visibility set in Load is left unchanged.
    ''' </summary>
    Public Sub lockstatus(ByVal lock As Boolean)
        Select Case lock
            Case False
                ButtonCustomers.Enabled = True
                ButtonProducts.Enabled = True
                ButtonSupplier.Enabled = True
                ButtonInvoice.Enabled = True
                ButtonInvoiceList.Enabled = True
                ToolStripButtonShowcase.Enabled = True
                InternetToolStripMenuItem.Enabled = True
                OptionsToolStripMenuItem.Enabled = True
                ButtonAccountServer.Enabled = True
                ButtonBackup.Enabled = True
                ButtonCalculator.Enabled = True
                CustomersToolStripMenuItem.Enabled = True
                ArticlesToolStripMenuItem.Enabled = True
                InvoiceToolStripMenuItem.Enabled = True
                SignatureToolStripMenuItem.Enabled = True
                SuppliersToolStripMenuItem.Enabled = True
                ReportsToolStripMenuItem.Enabled = True
                ShowcaseToolStripMenuItem.Enabled = True
            Case True
                ButtonCustomers.Enabled = False
                ButtonProducts.Enabled = False
                ButtonInvoice.Enabled = False
                ButtonInvoiceList.Enabled = False
                ButtonSupplier.Enabled = False
                ToolStripButtonShowcase.Enabled = False
                InternetToolStripMenuItem.Enabled = False
                OptionsToolStripMenuItem.Enabled = False
                CustomersToolStripMenuItem.Enabled = False
                ArticlesToolStripMenuItem.Enabled = False
                InvoiceToolStripMenuItem.Enabled = False
                SignatureToolStripMenuItem.Enabled = False
                SuppliersToolStripMenuItem.Enabled = False
                ReportsToolStripMenuItem.Enabled = False
                ShowcaseToolStripMenuItem.Enabled = False
                ButtonAccountServer.Enabled = False
                ButtonBackup.Enabled = False
                ButtonCalculator.Enabled = False
                MessageBox.Show(rm.GetString("String55") & vbLf & rm.GetString("String56"), "BusinessManager", MessageBoxButtons.OK, _
                        MessageBoxIcon.Asterisk)
        End Select
    End Sub
    Private Function App_PrevInstance() As Boolean
        ' GetProcessesByName includes this process, so an upper bound above 0 means at least two
        ' processes share the name.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            App_PrevInstance = True
            Exit Function
        Else
            App_PrevInstance = False
        End If
    End Function
    ''' <summary>
    ''' Returns True when the SecurityBM key holds a value named after the current user. If the key
    ''' is missing, GetValue throws on Nothing, and the swallowed exception leaves ReadPassword at
    ''' "", which gives False.
    ''' </summary>
    Private Function StartUpPasswordRequired() As Boolean
        Dim ReadPassword As Object = ""
        Dim key As RegistryKey
        Dim User As String = My.User.Name.ToString
        'Check nach dem Passwort
        Try
            Try
                key = Registry.CurrentUser.OpenSubKey("Software\Pelnorix\SecurityBM", False)
                ReadPassword = key.GetValue(User)
                key.Close()
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try

        If ReadPassword <> String.Empty Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Stores this user's start-up password where StartUpPasswordRequired and LoginFormStart look
    ''' for it: encrypted, in a SecurityBM value named My.User.Name. An empty answer removes it.
    ''' </summary>
    Private Sub PasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasswordToolStripMenuItem.Click
        ' InputBox also returns an empty string on Cancel, so cancelling removes an existing
        ' password.
        ToolStrip1.Refresh()
        Dim Password As String = InputBox("Start-up password for " & My.User.Name & ":" & vbLf & vbLf & "Leave empty for no password.", "BusinessManager")
        Try
            ' CreateSubKey opens the key for writing, creating it first when absent.
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Pelnorix\SecurityBM")
            If Password = String.Empty Then
                ' Passing False makes DeleteValue silent when no password was stored.
                key.DeleteValue(My.User.Name, False)
            Else
                key.SetValue(My.User.Name, Encrypt(Password))
            End If
            key.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads InstInit and picks a branch. A missing key or an unreadable value lands in the Catch,
    ''' which selects the first-run branch. After either the first-run branch or Case Else,
    ''' InstInitAus writes the value matched by the empty Case "7341", so later starts skip the
    ''' setup.
    ''' </summary>
    Private Sub FirstInitialization()
        Dim Init As String
        'Init check:
        Dim ObjInit As Object
        Dim keyG As RegistryKey
        Try
            keyG = Registry.CurrentUser.OpenSubKey("Software\BeltaVik\BusinessManager", False)
            ObjInit = keyG.GetValue("InstInit")
            Init = ObjInit
            keyG.Close()
        Catch ex As Exception
            Init = "5379"
        End Try

        ' An existing key without the value leaves Init as Nothing, which matches neither literal
        ' and goes to Case Else.
        Select Case Init
            Case "5379"
                Try
                    'Insbesondere wird das Datum festgelegt
                    SetInstallDate()
                Catch ex As Exception

                End Try
                Try
                    CreateUserKey()
                Catch ex As Exception

                End Try
                Try


                Catch ex As Exception

                End Try
                'Einmalige Systeminitialisierung abgeschlossen
                InstInitAus()
            Case "7341"
            Case Else
                'Mögliche Fehler abfangen
                InstInitAus()
        End Select
    End Sub
    ''' <summary>
    ''' Writes today's date as its string form and a status text, both encrypted, into SecurityBM.
    ''' Any registry failure is swallowed, so nothing is stored.
    ''' </summary>
    Private Sub SetInstallDate()
        Try
            Dim RKey As RegistryKey
            Dim RKGood As RegistryKey
            ' The Software key is opened writable because CreateSubKey on a read-only key throws.
            RKey = Registry.CurrentUser.OpenSubKey("Software", True)
            RKGood = RKey.CreateSubKey("Pelnorix\SecurityBM")
            Dim time As Date = Today
            RKGood.SetValue("Ind", Encrypt(time.ToString))
            RKGood.SetValue("Stat", Encrypt("AccountServerTestPeriod"))
            'Lizenz für AccountServerValue
            RKey.Close()
            RKGood.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Seeds the UserBM value with the encrypted limit 5 that Load later decrypts and compares with
    ''' the CompUser count.
    ''' </summary>
    Private Sub CreateUserKey()
        Try
            Dim RKey As RegistryKey
            Dim RKGood As RegistryKey
            RKey = Registry.CurrentUser.OpenSubKey("Software", True)
            RKGood = RKey.CreateSubKey("Pelnorix\UserBM")
            RKGood.SetValue("UserBM", Encrypt(CStr(5)))
            RKey.Close()
            RKGood.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Records the InstInit value that makes FirstInitialization do nothing on later starts.
    ''' </summary>
    Private Sub InstInitAus()
        Dim RKey As RegistryKey
        Dim RKSys As RegistryKey
        'Systemkonfiguration
        Try
            RKey = Registry.CurrentUser.OpenSubKey("Software", True)
            RKSys = RKey.CreateSubKey("BeltaVik\BusinessManager")
            RKSys.SetValue("InstInit", "7341")
            RKey.Close()
            RKSys.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ButtonOff_Click(sender As Object, e As EventArgs) Handles ButtonOff.Click
        Try
            ' Under Mono, Application.Exit raises no FormClosed (backup and compacting on close):
            ' the main window is closed first.
            Me.Close()
            Application.Exit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonCalculator_Click(sender As Object, e As EventArgs) Handles ButtonCalculator.Click
        Try
            ' Kill throws when the process was never started or has exited. The Finally still
            ' starts it, so a running calculator is replaced by a new one.
            ProcessCalculator.Kill()
        Catch ex As Exception

        Finally
            Try
                ProcessCalculator.Start()
            Catch ex As Exception

            End Try
        End Try
    End Sub

    Private Sub ButtonProducts_Click(sender As Object, e As EventArgs) Handles ButtonProducts.Click
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor
        Try
            ' A disposed default form instance is recreated on its next access, so Show opens a
            ' fresh dialog instead of a reused one.
            DialogProducts.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogProducts.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if an event is wired to it elsewhere.
    ''' </summary>
    Private Sub ChangeDirectoriesToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            DialogDatabaseDirectory.Dispose()
        Catch ex As Exception

        End Try
        Try
            ' ShowDialog blocks until the directory dialog closes.
            DialogDatabaseDirectory.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ArticlesAndServicesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArticlesAndServicesToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        'Ladebalken anzeigen
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor
        Try
            DialogProducts.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogProducts.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DirectoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DirectoryToolStripMenuItem.Click
        ToolStrip1.Refresh()
        Try
            DialogDatabaseDirectory.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogDatabaseDirectory.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonBackup_Click(sender As Object, e As EventArgs) Handles ButtonBackup.Click
        ToolStrip1.Refresh()
        Try
            DialogBackup.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogBackup.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SupplierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupplierToolStripMenuItem.Click
        ToolStrip1.Refresh()
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Both supplier entry points share this dispose-then-show sequence.
            DialogSupplier.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogSupplier.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonSupplier_Click(sender As Object, e As EventArgs) Handles ButtonSupplier.Click
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor
        Try
            DialogSupplier.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogSupplier.Show()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SupplierSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupplierSettingsToolStripMenuItem.Click
        ToolStrip1.Refresh()
        Try
            DialogSupplierSettings.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogSupplierSettings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SettingsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem1.Click
        ToolStrip1.Refresh()
        Try
            DialogCustomersSettings.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogCustomersSettings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub MenuProgramSettings_Click(sender As Object, e As EventArgs) Handles MenuProgramSettings.Click
        ToolStrip1.Refresh()
        Try
            DialogProgramSettings.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogProgramSettings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Internet > Settings opens the program settings on their Internet tab (browser choice,
    ''' search page, home page).
    ''' </summary>
    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        ToolStrip1.Refresh()
        Try
            DialogProgramSettings.Dispose()
        Catch ex As Exception
        End Try
        Try
            ' The tab is selected after Dispose, on the recreated instance. Selecting it before
            ' disposal would be lost with the old form.
            DialogProgramSettings.TabControlColumns.SelectedTab = DialogProgramSettings.Internet
            DialogProgramSettings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ProductSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductSettingsToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        Try
            DialogProductsSettings.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogProductsSettings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GermanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GermanToolStripMenuItem.Click
        ToolStrip1.Refresh()
        ' The language switch is done by ChangeToDE, and this handler only repaints the tool strip
        ' first.
        ChangeToDE()
    End Sub

    Private Sub EnglishToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglishToolStripMenuItem.Click
        ToolStrip1.Refresh()
        ChangeToEN()
    End Sub
    Private Sub ChangeToDE()
        My.Settings.Language = "de"
        My.Settings.AccountServerHomePage = "http://www.ledgerhub-de.example"
        ' The UI culture is set before InitializeResources, so the resource reload uses the new
        ' language. The home page setting changes together with the language.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
        InitializeResources()
    End Sub

    Private Sub ChangeToEN()
        My.Settings.Language = "en"
        My.Settings.AccountServerHomePage = "http://www.ledgerhub-en.example"
        ' Mirrors ChangeToDE with "en" for the language, the home page setting and the culture.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        InitializeResources()
    End Sub
End Class
