' Shows three date ranges on the main window: the earliest and latest dates from the invoice,
' delivery note and offer tables. It also shows which signing software is configured and whether
' its program file is present, and it handles the menu and link clicks that open dialogs. The
' three period methods share one OleDb connection and command. Each sets the connection string,
' opens the connection, runs a MIN and a MAX scalar query into form-level fields, closes the
' connection and then formats both values by My.Settings.Language. Most dialog handlers dispose
' the default form instance before showing it, so the next access to that default instance creates
' a new form with freshly loaded state. Exceptions in the click handlers are swallowed.
Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO

Partial Public Class FORM_MAIN
    Inherits System.Windows.Forms.Form

#Region "Methods"

#Region "SubMethods"

    ''' <summary>
    ''' Fills LabelPeriod with the invoice date range. Any failure that escapes the inner Try blocks
    ''' replaces the label with the String75 resource text followed by ": ----".
    ''' </summary>
    Public Sub GetInvoicesPeriod()
        Try
            ' The connection string is set on every call, so a changed database path takes effect
            ' the next time the period is read.
            OleDbConnectionInvoices.ConnectionString = getConnInvoices()
            ' The State check means an already open connection is reused rather than opened twice,
            ' which would throw.
            If OleDbConnectionInvoices.State = ConnectionState.Closed Then
                OleDbConnectionInvoices.Open()
            End If

            'GET MIN DATEINVOICES DATE
            Try
                Dim cmd As String = ("SELECT MIN(InvoiceDate) FROM Invoices")
                OleDbCommandInvoices.CommandText = cmd
                ' ExecuteScalar returns the single aggregate value. If the query or the assignment
                ' fails, MinDate falls back to "-" below and the outer block carries on.
                MinDate = OleDbCommandInvoices.ExecuteScalar
            Catch ex As Exception
                MinDate = ("-")
            End Try

            'GET MAX DATEINVOICES DATE
            Try
                Dim cmd As String = ("SELECT MAX(InvoiceDate) FROM Invoices")
                OleDbCommandInvoices.CommandText = cmd
                MaxDate = OleDbCommandInvoices.ExecuteScalar
            Catch ex As Exception
                MaxDate = ("-")
            End Try

            ' Closing here releases the database before the label is formatted. The Finally block
            ' closes again on every path, including failures before this line, and closing an
            ' already closed OleDbConnection does nothing.
            OleDbConnectionInvoices.Close()
            'END READ MIN AND MAX DATE

            'GET LANGUAGE SETTTING and SET CULTURE
            Select Case My.Settings.Language
                ' "d" is the short date pattern of the culture: month/day/year for en-US and
                ' day.month.year for de-DE. Any language value other than the German ones falls
                ' through to en-US.
                Case "en", "en-EN"
                    LabelPeriod.Text = "" + MinDate.ToString("d", New CultureInfo("en-US")) + " - " + MaxDate.ToString("d", New CultureInfo("en-US"))
                Case "de", "de-DE"
                    LabelPeriod.Text = "" + MinDate.ToString("d", New CultureInfo("de-DE")) + " - " + MaxDate.ToString("d", New CultureInfo("de-DE"))
                Case Else
                    LabelPeriod.Text = "" + MinDate.ToString("d", New CultureInfo("en-US")) + " - " + MaxDate.ToString("d", New CultureInfo("en-US"))
            End Select
            'END GET LANGUAGE AND SET CULTURE
        Catch ex As Exception
            ' A failure while formatting the fallback values also ends here, so the label shows
            ' either a full range or this placeholder and never a half-built text.
            LabelPeriod.Text = rm.GetString("String75") + ": ----"
        Finally
            OleDbConnectionInvoices.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as GetInvoicesPeriod for the DeliveryNotes table. It writes MinDateLS and
    ''' MaxDateLS and shows them in LabelPeriodLS.
    ''' </summary>
    Public Sub GetLieferscheinPeriod()
        Try
            ' This method uses the same shared connection and command objects as the invoice and
            ' offer period methods, so calls must not overlap.
            OleDbConnectionInvoices.ConnectionString = getConnInvoices()
            If OleDbConnectionInvoices.State = ConnectionState.Closed Then
                OleDbConnectionInvoices.Open()
            End If

            'GET MIN LS DATE
            Try
                Dim cmd As String = ("SELECT MIN(DeliveryNoteDate) FROM DeliveryNotes")
                OleDbCommandInvoices.CommandText = cmd
                ' If the query or the assignment fails, MinDateLS is set to "-" and the maximum is
                ' still read.
                MinDateLS = OleDbCommandInvoices.ExecuteScalar
            Catch ex As Exception
                MinDateLS = ("-")
            End Try

            'GET MAX LS DATE
            Try
                Dim cmd As String = ("SELECT MAX(DeliveryNoteDate) FROM DeliveryNotes")
                OleDbCommandInvoices.CommandText = cmd
                MaxDateLS = OleDbCommandInvoices.ExecuteScalar
            Catch ex As Exception
                MaxDateLS = ("-")
            End Try

            ' The connection is closed before formatting, and the Finally block repeats the close
            ' on every exit path.
            OleDbConnectionInvoices.Close()
            'END READ MIN AND MAX DATE

            'GET LANGUAGE SETTTING and SET CULTURE
            Select Case My.Settings.Language
                ' The cultures are picked the same way as for invoices: only "de" or "de-DE" give
                ' the German short date.
                Case "en", "en-EN"
                    LabelPeriodLS.Text = "" + MinDateLS.ToString("d", New CultureInfo("en-US")) + " - " + MaxDateLS.ToString("d", New CultureInfo("en-US"))
                Case "de", "de-DE"
                    LabelPeriodLS.Text = "" + MinDateLS.ToString("d", New CultureInfo("de-DE")) + " - " + MaxDateLS.ToString("d", New CultureInfo("de-DE"))
                Case Else
                    LabelPeriodLS.Text = "" + MinDateLS.ToString("d", New CultureInfo("en-US")) + " - " + MaxDateLS.ToString("d", New CultureInfo("en-US"))
            End Select
            'END GET LANGUAGE AND SET CULTURE
        Catch ex As Exception
            ' The same String75 placeholder as for invoices marks a failed read or format.
            LabelPeriodLS.Text = rm.GetString("String75") + ": ----"
        Finally
            OleDbConnectionInvoices.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the two methods above for the Offerte table and its OffertDate column,
    ''' showing the range in LabelPeriodOfferte.
    ''' </summary>
    Public Sub GetOffertePeriod()
        Try
            ' The invoice connection string is also used here, so offers are read from the same
            ' database as invoices and delivery notes.
            OleDbConnectionInvoices.ConnectionString = getConnInvoices()
            If OleDbConnectionInvoices.State = ConnectionState.Closed Then
                OleDbConnectionInvoices.Open()
            End If

            'GET MIN Offerte DATE
            Try
                Dim cmd As String = ("SELECT MIN(OffertDate) FROM Offerte")
                OleDbCommandInvoices.CommandText = cmd
                ' A failed query or assignment leaves MinDateOfferte as "-".
                MinDateOfferte = OleDbCommandInvoices.ExecuteScalar
            Catch ex As Exception
                MinDateOfferte = ("-")
            End Try

            'GET MAX Offerte DATE
            Try
                Dim cmd As String = ("SELECT MAX(OffertDate) FROM Offerte")
                OleDbCommandInvoices.CommandText = cmd
                MaxDateOfferte = OleDbCommandInvoices.ExecuteScalar
            Catch ex As Exception
                MaxDateOfferte = ("-")
            End Try

            ' The connection is closed before the label is built, and the Finally block closes it
            ' again on every path.
            OleDbConnectionInvoices.Close()
            'END READ MIN AND MAX DATE of Offerte

            'GET LANGUAGE SETTTING and SET CULTURE
            Select Case My.Settings.Language
                ' German formatting applies only to "de" and "de-DE"; every other value uses
                ' en-US.
                Case "en", "en-EN"
                    LabelPeriodOfferte.Text = "" + MinDateOfferte.ToString("d", New CultureInfo("en-US")) + " - " + MaxDateOfferte.ToString("d", New CultureInfo("en-US"))
                Case "de", "de-DE"
                    LabelPeriodOfferte.Text = "" + MinDateOfferte.ToString("d", New CultureInfo("de-DE")) + " - " + MaxDateOfferte.ToString("d", New CultureInfo("de-DE"))
                Case Else
                    LabelPeriodOfferte.Text = "" + MinDateOfferte.ToString("d", New CultureInfo("en-US")) + " - " + MaxDateOfferte.ToString("d", New CultureInfo("en-US"))
            End Select
            'END GET LANGUAGE AND SET CULTURE
        Catch ex As Exception
            ' The offer label gets the same placeholder text on failure.
            LabelPeriodOfferte.Text = rm.GetString("String75") + ": ----"
        Finally
            OleDbConnectionInvoices.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sets the link label to the display name of the configured signing software. Any
    ''' SigningSoftware value other than the five listed leaves the label text unchanged.
    ''' </summary>
    Private Sub UpdateLinkLabelSigner()
        Select Case My.Settings.SigningSoftware
            Case Is = "DigiSigner"
                LinkLabelSigner.Text = "DigiSigner"
            Case Is = "Aloaha"
                LinkLabelSigner.Text = "Aloaha PDF Signator"
            Case Is = "asignPDF"
                LinkLabelSigner.Text = "a.sign PDF [A-Trust]"
            Case Is = "Other"
                ' Only the exact value "de" selects German here, so "de-DE" gets the English text,
                ' unlike the period methods.
                Select Case My.Settings.Language
                    Case Is = "en"
                        LinkLabelSigner.Text = "Other Software"
                    Case Is = "de"
                        LinkLabelSigner.Text = "Andere Software"
                    Case Else
                        LinkLabelSigner.Text = "Other Software"
                End Select
            Case Is = "None"
                Select Case My.Settings.Language
                    Case Is = "en"
                        LinkLabelSigner.Text = "None"
                    Case Is = "de"
                        LinkLabelSigner.Text = "Keine Signierung"
                    Case Else
                        LinkLabelSigner.Text = "None"
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Reads two display settings. The first one controls the signer box alone, and the second one
    ''' shows or hides the article, customer and supplier boxes together.
    ''' </summary>
    Private Sub RefreshGroupBoxInfo()
        Dim bShowSigner As Boolean = My.Settings.ShowSignerInfoBox
        Dim bShowArtCust As Boolean = My.Settings.ShowArticlesandCustInfoBox
        Select Case bShowSigner
            Case False
                GroupBoxSigner.Visible = False
            Case True
                GroupBoxSigner.Visible = True
            Case Else
                GroupBoxSigner.Visible = True
        End Select
        Select Case bShowArtCust
            Case False
                GroupBoxArticles.Visible = False
                GroupBoxCustomers.Visible = False
                GroupBoxSuppliers.Visible = False
            Case True
                GroupBoxArticles.Visible = True
                GroupBoxCustomers.Visible = True
                GroupBoxSuppliers.Visible = True
            Case Else
                GroupBoxArticles.Visible = True
                GroupBoxCustomers.Visible = True
                GroupBoxSuppliers.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Shows a coloured indicator for whether the configured signer's start file exists. For "None"
    ''' the indicator is hidden and its tooltip cleared instead.
    ''' </summary>
    Public Sub SignerSoftwareInstalledCheck()
        Dim sCheck As String = String.Empty
        Select Case My.Settings.SigningSoftware
            Case Is = "DigiSigner"
                sCheck = My.Settings.DigiSignerStartPath
                ' Each of the four named signers makes the panel visible with a help cursor, so
                ' the tooltip set below explains the colour.
                PanelSignerInstalled.Visible = True
                PanelSignerInstalled.Cursor = Cursors.Help
            Case Is = "Aloaha"
                sCheck = My.Settings.AloahaSignerStartPath
                PanelSignerInstalled.Visible = True
                PanelSignerInstalled.Cursor = Cursors.Help
            Case Is = "asignPDF"
                sCheck = My.Settings.asignPDFStartPath
                PanelSignerInstalled.Visible = True
                PanelSignerInstalled.Cursor = Cursors.Help
            Case Is = "Other"
                sCheck = My.Settings.OtherSigningSoftwareStartPath
                PanelSignerInstalled.Visible = True
                PanelSignerInstalled.Cursor = Cursors.Help
            Case Is = "None"
                PanelSignerInstalled.Visible = False
                PanelSignerInstalled.Cursor = Cursors.Default
                Me.ToolTip1.SetToolTip(Me.PanelSignerInstalled, "")
                ' Exit Sub skips the file check, so the colour of the hidden panel stays as it was
                ' last set.
                Exit Sub
        End Select 'Keine Signierung

        ' File.Exists returns False both for a missing file and for a path that cannot be checked,
        ' so both cases show the "missing" colour.
        Dim bExist As Boolean = IO.File.Exists(sCheck)

        Select Case bExist
            Case False
                ' The "missing" colour depends on the theme: Crimson when the BackColor setting is
                ' DarkSlateBlue, otherwise Orange. Both colours use the String77 tooltip.
                Select Case My.Settings.BackColor = Drawing.Color.DarkSlateBlue
                    Case True
                        PanelSignerInstalled.BackColor = Color.Crimson
                        Me.ToolTip1.SetToolTip(Me.PanelSignerInstalled, rm.GetString("String77"))
                    Case Else
                        PanelSignerInstalled.BackColor = Color.Orange
                        Me.ToolTip1.SetToolTip(Me.PanelSignerInstalled, rm.GetString("String77"))
                End Select
            Case True
                ' Lime with the String78 tooltip marks a start file that was found.
                PanelSignerInstalled.BackColor = Color.Lime
                Me.ToolTip1.SetToolTip(Me.PanelSignerInstalled, rm.GetString("String78"))
        End Select
    End Sub

#End Region

    ''' <summary>
    ''' Opens a new modal sign dialog. A failure to dispose or to show it is ignored.
    ''' </summary>
    Private Sub SignDocumentToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SignDocumentToolStripMenuItem.Click
        Try
            DialogSignDocument.Dispose()
        Catch ex As Exception

        End Try
        'DIALOG SIGN
        Try
            DialogSignDocument.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Selects a.sign PDF as the signing software and then opens its settings dialog.
    ''' </summary>
    Private Sub AsignPDFATrustToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AsignPDFATrustToolStripMenuItem.Click

        ' The setting is written first, because UpdateLinkLabelSigner and
        ' SignerSoftwareInstalledCheck below both read it.
        My.Settings.SigningSoftware = ("asignPDF")

        ' The other four signer menu items are unchecked so that only one choice looks selected.
        DigiSignerToolStripMenuItem.Checked = False
        AloahaPDFSignatorToolStripMenuItem.Checked = False
        MenuItemOther.Checked = False
        MenuItemNone.Checked = False

        ' Each step sits in its own Try, so a failed label update or file check still lets the
        ' settings dialog open.
        Try
            UpdateLinkLabelSigner()
        Catch ex As Exception

        End Try

        Try
            SignerSoftwareInstalledCheck()
        Catch ex As Exception

        End Try

        'DIALOG SIGN
        Try
            ' Disposing first makes the following ShowDialog build a fresh settings form from the
            ' just changed setting.
            DialogASignSettings.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogASignSettings.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Control.Refresh invalidates each control and repaints it at once, so these parts of the main
    ''' window are redrawn before any long work that follows.
    ''' </summary>
    Public Sub RefreshDisplay()
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        LabelDateTime.Refresh()
        GroupBoxInvoices.Refresh()
        GroupBoxSigner.Refresh()

        LabelLicense.Refresh()

    End Sub

    ''' <summary>
    ''' Repaints the tool strip and header labels before the modal dialog blocks, then opens a new
    ''' delivery number dialog.
    ''' </summary>
    Private Sub WriteDeliveryNotesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WriteDeliveryNotesToolStripMenuItem.Click

        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        Try
            DialogNewDeliveryNumber.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogNewDeliveryNumber.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens a fresh delivery note settings dialog after the same repaint.
    ''' </summary>
    Private Sub SettingsToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles SettingsToolStripMenuItem3.Click

        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        Try
            DialogLieferscheinSettings.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogLieferscheinSettings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the delivery notes menu item: a repaint, then a new modal delivery number
    ''' dialog.
    ''' </summary>
    Private Sub ButtonLieferschein_Click(sender As System.Object, e As System.EventArgs) Handles ButtonLieferschein.Click

        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        Try
            DialogNewDeliveryNumber.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogNewDeliveryNumber.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a new invoices database dialog without setting SelectedDialogInvoicesDatabaseTab, so
    ''' that field keeps its last value.
    ''' </summary>
    Private Sub ButtonFiles_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFiles.Click

        'OPEN DIALOG INVOICES
        Try
            DialogInvoicesDatabase.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogInvoicesDatabase.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the invoices database dialog from the menu.
    ''' </summary>
    Private Sub DatabasePeriodToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DatabasePeriodToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        ' The shared tab index is set to 0 before the dialog instance is disposed and recreated.
        SelectedDialogInvoicesDatabaseTab = 0

        Try
            DialogInvoicesDatabase.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogInvoicesDatabase.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shows the company data window without blocking and selects its first tab. Because the form
    ''' is not disposed, an already open window is reused.
    ''' </summary>
    Private Sub HeaderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HeaderToolStripMenuItem.Click

        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        Try
            ' Show comes before the tab change, so the tab is selected on the instance that is
            ' actually displayed.
            DialogCompanyData.Show()
            DialogCompanyData.TabControl1.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Like the header item, but selects the second tab of the company data window.
    ''' </summary>
    Private Sub SenderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SenderToolStripMenuItem.Click

        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        Try
            DialogCompanyData.Show()
            DialogCompanyData.TabControl1.SelectedIndex = 1
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Like the header item, but selects the third tab of the company data window.
    ''' </summary>
    Private Sub FooterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FooterToolStripMenuItem.Click

        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        Try
            DialogCompanyData.Show()
            DialogCompanyData.TabControl1.SelectedIndex = 2
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ends the application from the File menu.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Try
            ' Under Mono, Application.Exit raises no FormClosed (backup and compacting on close):
            ' the main window is closed first.
            Me.Close()
            ' Application.Exit then closes any remaining open forms and stops the message loop.
            Application.Exit()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the issued delivery notes window without blocking. Disposing first closes any open
    ''' copy and replaces it with a new one.
    ''' </summary>
    Private Sub IssuedDeliveryNotesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IssuedDeliveryNotesToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        Try
            DialogDeliveryNotes.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogDeliveryNotes.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows a wait text and wait cursor, then opens a new modal invoice list.
    ''' </summary>
    Private Sub LinkLabelInvoices_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelInvoices.LinkClicked

        'SET LABEL STATUS BAR Wait
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        ' The status strip is refreshed immediately, so the wait text is painted before the dialog
        ' is disposed, created and loaded.
        StatusStrip1.Refresh()
        ' The wait cursor is reset in this method only when the dialog fails to open.
        Me.Cursor = Cursors.WaitCursor

        Try
            DialogInvoiceList.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogInvoiceList.ShowDialog()
        Catch ex As Exception
            ' On failure the wait indicators are cleared and the error text is shown to the user.
            StatusLabelWait.Visible = False
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Opens a new modal delivery notes list with the same wait text and cursor as the invoice
    ''' link.
    ''' </summary>
    Private Sub LinkLabelLS_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelLS.LinkClicked

        'SET LABEL STATUS BAR Wait
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor

        Try
            DialogDeliveryNotes.Dispose()
        Catch ex As Exception

        End Try

        Try
            ' Unlike the invoice link, a failure here is swallowed without clearing the wait label
            ' or the cursor.
            DialogDeliveryNotes.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a new modal dialog for a new invoice number. No wait indicator is shown.
    ''' </summary>
    Private Sub LinkLabelNewInvoice_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelNewInvoice.LinkClicked

        Try
            DialogNewInvoiceNumber.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogNewInvoiceNumber.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a new modal dialog for a new delivery note number, the same dialog the menu item and
    ''' ButtonLieferschein use.
    ''' </summary>
    Private Sub LinkLabelNewLS_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelNewLS.LinkClicked

        Try
            DialogNewDeliveryNumber.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogNewDeliveryNumber.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets the wait text and cursor, then shows a new products window without blocking.
    ''' </summary>
    Private Sub LinkLabelArticles_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelArticles.LinkClicked

        'SET LABEL STATUS BAR Wait
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor

        Try
            DialogProducts.Dispose()
        Catch ex As Exception

        End Try

        Try
            ' Show returns at once, so the main window stays usable while the products window is
            ' open.
            DialogProducts.Show()
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
