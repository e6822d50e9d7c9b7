' Runs the offer editor's open and close cycle. Load points every table adapter and the command
' connection at the store database, fills the data sets, and prepares the buttons, the VAT list,
' the customer autocomplete, payment defaults and the group box captions. FormClosing commits the
' standard text blocks, stores the window size and stops the calculator. It then asks whether to
' delete or save the offer lines, and any Cancel keeps the window open. FormClosed runs only after
' an uncancelled close: it ends the number dialog, clears the status label and calls
' OffertFreigeben. DeleteOffertDetailsData relies on OleDbConnectionStore having received its
' connection string in Load.
Partial Public Class FormWriteOffert
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Close raises FormClosing, where the prompts may cancel it, so this button does not always
    ''' close the window.
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
    Private Sub FormWriteOffert_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This runs only when closing was not cancelled in FormClosing. The number dialog is still
        ' disabled by this editor's modal loop here, and Mono ignores Close on a disabled form, so
        ' its DialogResult, which ends a modal dialog, is set first.
        DialogNewOffertNumber.DialogResult = DialogResult.Cancel
        DialogNewOffertNumber.Close()
        ' The status label is hidden and emptied so the main window no longer shows a number after
        ' this editor is gone.
        FORM_MAIN.StatusLabelInvoiceNumber.Visible = False
        FORM_MAIN.StatusLabelInvoiceNumber.Text = ""
        'freigeben aller gesperrten Angebote
        FORM_MAIN.OffertFreigeben()
    End Sub
    ''' <summary>
    ''' The steps run in a fixed order: commit and save the text blocks, store the size, stop the
    ''' calculator, then prompt about the offer lines. A Cancel on the text-block error returns at
    ''' once, so the size is not stored and the calculator keeps running. Errors from Validate or
    ''' EndEdit land in the empty outer Catch and are dropped without a message.
    ''' </summary>
    Private Sub FormWriteOffert_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim rows As Integer

        Try
            'DataGrid und DataSet aktualisieren
            Me.Validate()

            ' EndEdit pushes the edit still pending in each bound text box into the data set,
            ' otherwise UpdateAll would not see the text currently being typed.
            Me.OffertIntroductionBindingSource.EndEdit()
            Me.OffertBodytext1BindingSource.EndEdit()
            Me.OffertBodytext2BindingSource.EndEdit()
            Me.OffertBodytext3BindingSource.EndEdit()
            Me.OffertBodytext4BindingSource.EndEdit()
            Me.OffertBodytext5BindingSource.EndEdit()

            'aktualisiert alle Datenbanksaetze in allen StoreDataSets
            Try
                ' A failed save of the text blocks is shown; Cancel keeps the window open.
                Me.OffertStandardTextTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertStandardText)
            Catch ex As Exception
                ' OK lets closing go on with the text blocks unsaved.
                If MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) = DialogResult.Cancel Then
                    e.Cancel = True
                    Return
                End If
            End Try

        Catch ex As Exception
        End Try

        ' CShort fails for a size above 32767. If the height fails, the width line is skipped too
        ' and both settings keep their old values.
        Try
            'Aktuelle Groesse des Fensters in den Settings abspeichern
            My.Settings.WriteOffertHeight = CShort(Me.Height)
            My.Settings.WriteOffertWidth = CShort(Me.Width)
        Catch ex As Exception
        End Try

        'Taschenrechner schliessen
        Try
            ' If the calculator process was never started or has already ended, Kill raises an
            ' error, which is ignored here.
            ProcessCalculator.Kill()
        Catch ex As Exception
        End Try

        'prüfen ob Datagrid leer ist
        rows = 0
        ' An empty grid returns before the prompt, so the window closes without asking. If reading
        ' Rows.Count throws, the Return is skipped and the prompt is still shown.
        Try
            rows = OffertDetailsDataGridView.Rows.Count

            'Abbruch wenn Datagrid leer ist
            If (rows = 0) Then Return
        Catch ex As Exception
        End Try

        ' Yes wipes the offer lines in the database, No saves the grid's changes, and Cancel keeps
        ' the editor open.
        Select Case MessageBox.Show(FORM_MAIN.rm.GetString("String141"), "BusinessManager", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Case DialogResult.Yes    'Daten löschen
                ' The delete acts on the database table directly, so unsaved grid edits are not
                ' written before the rows are removed.
                Try
                    'Alle Daten aus der Tabelle löschen
                    ' =============================
                    Me.DeleteOffertDetailsData()
                Catch ex As Exception
                    If MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) = DialogResult.Cancel Then
                        e.Cancel = True
                        Return
                    End If
                End Try

            Case DialogResult.No    'Daten aktualieren
                Try

                    Me.Validate()
                    Me.OffertDetailsBindingSource.EndEdit()
                    ' UpdateAll writes the data set's added, changed and deleted rows back through
                    ' the table adapters, after EndEdit has committed the grid's current row.
                    Me.OffertTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertDetails)

                Catch ex2 As Exception
                    ' The error is shown; Cancel keeps the window open with the unsaved lines.
                    If MessageBox.Show(ex2.Message, "BusinessManager", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) = DialogResult.Cancel Then
                        e.Cancel = True
                        Return
                    End If
                End Try

            Case DialogResult.Cancel    'Wiedereinstieg ins Programm
                e.Cancel = True

        End Select

    End Sub
    ''' <summary>
    ''' Runs a DELETE with no WHERE clause, so every row of the OffertDetails table is removed, not
    ''' only the lines shown in the grid. The connection is opened only if it is closed. Any error
    ''' is rethrown with its stack intact for the caller's OK or Cancel prompt.
    ''' </summary>
    Private Sub DeleteOffertDetailsData()
        Try
            'Verbindung zur Datenbank wenn geschlossen ist
            If (OleDbConnectionStore.State = ConnectionState.Closed) Then
                OleDbConnectionStore.Open()
            End If

            Dim CMD As String

            'Abfrage zusammenstellen
            CMD = "DELETE FROM OffertDetails"

            'daten in der TAbelle aktualisieren
            OleDbCommandStore.CommandText = CMD
            ' Any failure here is passed on to the caller, which can keep the form open.
            OleDbCommandStore.ExecuteScalar()

        Catch ex As Exception
            Throw
        Finally
            ' Runs on success and on failure, and closes the connection even if it was already
            ' open when the method began.
            OleDbConnectionStore.Close()
        End Try
    End Sub
    ''' <summary>
    ''' DatumPrefix is built from unpadded parts, so month 3 day 5 adds "35" after the year, the
    ''' same as month 35 would. Every Fill happens before the controls that read the data sets are
    ''' built.
    ''' </summary>
    Private Sub FormWriteOffert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoBindings.FollowNewRows(components)
        MonoToolStrips.SizeTextBoxes(Me)

        ' prüfen ob die Fensterposition korrekt ist oder auf 0,0
        Try
            Dim point As New Drawing.Point(0, 0)
            ' A location of exactly 0,0 is taken as an unset position. Centering uses the current
            ' size, so the window may end up off-center after the saved size is applied below.
            If (Me.Location = point) Then
                Me.CenterToScreen()
            End If
        Catch ex As Exception
        End Try

        'Größe des Formular wieder herstellen
        Try
            Me.Height = My.Settings.WriteOffertHeight
            Me.Width = My.Settings.WriteOffertWidth
        Catch ex As Exception
        End Try

        'Provider festlegen
        Try
            ' All adapters share one connection string. An error here skips the remaining
            ' assignments in this block, but the command connection set right after the block is
            ' outside the Try.
            Me.OffertDetailsTableAdapter.Connection.ConnectionString = getConnStore()
            Me.VATTableAdapterManager.Connection.ConnectionString = getConnStore()
            Me.VATTableAdapter.Connection.ConnectionString = getConnStore()
            Me.CustomersTableAdapter.Connection.ConnectionString = getConnStore()

            Me.OffertTableAdapterManager.Connection.ConnectionString = getConnStore()
            Me.CustomersTableAdapterManager.Connection.ConnectionString = getConnStore()

            Me.OffertStandardTextTableAdapterManager.Connection.ConnectionString = getConnStore()
            Me.OffertIntroductionTableAdapter.Connection.ConnectionString = getConnStore()
            Me.OffertBodytext1TableAdapter.Connection.ConnectionString = getConnStore()
            Me.OffertBodytext2TableAdapter.Connection.ConnectionString = getConnStore()
            Me.OffertBodytext3TableAdapter.Connection.ConnectionString = getConnStore()
            Me.OffertBodytext4TableAdapter.Connection.ConnectionString = getConnStore()
            Me.OffertBodytext5TableAdapter.Connection.ConnectionString = getConnStore()

        Catch ex As Exception
        End Try
        ' Verbindung zur Datenbank mit Schreibrechten 
        OleDbConnectionStore.ConnectionString = getConnStore()

        ' Each Fill has its own Try, so a failed table stays empty while the others still load.
        Try
            Me.VATTableAdapter.Fill(Me.StoreDataSetVAT.VAT)
        Catch ex As Exception
        End Try

        Try
            Me.OffertDetailsTableAdapter.Fill(Me.DataSet_Store_OffertDetails.OffertDetails)
        Catch ex As Exception
        End Try

        Try
            ' The customer rows must be loaded before CreateCustomerKeyList, which reads them.
            Me.CustomersTableAdapter.FillByCompanyName(Me.StoreDataSetCustomers.Customers)
        Catch ex As Exception
        End Try

        Try
            Me.OffertIntroductionTableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertIntroduction)
        Catch ex As Exception
        End Try

        Try
            Me.OffertBodytext1TableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertBodytext1)
        Catch ex As Exception
        End Try

        Try
            Me.OffertBodytext2TableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertBodytext2)
        Catch ex As Exception
        End Try

        Try
            Me.OffertBodytext3TableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertBodytext3)
        Catch ex As Exception
        End Try

        Try
            Me.OffertBodytext4TableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertBodytext4)
        Catch ex As Exception
        End Try

        Try
            Me.OffertBodytext5TableAdapter.Fill(Me.DataSet_Store_OffertStandardText.OffertBodytext5)
        Catch ex As Exception
        End Try

        ' der BindingNavigator wird nicht benötigt
        OffertDetailsBindingNavigator.Visible = False

        LabelTaxRate.Visible = False
        ComboBoxVATPercent.Visible = False

        ' The hidden navigator still supplies its add and delete icons, so every add and delete
        ' button shows the same pictures.
        ButtonNewEmptyLine.Image = OffertDetailsBindingNavigator.AddNewItem.Image
        ButtonNewArticle.Image = OffertDetailsBindingNavigator.AddNewItem.Image
        ButtonDelete.Image = OffertDetailsBindingNavigator.DeleteItem.Image

        ButtonAdd1.Image = OffertDetailsBindingNavigator.AddNewItem.Image
        ButtonAdd2.Image = OffertDetailsBindingNavigator.AddNewItem.Image
        ButtonAdd3.Image = OffertDetailsBindingNavigator.AddNewItem.Image
        ButtonAdd4.Image = OffertDetailsBindingNavigator.AddNewItem.Image
        ButtonAdd5.Image = OffertDetailsBindingNavigator.AddNewItem.Image
        ButtonAdd6.Image = OffertDetailsBindingNavigator.AddNewItem.Image

        ButtonDelete1.Image = OffertDetailsBindingNavigator.DeleteItem.Image
        ButtonDelete2.Image = OffertDetailsBindingNavigator.DeleteItem.Image
        ButtonDelete3.Image = OffertDetailsBindingNavigator.DeleteItem.Image
        ButtonDelete4.Image = OffertDetailsBindingNavigator.DeleteItem.Image
        ButtonDelete5.Image = OffertDetailsBindingNavigator.DeleteItem.Image
        ButtonDelete6.Image = OffertDetailsBindingNavigator.DeleteItem.Image

        ButtonNewCustomer.Image = OffertDetailsBindingNavigator.AddNewItem.Image
        ButtonDeleteCustomer.Image = OffertDetailsBindingNavigator.DeleteItem.Image
        ButtonClear.Image = OffertDetailsBindingNavigator.DeleteItem.Image

        ' Column 1 of each VAT row is added as text, and empty values are skipped.
        ComboBoxVATPercent.Items.Clear()
        Try
            ' Mehrwertsteuer Combobox mit den Daten füllen
            Dim table As Data.DataTable = StoreDataSetVAT.Tables("VAT")
            For Each row As Data.DataRow In table.Rows
                Try
                    If row(1).ToString <> "" Then ComboBoxVATPercent.Items.Add(row(1).ToString)
                Catch ex As Exception
                End Try
            Next
            ' eingebuchter laufender Eintrag nicht in der Liste enthalten
            ' füge diesen in die Combobox hinzu 
            Dim TAXID_Existis As Boolean = False
            ' Only a rate equal to 0 sets the flag and ends the loop. A DBNull rate throws in the
            ' comparison and that row is skipped. An empty table leaves the flag False.
            For Each row As Data.DataRow In table.Rows
                Try
                    If (row(1) = 0) Then
                        TAXID_Existis = True
                        Exit For
                    Else
                        TAXID_Existis = False
                    End If
                Catch ex As Exception
                End Try
            Next
            ' For rates 7 and 19, "0" is added and the sorted list reads "0", "19", "7", because
            ' Sorted compares the entries as text.
            If TAXID_Existis = False Then ComboBoxVATPercent.Items.Add("0")
            ComboBoxVATPercent.Sorted = True
        Catch ex As Exception
        End Try
        ' füllt die AutoComplete-Liste im Combobox ComboBoxSearch auf
        Try
            Me.CreateCustomerKeyList()
        Catch ex As Exception
        End Try

        ' prüft ob die Kundenliste angezeigt werden soll
        Try
            ' The saved choice sets both the list's visibility and which of the two menu items is
            ' checked.
            Select Case My.Settings.ShowOfferCustomerList
                Case False
                    Me.GroupBoxCustomerList.Visible = False
                    ShowCustomerListToolStripMenuItem.Checked = False
                    HideCustomerListToolStripMenuItem.Checked = True
                Case True
                    Me.GroupBoxCustomerList.Visible = True
                    ShowCustomerListToolStripMenuItem.Checked = True
                    HideCustomerListToolStripMenuItem.Checked = False
                Case Else
            End Select
        Catch ex As Exception
        End Try

        ' blendet den Dialog für die neue Angebotsnummer aus
        Try
            ' The number dialog is only hidden here. FormClosed closes it later.
            DialogNewOffertNumber.Hide()
        Catch ex As Exception
        End Try

        ' falls in den Grundeinstellungen keine Firma angegeben ist
        ' muß in die Tabelle 'info' das Element 'firma' vorhanden/ausgefüllt sein
        Me.SetPrivateOrCompany()

        ' erstellt einen Datumsprefix zum ersten Laden des Fenster
        Me.DatumPrefix = (Today.Year.ToString + Today.Month.ToString + Today.Day.ToString)

        ' Payment methods, pay days and due date, as on the invoice.
        Me.FillListBoxPayment()
        Try
            ' An empty payment list throws here and skips setting PayDays. A saved PayDays value
            ' outside the control's range also throws. CalculateNewDueDate then works with
            ' whatever value the control holds.
            Me.ListBoxPayment.SelectedIndex = 0
            Me.PayDaysNumericUpDown.Value = My.Settings.PayDays
        Catch ex As Exception
        End Try
        Me.CalculateNewDueDate()

        ' setzt die Beschriftung der Textfelder je nach Sprachauswahl in den Einstellungen 
        Select Case My.Settings.Language
            ' Only "en"/"EN" and "de"/"DE" are matched, and any other language falls back to the
            ' English captions.
            Case "en", "EN"
                Me.GroupBox1.Text = My.Settings.OffertTextbox1EN
                Me.GroupBox2.Text = My.Settings.OffertTextbox2EN
                Me.GroupBox3.Text = My.Settings.OffertTextbox3EN
                Me.GroupBox4.Text = My.Settings.OffertTextbox4EN
                Me.GroupBox5.Text = My.Settings.OffertTextbox5EN
                Me.GroupBox6.Text = My.Settings.OffertTextbox6EN
            Case "de", "DE"
                Me.GroupBox1.Text = My.Settings.OffertTextbox1DE
                Me.GroupBox2.Text = My.Settings.OffertTextbox2DE
                Me.GroupBox3.Text = My.Settings.OffertTextbox3DE
                Me.GroupBox4.Text = My.Settings.OffertTextbox4DE
                Me.GroupBox5.Text = My.Settings.OffertTextbox5DE
                Me.GroupBox6.Text = My.Settings.OffertTextbox6DE
            Case Else
                Me.GroupBox1.Text = My.Settings.OffertTextbox1EN
                Me.GroupBox2.Text = My.Settings.OffertTextbox2EN
                Me.GroupBox3.Text = My.Settings.OffertTextbox3EN
                Me.GroupBox4.Text = My.Settings.OffertTextbox4EN
                Me.GroupBox5.Text = My.Settings.OffertTextbox5EN
                Me.GroupBox6.Text = My.Settings.OffertTextbox6EN
        End Select
    End Sub
    ''' <summary>
    ''' The autocomplete entries come from column position 5 of each customer row, so a change in
    ''' column order changes what is offered. DBNull values become empty strings, and each call
    ''' replaces the whole source.
    ''' </summary>
    Private Sub CreateCustomerKeyList()
        Dim autoCompleteList As New AutoCompleteStringCollection()
        autoCompleteList.Clear()

        For Each row As Data.DataRow In StoreDataSetCustomers.Customers.Rows
            autoCompleteList.Add(row(5).ToString)
        Next

        ComboBoxSearch.AutoCompleteCustomSource = autoCompleteList
    End Sub
End Class
