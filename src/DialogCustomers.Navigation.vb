Imports System.IO.Path
Partial Public Class DialogCustomers
    Inherits System.Windows.Forms.Form

#Region "Funktionen für BindingNavigator"
    'Neue Datensätze (Menschen OHNE Firma)
    Private Sub ButtonNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewItem.Click
        Dim c As Boolean = True
        'auf "Customer_is_company"-Status prüfen
        Select Case CheckBoxCompany.Checked
            ' c is always True, so this branch runs when the company box is checked. The warning
            ' and exit stop a new record while the current numbered record lacks its name.
            Case c
                ' Kunden-Firma
                'Weiterleitung
                If CustomerNoTextBox.Text <> String.Empty And TextBoxCompany.Text = String.Empty Then
                    ' Nothing is added. The user lands on the field that still needs a name.
                    TabControlCustomers.SelectedIndex = 1
                    TextBoxCompany.Focus()
                    MessageBox.Show(rm.GetString("String38"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            Case Else
                ' Kunden-Mensch
                'Weiterleitung
                If CustomerNoTextBox.Text <> String.Empty And FamilyNameTextBox.Text = String.Empty Then
                    TabControlCustomers.SelectedIndex = 1
                    FamilyNameTextBox.Focus()
                    MessageBox.Show(rm.GetString("String38"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
        End Select

        Try
            TabControlCustomers.SelectedIndex = 1
        Catch ex As Exception
        End Try
        Try
            ' Switching the details tab raises SelectedIndexChanged when the index actually
            ' changes, which moves the focus to the customer number and disposes the memo dialogs.
            TabControlCustomerDetails.SelectedIndex = 0
        Catch ex As Exception
        End Try
        Try
            ' Adding the row must come before ShowMaxNumber, so the proposed number is written
            ' into the text box while it shows the new record.
            CustomersBindingNavigator.AddNewItem.PerformClick()
        Catch ex As Exception
        End Try

        Try
            ShowMaxNumber()

        Catch ex As Exception
        End Try
        Try
            ' Setting yesterday first makes the later assignment of Today a real change even when
            ' the picker already shows today. If yesterday lies outside the picker's allowed
            ' range, the assignment throws and tomorrow is used instead.
            FirstRegisteredDateTimePicker.Value = Today.AddDays(-1)
        Catch ex As Exception
            'fehler ignorieren
            FirstRegisteredDateTimePicker.Value = Today.AddDays(1)
        End Try
        Try
            FirstRegisteredDateTimePicker.Value = Today
        Catch ex As Exception
        End Try
        Try
            RefreshFillBoxAuflistung()
        Catch ex As Exception
        End Try
        'Zähler auf Standardfälligkeiz setzen
        Try
            ' A setting outside the NumericUpDown's range throws. The counter then keeps its
            ' previous value.
            PayDaysNumericUpDown.Value = My.Settings.PayDays
        Catch ex As Exception
            'ignorieren
        End Try
        'KD auf Privat
        NoReminderCheckBox.Checked = False
        'Mahnung
        NoTaxCheckBox.Checked = False
        'stpl
        CheckBoxCompany.Checked = False
        'KD-Firma
    End Sub

    'ersten Datensatz anzeigen
    Private Sub ButtonFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFirst.Click
        Try
            CustomersBindingNavigator.MoveFirstItem.PerformClick()
        Catch ex As Exception
        End Try
        'Kundenname ermitteln
        Try
            ' Must run before the list refreshes, because they filter on CurrentCustomerName.
            RefreshCustomerName()
        Catch ex As Exception
        End Try
        'Angebote-Liste aktualisieren
        Try
            RefreshAngeboteList()
        Catch ex As Exception
        End Try
        'Invoice-Liste aktualisieren
        Try
            RefreshInvoiceList()
        Catch ex As Exception
        End Try
        'Lieferschein-Liste aktualisieren
        Try
            RefreshLieferscheinList()
        Catch ex As Exception
        End Try
    End Sub

    'vorherigen (MENSCH) Datensatz anzeigen
    Private Sub ButtonPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevious.Click
        Try
            BindingNavigatorMovePreviousItem.PerformClick()
        Catch ex As Exception
        End Try
        'Kundenname ermitteln
        Try
            RefreshCustomerName()
        Catch ex As Exception
        End Try
        'Angebote-Liste aktualisieren
        Try
            RefreshAngeboteList()
        Catch ex As Exception
        End Try

        'Invoice-Liste aktualisieren
        Try
            RefreshInvoiceList()
        Catch ex As Exception
        End Try

        'Lieferschein-Liste aktualisieren
        Try
            RefreshLieferscheinList()
        Catch ex As Exception
        End Try

    End Sub
    'nächsten (MENSCH) Datensatz anzeigen
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        'mit der aktuell selektierten Zeile verlinken (Klartext <--> Selektierte Werte in DGV-Liste
        Try
            BindingNavigatorMoveNextItem.PerformClick()
        Catch ex As Exception
        End Try

        'Kundenname ermitteln
        Try
            RefreshCustomerName()
        Catch ex As Exception
        End Try
        'Angebote-Liste aktualisieren
        Try
            RefreshAngeboteList()
        Catch ex As Exception
        End Try
        'Invoice-Liste aktualisieren
        Try
            RefreshInvoiceList()
        Catch ex As Exception
        End Try
        'Lieferschein-Liste aktualisieren
        Try
            RefreshLieferscheinList()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RefreshCustomerName()
        'kundenname muss grossgeschrieben werden
        'customername
        Try
            CurrentCustomerName = ""
            ' The name is cleared first, so a missing row or an empty cell leaves an empty name
            ' rather than the previous customer's. The lists then fall back to TextBoxCompany.
            CurrentCustomerName = CustomersDataGridView.CurrentRow.Cells("CustomerCompanyName").Value.ToString.Trim
        Catch ex As Exception
        End Try
        ' The form title shows the name in capitals. An empty name leaves the title empty.
        Me.Text = CurrentCustomerName.ToUpper

    End Sub

    Private Sub ButtonMoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveLast.Click
        'mit der aktuell selektierten Zeile verlinken (Klartext <--> Selektierte Werte in DGV-Liste
        Try
            BindingNavigatorMoveLastItem.PerformClick()
        Catch ex As Exception
        End Try
        'kundenname ermitteln
        Try
            RefreshCustomerName()
        Catch ex As Exception
        End Try
        'Angebote-Liste aktualisieren
        Try
            RefreshAngeboteList()
        Catch ex As Exception
        End Try
        'Invoice-Liste aktualisieren
        Try
            RefreshInvoiceList()
        Catch ex As Exception
        End Try
        'Lieferschein-Liste aktualisieren
        Try
            RefreshLieferscheinList()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim caption As String = "BusinessManager"
        Try
            ' Asks with the company name of the customer being shown (the list may be empty).
            Select Case MessageBox.Show(FORM_MAIN.rm.GetString("String2") & vbLf & vbLf & Trim(TextBoxCompany.Text), caption, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                Case Windows.Forms.DialogResult.Yes

                    'delete attempt
                    'navigator-löschbefehl anwenden
                    Try
                        ' The deletion is written to the database straight away by UpdateAll
                        ' below. An exception anywhere in this block is shown to the user. Mono's BindingSource lands one row further on than .NET
                        ' after the removal (its grid does not): the position is set back to the
                        ' row's place.
                        Dim position As Integer = CustomersBindingSource.Position
                        BindingNavigatorDeleteItem.PerformClick()
                        CustomersBindingSource.Position = Math.Min(position, CustomersBindingSource.Count - 1)
                        'ACHTUNG Verletzung der Datenint.: Kunden (alt) in Offerten etc. steht noch!

                        'FirmennameIntext abfüllen
                        Select Case FORM_MAIN.CustomerIsCompany = True
                            ' Runs only when the customer is not a company. The trimmed family
                            ' name is copied into the company field, so a private customer is
                            ' saved with a company name.
                            Case False
                                TextBoxCompany.Text = FamilyNameTextBox.Text.Trim
                        End Select

                        'Tabellen "updaten": data schreiben in tabelle
                        'Payfähigkeit setzen
                        RefreshPayDays()
                        CustomersBindingSource.EndEdit()
                        Me.CustomersTableAdapterManager.UpdateAll(Me.StoreDataSetCustomers)

                        'Kundenzähler aktualisieren
                        Try
                            FORM_MAIN.CountCustomers()
                        Catch ex As Exception
                            'ignorieren
                        End Try

                    Catch ex As Exception
                        MessageBox.Show(ex.Message, caption, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                ' Leaves before the position text is updated. Only the Yes path and the error path
                ' reach it.
                Case Windows.Forms.DialogResult.No
                    'do nothing
                    Exit Sub
            End Select

        Catch ex As Exception
            'ignorieren
        End Try

        'Anzahl der Datensätze anzeigen
        Try
            ' Position is zero-based. Position 0 of 5 rows shows "1 / 5", and an empty list shows
            ' "0 / 0".
            TextBoxPosition.Text = (CustomersBindingSource.Position + 1) & " / " & CustomersBindingSource.Count
        Catch ex As Exception
            'ignorieren
        End Try

    End Sub

    Private Sub CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersBindingNavigatorSaveItem.Click
        'FirmennameIntext abfüllen
        Select Case FORM_MAIN.CustomerIsCompany = True
            Case False
                TextBoxCompany.Text = FamilyNameTextBox.Text.Trim
        End Select
        Try

            'payfähigkeit setzen
            RefreshPayDays()
            ' Validate pushes the value of the control being edited into its binding before
            ' EndEdit and UpdateAll. A failing save is shown to the user.
            Me.Validate()
            Me.CustomersBindingSource.EndEdit()
            Me.CustomersTableAdapterManager.UpdateAll(Me.StoreDataSetCustomers)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Raised on every move, including the row added by the navigator, so the count, the box lists
    ''' and the image always follow the current record.
    ''' </summary>
    Private Sub CustomersBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersBindingSource.PositionChanged
        'Anzahl der Datensätze anzeigen
        Try
            TextBoxPosition.Text = (CustomersBindingSource.Position + 1) & " / " & CustomersBindingSource.Count
        Catch ex As Exception
        End Try

        'Box-Auflistungen ständig aktualisieren, weil Presets/laufende Textboxinhalte (wie NeueAnrede) mit zu alten Einträgen überschrieben werden können, jedoch für die Neuanlage weiterverwendet werden sollen
        Try
            RefreshFillBoxAuflistung()
        Catch ex As Exception
        End Try

        'show image
        Try
            ShowImage()
        Catch ex As Exception

        End Try
    End Sub

    'maximale kd-nummer anzeigen
    Private Sub ShowMaxNumber()
        Dim dbvalue As Integer = 0
        Dim maximum As Integer = 0
        Try
            'open connection
            Try
                ' Opens only a closed connection. A failed open is ignored, and the query error
                ' below then yields 0.
                If OleDbConnectionStore.State = ConnectionState.Closed Then
                    OleDbConnectionStore.Open()
                End If
            Catch ex As Exception
            End Try
            Dim sql As String
            'alle kdnummern durchgehen
            sql = "SELECT MAX(CustomerNo) FROM Customers"
            OleDbCommandStore.CommandText = sql
            ' On an empty table MAX returns DBNull, CInt throws, and the catch sets 0, so the
            ' first customer gets number 1. Otherwise the next number is the maximum plus one,
            ' e.g. 1041 gives 1042.
            maximum = CInt(OleDbCommandStore.ExecuteScalar)

        Catch ex As Exception
            maximum = 0
        Finally
            ' Closes the connection in every case, even when it was already open before this call.
            OleDbConnectionStore.Close()
        End Try
        'senden an textbox
        CustomerNoTextBox.Text = maximum + 1
    End Sub

    'Tabulator nach Neuanlage einer Kundennummer
    Private Sub CustomerNoTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CustomerNoTextBox.KeyDown
        ' Enter moves on to the customer group instead of going through the tab order.
        Select Case e.KeyCode
            Case Keys.Enter
                CustomerGroupComboBox.Focus()
        End Select
    End Sub


#End Region

    'tab anzeigewechsel
    Private Sub TabControlCustomerDetails_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlCustomerDetails.SelectedIndexChanged
        'Tab selected index change... refresh box (Offerten, Lieferscheine und Invoicen-) Inhalte

        'fokus setzen
        Try
            Select Case TabControlCustomerDetails.SelectedIndex = 0
                Case True
                    CustomerNoTextBox.Focus()
            End Select
            'TINYMCE-POPUP AUSBLENDEN
            Try
                'invoice memo
                DialogInvoiceMemo.Dispose()
            Catch ex As Exception
            End Try
            ' These three disposals sit outside the Select above, so every tab change disposes all
            ' three memo dialogs, whatever tab is now selected; the per-tab disposals further down
            ' repeat this for the same dialogs.
            Try
                'lieferschein memo
                DialogLSMemo.Dispose()
            Catch ex As Exception
            End Try
            Try
                'offert memo
                DialogOffertMemo.Dispose()
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try

        'TAB2 MAIL / BRIEF
        Try
            Select Case TabControlCustomerDetails.SelectedIndex = 1
                Case True
                    'focus in text box setzen nach aufruf des tabs
                    DeliveryStreetTextBox.Focus()
                    'show image
                    Try
                        ShowImage()
                    Catch ex As Exception
                    End Try
                    'TINYMCE-POPUP AUSBLENDEN
                    Try
                        'offert memo
                        DialogOffertMemo.Dispose()
                    Catch ex As Exception
                    End Try
                    Try
                        'invoice memo
                        DialogInvoiceMemo.Dispose()
                    Catch ex As Exception
                    End Try
                    Try
                        'lieferschein memo
                        DialogLSMemo.Dispose()
                    Catch ex As Exception
                    End Try
            End Select
        Catch ex As Exception
        End Try
        'TAB3-ANGEBOTE
        Try
            Select Case TabControlCustomerDetails.SelectedIndex = 2

                Case True
                    RefreshAngeboteList()
                    'tinymce-popup ausblenden
                    Try
                        'invoice memo
                        DialogInvoiceMemo.Dispose()
                    Catch ex As Exception
                    End Try
                    Try
                        'lieferschein memo
                        DialogLSMemo.Dispose()
                    Catch ex As Exception
                    End Try
            End Select
        Catch ex As Exception
        End Try
        'TAB4-LIEFERSCHEine
        Try
            Select Case TabControlCustomerDetails.SelectedIndex = 3
                Case True
                    RefreshLieferscheinList()
                    'TINYMCE-POPUP AUSBLENDEN
                    Try
                        'offert memo
                        DialogOffertMemo.Dispose()
                    Catch ex As Exception
                    End Try
                    Try
                        'invoice memo
                        DialogInvoiceMemo.Dispose()
                    Catch ex As Exception
                    End Try
            End Select
        Catch ex As Exception
        End Try
        'TAB5=rechnungen
        Try
            Select Case TabControlCustomerDetails.SelectedIndex = 4
                Case True
                    RefreshInvoiceList()
                    'TINYMCE-POPUP AUSBLENDEN
                    Try
                        'offert memo
                        DialogOffertMemo.Dispose()
                    Catch ex As Exception
                    End Try
                    Try
                        'lieferschein memo
                        DialogLSMemo.Dispose()
                    Catch ex As Exception
                    End Try
            End Select
        Catch ex As Exception
        End Try

    End Sub

    Private Sub RefreshInvoiceList()
        Try
            'clearen
            Me.InvoicesDataSetInvoices.Clear()
            'bestimmen ob die selektierte zeile auf einen mensch oder eine firma verweist
            Dim searchname As String = CurrentCustomerName.Trim
            'Companyname as Searchname setzen, wenn Firma
            If CurrentCustomerName = "" Then
                ' The same fallback is used by the delivery note and offer lists. With an empty
                ' current name, the typed company name is the filter.
                searchname = TextBoxCompany.Text.Trim
            End If
            'filtern
            Me.InvoicesTableAdapter.FillByCustomerName(Me.InvoicesDataSetInvoices.Invoices, searchname)
            'selection entfernen
            InvoicesDataGridView.ClearSelection()
        Catch ex As Exception
        End Try
        'überfällig feststellen
        Try

            ' Overdue dates are worked out before the column visibility and colours below, which
            ' rely on the filled rows.
            RefreshOverdueDate1()
            RefreshOverdueDate2()
            RefreshOverdueDate3()
        Catch ex As Exception
        End Try
        'check what to show in overdue-settings
        Select Case My.Settings.OverdueI
            Case False
                'dunning bez. 1: unsichtbar machen
                InvoicesDataGridView.Columns("Overdue1YN").Visible = False
                InvoicesDataGridView.Columns("OverdueDate1").Visible = False
            Case True
                'dunning bez. 1: sichtbar machen
                InvoicesDataGridView.Columns("Overdue1YN").Visible = True
                InvoicesDataGridView.Columns("OverdueDate1").Visible = True
        End Select
        '2 einblenden, überfällig
        Select Case My.Settings.OverdueII
            Case False
                'dunning bez. 2: unsichtbar machen
                InvoicesDataGridView.Columns("Overdue2YN").Visible = False
                InvoicesDataGridView.Columns("OverdueDate2").Visible = False
            Case True
                'dunning bez. 2: sichtbar machen
                InvoicesDataGridView.Columns("Overdue2YN").Visible = True
                InvoicesDataGridView.Columns("OverdueDate2").Visible = True
        End Select
        '3 einblenden, überfällig
        Select Case My.Settings.OverdueIII
            Case False
                'dunning bez. 3: unsichtbar machen
                InvoicesDataGridView.Columns("Overdue3YN").Visible = False
                InvoicesDataGridView.Columns("OverdueDate3").Visible = False
            Case True
                'dunning bez. 3: sichtbar machen
                InvoicesDataGridView.Columns("Overdue3YN").Visible = True
                InvoicesDataGridView.Columns("OverdueDate3").Visible = True
        End Select


        'sichtbarmachen oder ausblenden new user
        Select Case My.Settings.InvCompUserVisible
            Case True
                GroupBoxInvUser.Visible = True
            Case Else
                GroupBoxInvUser.Visible = False
        End Select

        'Ende spalte ein- bzw. ausblenden
        Select Case My.Settings.ShowLSEndColumn

            Case False
                'unsichtbar machen
                InvoicesDataGridView.Columns("ColumnInvEnde").Visible = False

                ' With the end column hidden, the name column fills the freed width but never
                ' drops below 140 pixels.
                InvoicesDataGridView.Columns("CustomerName").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                InvoicesDataGridView.Columns("CustomerName").MinimumWidth = 140
            Case True
                'sichtbarmachen
                InvoicesDataGridView.Columns("ColumnInvEnde").Visible = True
                ' The 140-pixel minimum set while the column was hidden stays in force after this.
                InvoicesDataGridView.Columns("CustomerName").AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
        End Select

        'invoice farben setzen
        Try
            ' Colours are set last, after the rows are filled and the columns are shown or hidden.
            RefreshColorstatus()
        Catch ex As Exception
        End Try

    End Sub

    Public Sub RefreshLieferscheinList()


        Try
            'clearen
            Me.DataSet_Business20XX_DeliveryNotes.Clear()
            'bestimmen ob die selektierte zeile auf einen mensch oder eine firma verweist
            Dim searchname As String = CurrentCustomerName.Trim
            'Companyname as Searchname setzen, wenn Firma
            If CurrentCustomerName = "" Then
                searchname = TextBoxCompany.Text.Trim
            End If
            'filtern
            Me.DeliveryNotesTableAdapter.FillByCustomerName(Me.DataSet_Business20XX_DeliveryNotes.DeliveryNotes, searchname)
            'selection entfernen
            DeliveryNotesDataGridView.ClearSelection()
        Catch ex As Exception
        End Try


        'total betraege ein- bzw. ausblenden
        Try
            ' Only this column switch has its own Try. The end-column and user switches below
            ' throw to the caller if a name is missing.
            Select Case My.Settings.LSAmountsVisible
                Case True
                    'sichtbarmachen
                    DeliveryNotesDataGridView.Columns("ColumnTotalGross").Visible = True
                Case Else
                    'unsichtbar machen
                    DeliveryNotesDataGridView.Columns("ColumnTotalGross").Visible = False
            End Select
        Catch ex As Exception
        End Try

        'Ende spalte ein- bzw. ausblenden
        Select Case My.Settings.ShowLSEndColumn

            Case False
                'unsichtbar machen
                DeliveryNotesDataGridView.Columns("ColumnEnde").Visible = False
                DeliveryNotesDataGridView.Columns("LSCustomerName").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                DeliveryNotesDataGridView.Columns("LSCustomerName").MinimumWidth = 140
            Case True
                'sichtbarmachen
                DeliveryNotesDataGridView.Columns("ColumnEnde").Visible = True
                DeliveryNotesDataGridView.Columns("LSCustomerName").AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
        End Select

        'sichtbarmachen oder ausblenden new user
        Select Case My.Settings.LSCompUserVisible
            Case True
                GroupBoxUser.Visible = True
            Case Else
                GroupBoxUser.Visible = False
        End Select

        'LS farben setzen
        Try
            RefreshColorstatusLS()
        Catch ex As Exception
        End Try

    End Sub

    'angebote auflisten, im main form zugänglich machen
    Public Sub RefreshAngeboteList()
        Try
            'clearen
            Me.DataSet_Business20XX_Offerte.Clear()

            'bestimmen ob die selektierte zeile auf einen mensch oder eine firma verweist
            Dim searchname As String = CurrentCustomerName.Trim
            'Companyname as Searchname setzen, wenn Firma
            If CurrentCustomerName = "" Then
                searchname = TextBoxCompany.Text.Trim
            End If
            'filtern
            Me.OfferteTableAdapter.FillByCustomerName(Me.DataSet_Business20XX_Offerte.Offerte, searchname)
            'selection entfernen
            OfferteDataGridView.ClearSelection()
        Catch ex As Exception
        End Try

        'Ende spalte ein- bzw. ausblenden
        Select Case My.Settings.ShowLSEndColumn
            Case False
                'unsichtbar machen
                OfferteDataGridView.Columns("ColumnEndeOffert").Visible = False
                OfferteDataGridView.Columns("CustomerNameOffert").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                OfferteDataGridView.Columns("CustomerNameOffert").MinimumWidth = 140
            Case Else
                'sichtbarmachen
                OfferteDataGridView.Columns("ColumnEndeOffert").Visible = True
                OfferteDataGridView.Columns("CustomerNameOffert").AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
        End Select
        'Offerten farben setzen
        Try
            RefreshAngebotColorstatus()
        Catch ex As Exception
        End Try
    End Sub

End Class
