' Runs the customer dialog's tab switching, Enter-key movement between fields, pick-list filling,
' contact links and customer picture. Changing tabs decides which buttons answer Enter and Escape.
' Opening the details page at index 4 reloads the invoices for the current customer name. A
' picture is stored as a bare file name in the Customers table's Image column, and the file itself
' is copied into the configured image folder, where ShowImage later finds it by customer number.
' Each database step opens the shared OleDb connection when needed, binds positional parameters,
' and closes the connection in Finally.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

Partial Public Class DialogCustomers
    Inherits System.Windows.Forms.Form


    Private Sub TabControlCustomers_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TabControlCustomers.KeyPress

        ' The apostrophe is rejected while the customer tabs hold the key. Setting Handled stops
        ' the character from being passed on after the message.
        If e.KeyChar = "'" Then
            MsgBox(rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If

    End Sub

    Private Sub TabControlCustomers_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControlCustomers.Selected

        ' The key list is rebuilt on every tab selection, and the caret goes back to the search
        ' box.
        CreateDescriptKeyList()
        TextBoxSearch.Select()

    End Sub

    Private Sub TabControlCustomers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlCustomers.SelectedIndexChanged

        ' No Case Else is present, so a tab index other than 0 or 1 keeps whatever Accept and
        ' Cancel buttons were last set; RefreshColorstatus still runs below.
        Select Case TabControlCustomers.SelectedIndex

            Case 0

                Try
                    If TabControlCustomers.SelectedIndex = 0 Then
                        TextBoxSearch.Focus()
                    End If
                Catch ex As Exception

                End Try
                ' On the search tab, Enter triggers Search and Escape triggers Clear.
                Me.AcceptButton = ButtonSearch
                Me.CancelButton = ButtonClear


            Case 1

                Try
                    If TabControlCustomers.SelectedIndex = 1 Then

                        ' Focus goes to the first field of whichever details page is showing, so
                        ' the Enter chains below start from there.
                        If TabControlCustomerDetails.SelectedIndex = 0 Then
                            CustomerNoTextBox.Focus()
                        End If
                        If TabControlCustomerDetails.SelectedIndex = 1 Then
                            DeliveryStreetTextBox.Focus()
                        End If

                        If TabControlCustomerDetails.SelectedIndex = 4 Then


                            ' Rechnungsliste füllen

                            Try

                                ' Old invoices are cleared first, so a failed fill leaves an empty
                                ' grid rather than the previous customer's invoices.
                                Me.InvoicesDataSetInvoices.Clear()

                                ' testen, ob Name leer ist, dann Firma drehen!
                                Dim strCustomerName As String = CurrentCustomerName.Trim

                                ' Only a CurrentCustomerName that is exactly empty falls back to
                                ' the company box. For example, with no name set and the company
                                ' "Acme ", the search is made for "Acme".
                                If CurrentCustomerName = "" Then
                                    strCustomerName = TextBoxCompany.Text.Trim
                                End If
                                InvoicesTableAdapter.FillByCustomerName(Me.InvoicesDataSetInvoices.Invoices, (strCustomerName))

                                ' No invoice starts out selected after the fill.
                                InvoicesDataGridView.ClearSelection()

                            Catch ex As Exception

                            End Try

                            ' Tab Rechnungen anzeigen

                            RefreshOverdueDate1()
                            RefreshOverdueDate2()
                            RefreshOverdueDate3()

                        End If
                    End If

                Catch ex As Exception

                End Try
                ' On the details tab, Enter and Escape are left free, so the KeyDown handlers
                ' below can use Enter to move between fields.
                Me.AcceptButton = Nothing
                Me.CancelButton = Nothing

        End Select

        RefreshColorstatus()

    End Sub

    Private Sub CustomerNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CustomerNoTextBox.Validating

        ' When the ValidateCustomerNumber flag is False, the duplicate check is skipped entirely
        ' and any number is accepted.
        If ValidateCustomerNumber = False Then
            Exit Sub
        End If

        '///Mit Logik: "Do While ID = FoundID" suchen//
        Dim DR As DataGridViewRow
        ' An empty box is not checked here; CustomerCanBeSaved rejects it at save time instead.
        ' The comparison is on exact text, so "012" and "12" do not count as duplicates.
        If CustomerNoTextBox.Text.ToString <> String.Empty Then

            For Each DR In CustomersDataGridView.Rows

                Try
                    ' The row of the record being edited is skipped so a saved record does not
                    ' clash with itself; it is found through the binding source, since the grid's
                    ' current row can be another one (or none) while the grid is not shown. A
                    ' row whose cell 1 is Nothing throws in ToString, lands in the Catch and is
                    ' skipped. The loop does not stop at a match, so each further row with the
                    ' same number shows its own message.
                    If CustomerNoTextBox.Text.ToString = DR.Cells(1).Value.ToString _
                        And DR.DataBoundItem IsNot CustomersBindingSource.Current Then
                        ' The typed number is kept before ShowMaxNumber runs, so the message
                        ' caption names it whatever that call does to the box.
                        Dim strOld As String
                        strOld = CustomerNoTextBox.Text.ToString
                        Call ShowMaxNumber()
                        MessageBox.Show(FORM_MAIN.rm.GetString("String10") & vbLf _
                                        & FORM_MAIN.rm.GetString("String11"), FORM_MAIN.rm.GetString("String82") & ": " & strOld, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' Cancelling the Validating event keeps focus in the number box until the
                        ' number is unique or the check is switched off.
                        e.Cancel = True
                    End If
                Catch ex As Exception

                End Try

            Next

        End If

    End Sub

    Private Sub CustomerGroupComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CustomerGroupComboBox.KeyDown

        ' Enter moves focus along a fixed order: group, first-registered date, company, tax
        ' number, tax ID, ComboBoxAnrede, title, family name, given name, street, post code, city,
        ' country, state, the three phones, fax, both e-mails, homepage, then back to the customer
        ' number.
        If e.KeyCode = Keys.Enter Then

            FirstRegisteredDateTimePicker.Focus()

        End If

    End Sub

    Private Sub FirstRegisteredDateTimePicker_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FirstRegisteredDateTimePicker.KeyDown

        If e.KeyCode = Keys.Enter Then

            TextBoxCompany.Focus()

        End If

    End Sub

    Private Sub CompanyNameTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCompany.KeyDown

        If e.KeyCode = Keys.Enter Then
            TaxNumberTextBox.Focus()

        End If

    End Sub
    Private Sub TaxNumberTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TaxNumberTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            TextBoxTaxID.Focus()

        End If

    End Sub

    Private Sub TaxIDTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxTaxID.KeyDown

        If e.KeyCode = Keys.Enter Then

            ComboBoxAnrede.Focus()

        End If

    End Sub

    Private Sub AnredeComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxAnrede.KeyDown

        If e.KeyCode = Keys.Enter Then

            TextBoxTitle.Focus()

        End If

    End Sub

    Private Sub TitleTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxTitle.KeyDown

        If e.KeyCode = Keys.Enter Then

            ' From the title, focus goes to the family name first and then to the given name,
            ' whatever order these handlers appear in below.
            FamilyNameTextBox.Focus()

        End If

    End Sub

    Private Sub GivenNameTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GivenNameTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            StreetTextBox.Focus()

        End If

    End Sub

    Private Sub FamilyNameTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FamilyNameTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            GivenNameTextBox.Focus()

        End If

    End Sub

    Private Sub StreetTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StreetTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            PostCodeTextBox.Focus()

        End If

    End Sub

    Private Sub PostCodeTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PostCodeTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            CityTextBox.Focus()

        End If

    End Sub

    Private Sub CityTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CityTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            CountryComboBox.Focus()

        End If

    End Sub

    Private Sub CountryComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CountryComboBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            StateTextBox.Focus()

        End If

    End Sub

    Private Sub StateTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StateTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            PhoneBusinessTextBox.Focus()

        End If

    End Sub

    Private Sub PhoneBusinessTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PhoneBusinessTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            PhonePrivateTextBox.Focus()

        End If

    End Sub

    Private Sub PhonePrivateTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PhonePrivateTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            PhoneMobileTextBox.Focus()

        End If

    End Sub

    Private Sub PhoneMobileTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PhoneMobileTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            FaxTextBox.Focus()

        End If

    End Sub

    Private Sub FaxTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FaxTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            Email1TextBox.Focus()

        End If

    End Sub

    Private Sub Email1TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Email1TextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            Email2TextBox.Focus()

        End If

    End Sub

    Private Sub Email2TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Email2TextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            HomepageTextBox.Focus()

        End If

    End Sub

    Private Sub HomepageTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HomepageTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            ' The homepage box closes the main chain by returning to the customer number, which is
            ' the field focused when the details tab opens at its first page.
            CustomerNoTextBox.Focus()

        End If

    End Sub

    Private Sub DeliveryStreetTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DeliveryStreetTextBox.KeyDown

        ' The delivery page has its own loop: delivery street, delivery city, delivery phone,
        ' Date1, Text1, UserText1, UserDate1, and back to delivery street.
        If e.KeyCode = Keys.Enter Then

            DeliveryCityTextBox.Focus()

        End If

    End Sub

    Private Sub DeliveryCityTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DeliveryCityTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            DeliveryPhoneTextBox.Focus()

        End If

    End Sub

    Private Sub DeliveryPhoneTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DeliveryPhoneTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then

            Date1DateTimePicker.Focus()

        End If

    End Sub

    Private Sub Date1DateTimePicker_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Date1DateTimePicker.KeyDown

        If e.KeyCode = Keys.Enter Then
            Text1TextBox.Focus()
        End If

    End Sub

    Private Sub Text1TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Text1TextBox.KeyDown

        If e.KeyCode = Keys.Enter Then
            UserText1TextBox.Focus()

        End If

    End Sub

    Private Sub UserText1TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UserText1TextBox.KeyDown

        If e.KeyCode = Keys.Enter Then
            UserDate1DateTimePicker.Focus()

        End If

    End Sub

    Private Sub UserDate1DateTimePicker_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UserDate1DateTimePicker.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' This closes the delivery loop, so repeated Enter keeps cycling inside the second
            ' page of the details tab.
            DeliveryStreetTextBox.Focus()
        End If

    End Sub

    'Helferfunktionen:

    Private Sub RefreshFillBoxAuflistung()

        ' The three lists are built from the customers table already loaded in
        ' StoreDataSetCustomers, so this must run after that table is filled.
        FillGroupComboBox()
        FillCountryComboBox()
        CreateDescriptKeyList()

    End Sub

    Private Sub FillGroupComboBox()

        'Items einer Combobox löschen

        CustomerGroupComboBox.Items.Clear()
        ' Both group boxes are filled from the same rows: the edit box and the filter box.
        GroupComboBoxFilter.Items.Clear()

        Dim strDatenKontrolle As String = String.Empty

        Dim WorkTable As DataTable = Me.StoreDataSetCustomers.Tables("Customers")

        ' A leading empty entry lets the user choose no group. Rows with an empty group are
        ' skipped below, so this is the only empty entry.
        CustomerGroupComboBox.Items.Add("")
        GroupComboBoxFilter.Items.Add("")
        '//Mit Logik: "Do While ID = FoundID" suchen//

        For Each WorkDataRow As DataRow In WorkTable.Rows

            strDatenKontrolle = WorkDataRow.Item("CustomerGroup").ToString

            If strDatenKontrolle <> String.Empty Then

                Try
                    ' Removing any earlier copy before adding keeps each group once, placed by its
                    ' last occurrence. For example, rows A, B, A give the items "", B, A.
                    CustomerGroupComboBox.Items.Remove(strDatenKontrolle)
                Catch ex As Exception

                End Try

                Try
                    GroupComboBoxFilter.Items.Remove(strDatenKontrolle)
                Catch ex As Exception

                End Try

                CustomerGroupComboBox.Items.Add(strDatenKontrolle)
                GroupComboBoxFilter.Items.Add(strDatenKontrolle)

            End If

        Next

    End Sub

    Private Sub FillCountryComboBox()

        'Items einer Combobox löschen

        CountryComboBox.Items.Clear()

        Dim strDatenKontrolle As String = String.Empty

        Dim WorkTable As DataTable = Me.StoreDataSetCustomers.Tables("Customers")

        ' The country list is built like the group list: a blank first entry, then each non-empty
        ' country once, placed by its last occurrence in the table.
        CountryComboBox.Items.Add("")

        '//Mit Logik: "Do While ID = FoundID" suchen//

        For Each WorkDataRow As DataRow In WorkTable.Rows

            strDatenKontrolle = WorkDataRow.Item("Country").ToString

            If strDatenKontrolle <> String.Empty Then
                Try
                    CountryComboBox.Items.Remove(strDatenKontrolle)
                Catch ex As Exception

                End Try
                CountryComboBox.Items.Add(strDatenKontrolle)
            End If

        Next

    End Sub

    ' Start Events

    Private Sub LinkLabelEMailBusiness_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelEMailBusiness.LinkClicked

        Dim strAktualBetreff As String = String.Empty

        Dim strEmailadress As String = Trim(Email1TextBox.Text.ToString)

        Try
            ' The mail link is handed to the system's mailto handler with an empty subject. If no
            ' handler is available, the exception is swallowed and nothing happens.
            Process.Start("mailto:" & strEmailadress & "?subject=" & strAktualBetreff & " &Body=")
        Catch ex As Exception
        End Try

    End Sub


    Private Sub LinkLabelEMailPrivate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelEMailPrivate.LinkClicked

        Dim strAktualBetreff As String = String.Empty

        Dim strEmailadress As String = Trim(Email2TextBox.Text.ToString)

        Try
            ' This does the same as the business link, but uses the second e-mail box.
            Process.Start("mailto:" & strEmailadress & "?subject=" & strAktualBetreff & " &Body=")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LinkLabelHomepage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHomepage.LinkClicked

        Try

            Dim WWWAddress As String = Trim(HomepageTextBox.Text.ToString)

            ' The setting chooses between the application's own browser window and the system's
            ' default handler.
            If My.Settings.UseInternalBrowser = True Then
                Try
                    ' Disposing the default FormWebBrowser instance first means the next reference
                    ' to it creates a fresh window, which Show then opens.
                    FormWebBrowser.Dispose()
                Catch ex As Exception
                End Try
                Try
                    FormWebBrowser.Show()
                    FormWebBrowser.ComboBoxURL.Text = WWWAddress
                Catch ex As Exception
                End Try
                Try
                    Dim targetUri As New System.Uri(WWWAddress)
                    FormWebBrowser.WebBrowser1.Url = targetUri
                    Try
                        ' When the address parses, the URL box shows the browser's normalized form
                        ' of it instead of the raw text.
                        FormWebBrowser.ComboBoxURL.Text = FormWebBrowser.WebBrowser1.Url.ToString
                    Catch ex As Exception
                    End Try
                Catch ex As Exception
                    Try
                        ' On this fallback path, the URL box keeps the text as the user typed it.
                        Dim targetUri As New System.Uri("http://" & WWWAddress)
                        FormWebBrowser.WebBrowser1.Url = targetUri
                    Catch ex3 As Exception
                    End Try
                End Try
                Exit Sub
            Else
                Try
                    ' The address goes to the system first; only if that throws does the internal
                    ' browser open with the same two parse attempts as above.
                    Process.Start(WWWAddress)
                Catch exUL As Exception
                    Try
                        FormWebBrowser.Dispose()
                    Catch ex As Exception
                    End Try
                    Try
                        FormWebBrowser.Show()
                        FormWebBrowser.ComboBoxURL.Text = WWWAddress
                    Catch ex As Exception
                    End Try
                    Try
                        Dim targetUri As New System.Uri(WWWAddress)
                        FormWebBrowser.WebBrowser1.Url = targetUri
                        Try
                            FormWebBrowser.ComboBoxURL.Text = FormWebBrowser.WebBrowser1.Url.ToString
                        Catch ex As Exception
                        End Try
                    Catch ex As Exception
                        Try
                            Dim targetUri As New System.Uri("http://" & WWWAddress)
                            FormWebBrowser.WebBrowser1.Url = targetUri
                        Catch ex3 As Exception
                        End Try
                    End Try

                End Try

            End If

        Catch
        End Try

    End Sub

    Private Sub MenuItemSelectPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSelectPic.Click

        ChangeImage()

    End Sub

    Private Sub ChangeImage()


        Try
            ' The file dialog starts in the configured image folder with no name filled in.
            OpenFileDialogImage.InitialDirectory = My.Settings.ImagePath
            OpenFileDialogImage.FileName = ""
        Catch ex As Exception

        End Try


        Try

            If OpenFileDialogImage.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The chosen file is shown at once, before the copy and the database update; a
                ' failure in either later step does not undo the display.
                PictureBox1.Image = Image.FromFile(OpenFileDialogImage.FileName)
                PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

                Dim NewFile As System.IO.FileInfo = New System.IO.FileInfo(OpenFileDialogImage.FileName)
                Dim fNewName As String


                ' Only the bare file name is kept, so the database stores it relative to
                ' ImagePath, and ShowImage rebuilds the full path from it.
                fNewName = NewFile.Name

                Try
                    ' CopyImage overwrites any file of the same name already in the image folder,
                    ' so two customers choosing files with equal names end up sharing the last one
                    ' copied.
                    CopyImage((OpenFileDialogImage.FileName), fNewName)
                Catch ex As Exception

                End Try


                Try

                    If OleDbConnectionStore.State = ConnectionState.Closed Then OleDbConnectionStore.Open()

                    Dim strImageUpdateSQL As String = "UPDATE Customers SET [Image] = ? WHERE CustomerNo = ?"


                    OleDbCommandStore.CommandText = strImageUpdateSQL
                    OleDbCommandStore.Parameters.Clear()
                    ' OleDb parameters are positional, so they must be added in the order of the
                    ' "?" marks: image name first, then customer number.
                    OleDbCommandStore.Parameters.AddWithValue("?", fNewName)
                    ' The customer number is converted with CDbl. Non-numeric text throws, and the
                    ' update is skipped by the Catch, but the bound row below is still changed.
                    OleDbCommandStore.Parameters.AddWithValue("?", CDbl(CustomerNoTextBox.Text))

                    OleDbCommandStore.ExecuteNonQuery()

                Catch ex As Exception

                Finally
                    OleDbCommandStore.Parameters.Clear()
                    ' The connection is closed here even if it was open before this method
                    ' started.
                    OleDbConnectionStore.Close()
                End Try

                ' The bound row takes the name too, so saving the customer later does not write
                ' the old picture back.
                Try
                    CType(CustomersBindingSource.Current, DataRowView)("Image") = fNewName
                Catch ex As Exception

                End Try

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub CopyImage(ByVal SourceFile As String, ByVal ImgFileName As String)

        Try


            ' The target path is the image folder joined with the bare file name.
            Dim strNewFilePath As String = My.Settings.ImagePath & "\" & ImgFileName

            ' An empty source name skips the copy, and any copy failure is swallowed. The caller
            ' then still writes the name to the database.
            If SourceFile <> String.Empty Then
                Try
                    System.IO.File.Copy(SourceFile, strNewFilePath, True)
                Catch ex As Exception

                End Try

            End If


        Catch ex As Exception

        End Try


    End Sub

    Private Sub ShowImage()

        ' The box is cleared first, so any early exit or failure leaves it empty rather than
        ' showing the previous customer's picture.
        PictureBox1.Image = Nothing

        ' A customer with an empty company field never shows a picture. The values come from the
        ' current row: under Mono, PositionChanged runs before the bound boxes show the new customer.
        If CustomersBindingSource.Current("CompanyName").ToString = String.Empty Then
            Exit Sub
        End If

        Dim strImageFIlename As String = String.Empty


        Try

            If OleDbConnectionStore.State = ConnectionState.Closed Then OleDbConnectionStore.Open()

            Dim strImageSQL As String = "SELECT Image FROM Customers WHERE CustomerNo = ?"

            OleDbCommandStore.CommandText = strImageSQL
            OleDbCommandStore.Parameters.Clear()
            ' The lookup uses the customer number from the current row, matching the company check
            ' above.
            OleDbCommandStore.Parameters.AddWithValue("?", CDbl(CustomersBindingSource.Current("CustomerNo")))
            ' ExecuteScalar returns the first column of the first row. A result that cannot be
            ' taken as a string throws and leaves the name empty, and an empty name exits below
            ' without a picture.
            strImageFIlename = OleDbCommandStore.ExecuteScalar

        Catch ex As Exception

        Finally
            OleDbCommandStore.Parameters.Clear()
            OleDbConnectionStore.Close()
        End Try


        If strImageFIlename = String.Empty Then
            PictureBox1.Image = Nothing
            Exit Sub
        End If

        Try
            ' The system's separator: Mono's Image.FromFile takes no "\" for "/".
            Dim strImagePath As String = My.Settings.ImagePath & IO.Path.DirectorySeparatorChar & strImageFIlename
            ' A stored name that does not lead to a loadable image file throws here and leaves the
            ' box empty.
            PictureBox1.Image = Image.FromFile(strImagePath)
            PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' The result starts as True and only the checks below turn it False. Each failing check shows
    ''' a message and puts focus on the field to fill in.
    ''' </summary>
    Private Function CustomerCanBeSaved() As Boolean

        CustomerCanBeSaved = True

        If CustomerNoTextBox.Text = String.Empty Then
            MessageBox.Show(FORM_MAIN.rm.GetString("String12"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
            CustomerNoTextBox.Focus()
            Return False
        End If

        ' FORM_MAIN.CustomerIsCompany picks the required field. For example, in company mode with
        ' an empty company box, the result is False and focus goes to the company box; the family
        ' name is not checked in that mode.
        Dim blnCustomerIsCompany As Boolean = FORM_MAIN.CustomerIsCompany

        Select Case blnCustomerIsCompany

            Case False
                If FamilyNameTextBox.Text = String.Empty Then
                    MessageBox.Show(FORM_MAIN.rm.GetString("String13"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    FamilyNameTextBox.Focus()
                    Return False
                End If

            Case True

                If TextBoxCompany.Text = String.Empty Then
                    MessageBox.Show(FORM_MAIN.rm.GetString("String13"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    TextBoxCompany.Focus()
                    Return False
                End If

        End Select

    End Function

    Private Sub LinkLabelPicture_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelPicture.LinkClicked

        Try
            ' The picture link does the same as the Select Picture menu item.
            ChangeImage()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub MenuItemRemovePic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemRemovePic.Click

        Try

            Try

                If OleDbConnectionStore.State = ConnectionState.Closed Then OleDbConnectionStore.Open()
                ' The same value, Chr(34), is written to the database and to the bound row below,
                ' so a later save of the customer keeps the two in agreement.
                Dim strImageUpdateSQL As String = "UPDATE Customers SET [Image] = '" & Chr(34) & "' WHERE CustomerNo = ?"
                OleDbCommandStore.CommandText = strImageUpdateSQL
                OleDbCommandStore.Parameters.Clear()
                ' As in ChangeImage, a non-numeric customer number throws and skips the update,
                ' but the bound row and the picture box are still cleared.
                OleDbCommandStore.Parameters.AddWithValue("?", CDbl(CustomerNoTextBox.Text))

                OleDbCommandStore.ExecuteNonQuery()

            Catch ex As Exception

            Finally

                OleDbCommandStore.Parameters.Clear()
                OleDbConnectionStore.Close()

            End Try

            Try
                CType(CustomersBindingSource.Current, DataRowView)("Image") = Chr(34)
            Catch ex As Exception

            End Try

            ' The picture box is emptied whether or not the database update succeeded.
            PictureBox1.Image = Nothing

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click

        TextBoxSearch.Text = String.Empty
        TextBoxSearch.Focus()

        ' The grid is reset to single, full-row selection before the table is refilled.
        CustomersDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        CustomersDataGridView.MultiSelect = False

        CustomersDataGridView.DataSource = Nothing

        ' The customers table is detached from the grid and then reloaded through
        ' FillByCustomerNo, and the key list is rebuilt from the reloaded table.
        CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)

        CreateDescriptKeyList()

        Me.Text = ""

        Me.InvoicesDataSetInvoices.Clear()
        ' Clearing the current name and the invoice data means a later visit to the invoices page
        ' searches by the company box, unless a customer is chosen again first.
        CurrentCustomerName = ""

    End Sub

End Class
