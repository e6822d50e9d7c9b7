' Runs the customer-and-stock side of the delivery note form. A customer is found by the text in
' the search box, and its row from the customers data set is copied into the address, tax and
' shipping fields. Buttons open the customer, settings and preview dialogs. After a delivery, each
' product line can reduce warehouse stock through OleDb queries, and the line is marked as
' reduced. The introduction and body text blocks are saved and reloaded through their table
' adapters. Most steps sit in Try blocks with empty Catch, so a failing step is skipped silently
' and the next one still runs.
Imports System.Globalization
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Text

Partial Public Class FormWriteDeliveryNote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the customer whose column 5 equals the trimmed search text and fills the form from
    ''' that row. Every row is visited, so if several rows match, the last one wins. If none match,
    ''' the local fields stay empty and the text boxes are cleared. IsCompany, Anrede, Title and
    ''' PayDays keep the values of the previous customer.
    ''' </summary>
    Private Sub TakeOverCustomer()
        Dim sBus As String = String.Empty

        Dim sSearch As String = String.Empty
        Dim sCustomerNo As String = String.Empty

        Dim sGivenName As String = String.Empty
        Dim sFamilyName As String = String.Empty
        Dim sStreet As String = String.Empty
        Dim sPostCode As String = String.Empty
        Dim sCity As String = String.Empty
        Dim sCountry As String = String.Empty
        Dim bNoReminder As Boolean = False

        Dim sDeliveryStreet As String = String.Empty
        Dim sDeliveryCity As String = String.Empty
        Dim sDeliveryPhone As String = String.Empty

        Dim sUID As String = String.Empty
        Dim sTaxID As String = String.Empty

        Dim drow As DataRow

        ' Only the search text is trimmed. A stored column 5 value with surrounding spaces never
        ' matches.
        sSearch = Trim(ComboBoxSearch.Text)

        ' Columns 1 to 17 are read by position, so the column order of the Customers table must
        ' not change. The delivery and reminder columns are read by name.
        For Each drow In Me.StoreDataSetCustomers.Customers.Rows
            If drow(5).ToString = sSearch Then

                sCustomerNo = drow(1).ToString
                Me.IsCompany = drow(4).ToString
                sBus = Trim(drow(5).ToString)
                sUID = drow(8).ToString
                sTaxID = drow(9).ToString
                Me.Anrede = drow(10).ToString
                Me.Title = drow(11).ToString
                sGivenName = drow(12).ToString
                sFamilyName = drow(13).ToString
                sStreet = drow(14).ToString
                sPostCode = drow(15).ToString
                sCity = drow(16).ToString
                sCountry = drow(17).ToString
                ' The column's text is converted implicitly to Boolean. A value that cannot be
                ' converted throws, and the exception leaves this method.
                bNoReminder = drow("NoReminder").ToString

                sDeliveryStreet = drow("DeliveryStreet").ToString
                sDeliveryCity = drow("DeliveryCity").ToString
                sDeliveryPhone = drow("DeliveryPhone").ToString

                ' CInt throws on DBNull or on text that is not a number. The setting's default is
                ' then shown to the user and used instead.
                Try
                    Me.PayDays = CInt(drow("PayDays"))
                Catch ex As Exception
                    MsgBox(My.Settings.PayDays & " " & ex.Message)
                    Me.PayDays = My.Settings.PayDays
                End Try

            End If
        Next

        TextBoxCustomerNo.Text = sCustomerNo
        ' This reads the form's Title member, which the loop sets from column 11.
        TextBoxTitle.Text = Title
        GivenNameTextBox.Text = sGivenName
        FamilyNameTextBox.Text = sFamilyName
        TextBoxStreet.Text = sStreet
        TextBoxPostcode.Text = sPostCode
        TextBoxCity.Text = sCity
        TextBoxCountry.Text = sCountry
        TextBoxUID.Text = sUID
        TextBoxTaxID.Text = sTaxID

        TextBoxShippingStreet.Text = sDeliveryStreet
        TextBoxShippingCity.Text = sDeliveryCity
        TextBoxShippingPhone.Text = sDeliveryPhone

        ' Setting Checked to a new value raises CheckBoxCompany_CheckedChanged, which already
        ' calls SetPrivateOrCompany once before the call below.
        Select Case IsCompany
            Case True
                CheckBoxCompany.Checked = True
                TextBoxCompany.Text = Trim(sBus)
            Case False
                CheckBoxCompany.Checked = False
        End Select
        ' Any exception from SetPrivateOrCompany is ignored, so the copied fields stay as they
        ' are.
        Try
            ' Sub may crash if not all data are in the DB
            Call SetPrivateOrCompany()
        Catch exSet As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies the company or name cell of the clicked row into the search box. If there is no
    ''' current row or the cell is empty, the exception is swallowed.
    ''' </summary>
    Private Sub CustomersDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.CellClick
        Try
            ComboBoxSearch.Text = CustomersDataGridView.CurrentRow.Cells("CustCompName").Value
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' DeleteCustomerDetails runs outside the Try, so an exception from it leaves the handler
    ''' before the takeover is attempted. Only the takeover's exceptions are ignored.
    ''' </summary>
    Private Sub CustomersDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.CellDoubleClick
        DeleteCustomerDetails()
        Try
            Call TakeOverCustomerFromDGV()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Accessing a Visual Basic default form instance after Dispose creates a new one. Disposing
    ''' first therefore makes ShowDialog open a fresh dialog instead of reusing the old instance.
    ''' </summary>
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Try
            DialogAddressSettings.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogAddressSettings.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Stores the choice in user settings and clears the check mark of the opposite menu item.
    ''' </summary>
    Private Sub ShowCustomerListToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ShowCustomerListToolStripMenuItem.Click
        My.Settings.ShowLSCustomerList = True
        GroupBoxCustomerList.Visible = True
        HideCustomerListToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' Mirror of the show handler. It stores False, hides the group box and unchecks the show item.
    ''' </summary>
    Private Sub HideCustomerListToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HideCustomerListToolStripMenuItem.Click
        My.Settings.ShowLSCustomerList = False
        GroupBoxCustomerList.Visible = False
        ShowCustomerListToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' Wired to ButtonDeliveryCustomer and does the same as ButtonDeliveryPreview_Click. The wait
    ''' cursor and status label are switched on here and are not reset in this method.
    ''' </summary>
    Private Sub ButtonInvoiceCustomer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDeliveryCustomer.Click
        Me.Cursor = Cursors.WaitCursor
        FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20")
        FORM_MAIN.StatusLabelWait.Visible = True

        ' SetCustomerDetails is outside the Try, so its exceptions propagate. Only the preview's
        ' exceptions are swallowed.
        Call SetCustomerDetails()
        Try
            Call ShowLieferscheinPreview()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the customer dialog with a new entry prefilled from this form. The flag is set before
    ''' the check, so it stays True even when the method exits early.
    ''' </summary>
    Private Sub ButtonNewCustomer_Click(sender As Object, e As EventArgs) Handles ButtonNewCustomer.Click
        FormWriteDelNoteButtonNewCustomerClicked = True
        Try
            ' Both trimmed values are joined, so the result is empty only when company and family
            ' name are both blank. Focus then goes to whichever of the two fields the company
            ' check box asks for.
            If TextBoxCompany.Text.Trim & FamilyNameTextBox.Text.Trim = String.Empty Then
                If CheckBoxCompany.Checked = True Then
                    TextBoxCompany.Focus()
                Else
                    FamilyNameTextBox.Focus()
                End If

                MessageBox.Show(rm.GetString("String81"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        ' Disposing first makes the default instance of DialogCustomers fresh, as in the settings
        ' handler.
        Try
            DialogCustomers.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogCustomers.Show()
        Catch ex As Exception

        End Try
        ' The new-item click runs before TransferCustomerData, so this form's values are written
        ' into the dialog after whatever that click does to its fields.
        Try
            DialogCustomers.ButtonNewItem.PerformClick()
        Catch ex As Exception

        End Try
        Try
            TransferCustomerData()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies the customer fields into DialogCustomers one by one. The customer number and the
    ''' shipping street, city and phone are not copied. Country goes from a text box into the
    ''' dialog's combo box text.
    ''' </summary>
    Private Sub TransferCustomerData()
        Select Case CheckBoxCompany.Checked
            Case True
                DialogCustomers.CheckBoxCompany.Checked = True
            Case False
                DialogCustomers.CheckBoxCompany.Checked = False
        End Select
        DialogCustomers.TextBoxCompany.Text = TextBoxCompany.Text
        DialogCustomers.ComboBoxAnrede.Text = ComboBoxAnrede.Text
        DialogCustomers.TextBoxTitle.Text = TextBoxTitle.Text
        DialogCustomers.FamilyNameTextBox.Text = FamilyNameTextBox.Text
        DialogCustomers.GivenNameTextBox.Text = GivenNameTextBox.Text
        DialogCustomers.StreetTextBox.Text = TextBoxStreet.Text
        DialogCustomers.PostCodeTextBox.Text = TextBoxPostcode.Text
        DialogCustomers.CityTextBox.Text = TextBoxCity.Text
        DialogCustomers.CountryComboBox.Text = TextBoxCountry.Text
        DialogCustomers.TextBoxUID.Text = TextBoxUID.Text
        DialogCustomers.TextBoxTaxID.Text = TextBoxTaxID.Text

    End Sub

    ''' <summary>
    ''' Runs whenever the check changes, whether the user clicks it or TakeOverCustomer sets it.
    ''' Errors from SetPrivateOrCompany are ignored.
    ''' </summary>
    Private Sub CheckBoxCompany_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxCompany.CheckedChanged
        Try
            Call SetPrivateOrCompany()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' For each delivery note detail with a product number, asks the user whether to reduce that
    ''' product's stock by the line quantity. On Yes it writes the new stock and marks the line as
    ''' reduced. Each line uses its own Try, so one failing line does not stop the others.
    ''' </summary>
    Public Sub LagerstandVerringern()
        ' Always True. The inner check against b_ShowWarehouse therefore passes whenever the
        ' product's DisplayWarehouse value is True.
        Dim bShowWarehouse As Boolean = True
        Dim DelNoteTableDetails As DataTable
        Dim ProductNameDelNote As Integer = 0
        Dim QuantityDelNote As String = ""
        Dim ProductInventoryDelNote As String = ""
        Dim sQuantityDelNote As Double = 0.0
        Dim queryProducts As String
        Dim sDescriptionDelNote As String = ""
        Dim sMessage As String
        Dim bStockReduced As Boolean = False
        Dim sErledigt As String = String.Empty
        Dim dateStockReduced As Date
        Dim mbDefaultButton As MessageBoxDefaultButton

        ' The lines come from the DelNoteDetails table already loaded in the data set, not from a
        ' fresh query.
        DelNoteTableDetails = Me.DataSet_Store_DelNoteDetails.Tables("DelNoteDetails")

        Dim rDetail As DataRow

        For Each rDetail In DelNoteTableDetails.Rows

            QuantityDelNote = ""
            ProductInventoryDelNote = ""
            sDescriptionDelNote = ""

            Try
                If rDetail("ProductNo").ToString <> "" Then
                    ' QuantityDelNote receives the product number and ProductInventoryDelNote the
                    ' quantity, as the code stands. The implicit conversions below turn them into
                    ' an Integer and a Double.
                    QuantityDelNote = rDetail("ProductNo").ToString
                    ProductInventoryDelNote = rDetail("Quantity").ToString
                    sDescriptionDelNote = rDetail("Description").ToString

                    ' A product number that is not an integer throws here, and the outer Catch
                    ' skips the whole line. An empty or non-numeric quantity on the next line does
                    ' the same.
                    ProductNameDelNote = QuantityDelNote
                    sQuantityDelNote = ProductInventoryDelNote

                    ' pruefen ob Lagerstand schon verringert!
                    Try
                        ' A missing column or DBNull fails the conversion and counts as not yet
                        ' reduced.
                        bStockReduced = rDetail("StockReduced")
                    Catch ex As Exception
                        bStockReduced = False
                    End Try
                    Try
                        ' On failure the variable is left unchanged, so it keeps the date from an
                        ' earlier line, or the default Date on the first line.
                        dateStockReduced = rDetail("StockReducedDate")
                    Catch ex As Exception

                    End Try

                    ' An already reduced line makes No the default button, so pressing Enter does
                    ' not reduce stock a second time. A new line makes Yes the default.
                    Try
                        Select Case bStockReduced
                            Case True
                                Try
                                    sErledigt = rm.GetString("String113") & " " & dateStockReduced & " " & rm.GetString("String114")

                                Catch ex As Exception

                                End Try
                                mbDefaultButton = MessageBoxDefaultButton.Button2

                            Case Else
                                sErledigt = rm.GetString("String115")
                                mbDefaultButton = MessageBoxDefaultButton.Button1
                        End Select
                    Catch ex As Exception

                    End Try

                    ' The connection string is reassigned for every line, before the connection is
                    ' opened.
                    Me.OleDbConnectionProducts.ConnectionString = getConnStore()

                    Dim b_ShowWarehouse As Boolean = False
                    Dim wh_Stock As Double = 0.0
                    Dim New_Stock As Double = 0.0
                    Dim Min_Stock As Double = 0.0

                    Try

                        If OleDbConnectionProducts.State = ConnectionState.Closed Then
                            OleDbConnectionProducts.Open()
                        End If

                        Try

                            queryProducts = "SELECT DisplayWarehouse FROM Products WHERE [No] = " & ProductNameDelNote

                            OleDbCommandProducts.CommandText = queryProducts

                            ' ExecuteScalar returns Nothing when no product has this number, and
                            ' that converts to False. DBNull throws and is caught as False. Either
                            ' way, no prompt is shown for this line.
                            b_ShowWarehouse = OleDbCommandProducts.ExecuteScalar

                        Catch ex As Exception
                            b_ShowWarehouse = False
                        End Try

                        If b_ShowWarehouse = False Then
                            wh_Stock = 0.0

                        Else
                            If b_ShowWarehouse = bShowWarehouse Then
                                Try
                                    queryProducts = "SELECT Stock FROM Products WHERE [No] = " & ProductNameDelNote
                                    OleDbCommandProducts.CommandText = queryProducts
                                    ' A failed read counts as a stock of 0, so the computed new
                                    ' stock also becomes 0.
                                    wh_Stock = OleDbCommandProducts.ExecuteScalar
                                Catch ex As Exception
                                    wh_Stock = 0.0
                                End Try

                                Try
                                    queryProducts = "SELECT StockMin FROM Products WHERE [No] = " & ProductNameDelNote
                                    OleDbCommandProducts.CommandText = queryProducts
                                    Min_Stock = OleDbCommandProducts.ExecuteScalar
                                Catch ex As Exception
                                    Min_Stock = 0.0
                                End Try

                                Try
                                    ' The result is clamped at zero. For example, stock 5 and
                                    ' quantity 8 give -3, which is stored as 0. Stock 10 and
                                    ' quantity 2.5 give 7.5.
                                    New_Stock = wh_Stock - sQuantityDelNote
                                    If New_Stock <= 0 Then
                                        New_Stock = 0
                                    End If
                                Catch ex As Exception
                                    New_Stock = 0.0
                                End Try

                                ' The Double is converted to Decimal and formatted with two
                                ' decimals and a dot separator, so 7.5 becomes "7.50" as a SQL
                                ' literal whatever the UI culture is.
                                Dim sStock As String = getBetragStr(New_Stock)

                                ' show the MessageBox
                                Select Case MessageBox.Show(FORM_MAIN.rm.GetString("String60") & " " & ProductNameDelNote & " - " & sDescriptionDelNote & ": " & vbLf & vbLf & sErledigt & vbLf & vbLf & FORM_MAIN.rm.GetString("String62"), "BusinessManager", MessageBoxButtons.YesNo, MessageBoxIcon.Question, mbDefaultButton)
                                    ' Cases for the DialogResult enumeration
                                    Case DialogResult.Yes
                                        ' ===================================================================
                                        ' run an Update query against the database to set the new stock
                                        ' ========================================================================
                                        Try

                                            ' A failed update is swallowed, but the line is still
                                            ' marked as reduced in the next step.
                                            queryProducts = "UPDATE Products SET Stock = " & sStock & " WHERE [No] = " & ProductNameDelNote

                                            OleDbCommandProducts.CommandText = queryProducts

                                            OleDbCommandProducts.ExecuteNonQuery()

                                        Catch ex As Exception

                                        End Try

                                        'Set Flag that stock was reduced for this delivery note item
                                        Try
                                            If OleDbCommandBusiness.Connection.State = ConnectionState.Closed Then
                                                OleDbConnectionBusiness.Open()
                                            End If
                                            ' OleDb matches ? placeholders by position, not by
                                            ' name. The two parameters must therefore be added in
                                            ' the order delivery note number, then description.
                                            ' The product number is part of the SQL text itself.
                                            Dim queryDelNoteItemUpdateStockReduced As String = "UPDATE AllDelNoteDetails SET StockReduced = TRUE, StockReducedDate = " & Me.getDatStr(Today.ToShortDateString) & " WHERE (strDeliveryNoteNo = ?) AND (Description = ?) AND (ProductNo = " & ProductNameDelNote & ")"
                                            OleDbCommandBusiness.CommandText = queryDelNoteItemUpdateStockReduced
                                            OleDbCommandBusiness.Parameters.Clear()
                                            OleDbCommandBusiness.Parameters.AddWithValue("@DeliveryNoteNo", FORM_MAIN.ShortLieferscheinNumber.Trim)
                                            OleDbCommandBusiness.Parameters.AddWithValue("@Description", sDescriptionDelNote)
                                            OleDbCommandBusiness.ExecuteNonQuery()
                                        Catch ex As Exception
                                        Finally
                                            ' The Finally clears the parameters and closes the
                                            ' business connection, even when the update fails.
                                            OleDbCommandBusiness.Parameters.Clear()
                                            OleDbConnectionBusiness.Close()
                                        End Try

                                        ' Cases are tested in order, so hitting the minimum
                                        ' exactly wins over the zero check. With StockMin 0 and
                                        ' new stock 0, String61 is shown, not String59. With
                                        ' StockMin 5, a new stock of 0 gives String59, 3 gives
                                        ' String58, and 6 gives no message.
                                        Select Case New_Stock
                                            Case Is = Min_Stock
                                                sMessage = FORM_MAIN.rm.GetString("String60") & " " & ProductNameDelNote & " - " & sDescriptionDelNote & ": " & vbLf & vbLf & FORM_MAIN.rm.GetString("String61")
                                                MessageBox.Show(sMessage, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                            Case Is <= 0
                                                sMessage = FORM_MAIN.rm.GetString("String60") & " " & ProductNameDelNote & " - " & sDescriptionDelNote & ": " & vbLf & vbLf & FORM_MAIN.rm.GetString("String59")
                                                MessageBox.Show(sMessage, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                            Case Is < Min_Stock
                                                sMessage = FORM_MAIN.rm.GetString("String60") & " " & ProductNameDelNote & " - " & sDescriptionDelNote & ": " & vbLf & vbLf & FORM_MAIN.rm.GetString("String58")
                                                MessageBox.Show(sMessage, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                            Case Else
                                        End Select

                                    Case DialogResult.No

                                    Case Else

                                End Select
                            End If   ' end of show warehouse
                        End If   ' end of show warehouse Is false
                    Catch ex As Exception

                    Finally
                        ' The products connection is closed after every line. The next line
                        ' reopens it through the State check.
                        OleDbConnectionProducts.Close()
                    End Try   ' end of StoreData open for products
                End If  ' end of product number not empty

            Catch ex As Exception

            End Try   ' end of product number not empty
        Next

        ' Extra close after the loop. It has no effect when the last line already closed the
        ' connection.
        Try
            OleDbConnectionProducts.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Formats an amount with exactly two decimals and the en-US dot separator for SQL text,
    ''' whatever the user's culture. For example, 3.456 becomes "3.46" and 12 becomes "12.00".
    ''' </summary>
    Public Function getBetragStr(ByVal Betrag As Decimal) As String
        getBetragStr = Betrag.ToString("F2", New CultureInfo("en-US"))
    End Function

    ''' <summary>
    ''' The "d" pattern of en-US gives month/day/year, and the surrounding # signs make Access read
    ''' it as a date literal.
    ''' </summary>
    Private Function getDatStr(ByVal dat As DateTime) As String
        ' --------------------------------------------------------------------
        ' returns a date string formatted for MSAccess
        ' the date is returned in US-format although the textbox
        ' might contain an datetring formatted for another language!
        ' --------------------------------------------------------------------
        getDatStr = "#" & dat.ToString("d", New CultureInfo("en-US")) & "#"
    End Function

    Private Sub ButtonAddText1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAddText1.Click

        Try
            ' If AddNew fails, the save below still runs and writes any other pending changes.
            Me.DelNoteIntroductionBindingSource.AddNew()
        Catch ex As Exception

        End Try
        Try
            ' Validate and EndEdit commit the edit in progress to the data set first. Without
            ' them, UpdateAll would not see the new row.
            Validate()
            Me.DelNoteIntroductionBindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteIntroduction.UpdateAll(Me.DataSet_Store_DelNoteIntroduction)
            ' Filled again, as a new line of the document is, so the new row carries the number the
            ' database gave it and later saves of the row find it.
            Me.DelNoteIntroductionTableAdapter.Fill(Me.DataSet_Store_DelNoteIntroduction.DelNoteIntroduction)
            ' Moves the current position to the last row of the reloaded table.
            Me.DelNoteIntroductionBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Removes the current introduction row and saves the deletion right away. No reload is needed,
    ''' because no new key comes back from the database.
    ''' </summary>
    Private Sub ButtonDeleteText1_Click(sender As Object, e As EventArgs) Handles ButtonDeleteText1.Click
        Try
            Me.DelNoteIntroductionBindingSource.RemoveCurrent()
        Catch ex As Exception

        End Try
        Try
            Validate()
            Me.DelNoteIntroductionBindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteIntroduction.UpdateAll(Me.DataSet_Store_DelNoteIntroduction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "BusinessManager")
        End Try

    End Sub

    ''' <summary>
    ''' The check box both enables the group box and shows or hides the introduction grid.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIntroduction.CheckedChanged
        Select Case CheckBoxIntroduction.Checked
            Case = False
                GroupBoxIntroductionLS.Enabled = False
                DataGridViewIntroduction.Visible = False
            Case = True
                GroupBoxIntroductionLS.Enabled = True
                DataGridViewIntroduction.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Same steps as ButtonInvoiceCustomer_Click: wait cursor and status text, customer details,
    ''' then the preview with its errors ignored.
    ''' </summary>
    Private Sub ButtonDeliveryPreview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDeliveryPreview.Click
        Me.Cursor = Cursors.WaitCursor
        FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20")
        FORM_MAIN.StatusLabelWait.Visible = True

        Call SetCustomerDetails()
        Try
            Call ShowLieferscheinPreview()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Adds a row to body text 1. This is the only text block that is written twice: the table
    ''' adapter's Update first, then UpdateAll.
    ''' </summary>
    Private Sub ButtonAddText2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAddText2.Click

        Try
            Me.DelNoteBodytext1BindingSource.AddNew()
        Catch ex As Exception

        End Try
        Try
            Validate()
            Me.DelNoteBodytext1BindingSource.EndEdit()
            ' After this Update the saved rows are no longer marked as changed, so UpdateAll below
            ' finds nothing more to write for this table.
            Me.DelNoteBodytext1TableAdapter.Update(Me.DataSet_Store_DelNoteBodyText)
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
            ' Filled again, as a new line of the document is, so the new row carries the number the
            ' database gave it and later saves of the row find it.
            Me.DelNoteBodytext1TableAdapter.Fill(Me.DataSet_Store_DelNoteBodyText.DelNoteBodytext1)
            Me.DelNoteBodytext1BindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ButtonAddText3 adds to body text 2. Each later button is tied to the body text block
    ''' numbered one lower.
    ''' </summary>
    Private Sub ButtonAddText3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAddText3.Click

        Try
            Me.DelNoteBodytext2BindingSource.AddNew()
        Catch ex As Exception

        End Try

        Try
            Validate()
            Me.DelNoteBodytext2BindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
            ' Filled again, as a new line of the document is, so the new row carries the number the
            ' database gave it and later saves of the row find it.
            Me.DelNoteBodytext2TableAdapter.Fill(Me.DataSet_Store_DelNoteBodyText.DelNoteBodytext2)
            Me.DelNoteBodytext2BindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a row to body text 3. Its save, reload and positioning follow the same order as the
    ''' other text blocks.
    ''' </summary>
    Private Sub ButtonAddText4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAddText4.Click

        Try
            Me.DelNoteBodytext3BindingSource.AddNew()
        Catch ex As Exception

        End Try
        Try
            Validate()
            Me.DelNoteBodytext3BindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
            ' Filled again, as a new line of the document is, so the new row carries the number the
            ' database gave it and later saves of the row find it.
            Me.DelNoteBodytext3TableAdapter.Fill(Me.DataSet_Store_DelNoteBodyText.DelNoteBodytext3)
            Me.DelNoteBodytext3BindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a row to body text 4. Validate and EndEdit must run before UpdateAll, or the new row is
    ''' not written.
    ''' </summary>
    Private Sub ButtonAddText5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAddText5.Click

        Try
            Me.DelNoteBodytext4BindingSource.AddNew()
        Catch ex As Exception

        End Try
        Try
            Validate()
            Me.DelNoteBodytext4BindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
            ' Filled again, as a new line of the document is, so the new row carries the number the
            ' database gave it and later saves of the row find it.
            Me.DelNoteBodytext4TableAdapter.Fill(Me.DataSet_Store_DelNoteBodyText.DelNoteBodytext4)
            Me.DelNoteBodytext4BindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a row to body text 5. Only this block's table is reloaded, but UpdateAll saves every
    ''' body text table in the data set.
    ''' </summary>
    Private Sub ButtonAddText6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAddText6.Click

        Try
            Me.DelNoteBodytext5BindingSource.AddNew()
        Catch ex As Exception

        End Try

        Try
            Validate()
            Me.DelNoteBodytext5BindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
            ' Filled again, as a new line of the document is, so the new row carries the number the
            ' database gave it and later saves of the row find it.
            Me.DelNoteBodytext5TableAdapter.Fill(Me.DataSet_Store_DelNoteBodyText.DelNoteBodytext5)
            Me.DelNoteBodytext5BindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
