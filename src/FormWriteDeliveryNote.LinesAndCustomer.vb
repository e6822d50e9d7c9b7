' Keeps the delivery note's line-item grid and its customer panel in sync. Editing certain grid
' columns recalculates the current row's net total, with an optional percentage discount, then its
' weight, tax and gross, and finally sums gross over the DelNoteDetails table into the total
' label. A VAT combo box is shown while the tax-rate cell is entered. Its selection is written
' back to the cell remembered in zeile/spalte, and leaving the box checks its text against the VAT
' table. Customer data is copied from a customer row into the text boxes, SetCustomerDetails
' pushes those boxes into FORM_MAIN's prm values, and DeleteCustomerDetails clears both.
Option Explicit On
Imports System.Runtime.InteropServices
Imports MyBusiness.StoreDataSet
Imports MyBusiness.StoreDataSetTableAdapters
Imports Microsoft.Reporting.WinForms

Partial Public Class FormWriteDeliveryNote
    Inherits System.Windows.Forms.Form

#Region "EVENTS"

    ''' <summary>
    ''' Recalculates only when editing ended in a column at position 4, 9, 11, 12 or 15; columns are
    ''' matched by index, not by name. Each test has its own Try, so an exception such as a missing
    ''' CurrentCell is swallowed, and at most one branch can match.
    ''' </summary>
    Private Sub DelNoteDetailsDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DelNoteDetailsDataGridView.CellEndEdit
        Try
            If DelNoteDetailsDataGridView.CurrentCell.ColumnIndex = 4 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try
        Try
            If DelNoteDetailsDataGridView.CurrentCell.ColumnIndex = 9 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try
        Try
            If DelNoteDetailsDataGridView.CurrentCell.ColumnIndex = 11 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try
        Try
            If DelNoteDetailsDataGridView.CurrentCell.ColumnIndex = 12 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try
        Try
            If DelNoteDetailsDataGridView.CurrentCell.ColumnIndex = 15 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works on CurrentRow rather than on a row index from an event. Order matters: tax is derived
    ''' from the net total written first, and gross from net plus tax. Each step swallows its own
    ''' error, so a failed step leaves the old cell value for the later steps. Example: quantity 3,
    ''' price 10, discount 20 gives 10/100*80=8, times 3 = 24.00 net; tax rate 20 gives 4.80; gross
    ''' 28.80.
    ''' </summary>
    Public Sub CalculateValues()

        With DelNoteDetailsDataGridView
            ' This line is outside any Try. A DBNull value gives an empty string and takes the
            ' no-discount branch, but a Value of Nothing throws to the caller before any cell is
            ' recalculated.
            Dim strDisc As String = .CurrentRow.Cells("ColumnDiscountRate").Value.ToString
            If strDisc = String.Empty Then
                Try
                    .CurrentRow.Cells("ColumnTotalPriceNet").Value = Math.Round(.CurrentRow.Cells("ColumnQuantity").Value * .CurrentRow.Cells("ColumnPriceNet").Value, 2)
                Catch ex As Exception

                End Try
            Else
                Try
                    ' Discount text that CSng cannot convert leaves DiscountRate at 0, so the row
                    ' is priced as if it had no discount.
                    Dim DiscountRate As Single = 0
                    Try
                        DiscountRate = CSng(.CurrentRow.Cells("ColumnDiscountRate").Value)
                    Catch ex As Exception

                    End Try
                    .CurrentRow.Cells("ColumnTotalPriceNet").Value =
                        Math.Round(.CurrentRow.Cells("ColumnQuantity").Value *
                                                       ((.CurrentRow.Cells("ColumnPriceNet").Value / 100) * (100 - DiscountRate)), 2)
                Catch ex As Exception

                End Try
            End If

            Try
                ' Weight is quantity times unit weight rounded to two places, independent of the
                ' price columns.
                .CurrentRow.Cells("ColumnTotalWeight").Value = Math.Round(.CurrentRow.Cells("ColumnQuantity").Value * .CurrentRow.Cells("ColumnUnitWeight").Value, 2)
            Catch ex As Exception

            End Try

            Try
                ' Tax is a percentage of the net total just computed, for example 24.00/100*20 =
                ' 4.80.
                .CurrentRow.Cells("ColumnTaxAmount").Value = Math.Round((.CurrentRow.Cells("ColumnTotalPriceNet").Value / 100 * .CurrentRow.Cells("ColumnTaxRate").Value), 2)
            Catch ex As Exception

            End Try

            Try
                .CurrentRow.Cells("ColumnTotalPriceGross").Value = Math.Round(.CurrentRow.Cells("ColumnTotalPriceNet").Value + .CurrentRow.Cells("ColumnTaxAmount").Value, 2)
            Catch ex As Exception

            End Try

            Try
                ' Refreshes the grand total after every row recalculation.
                DisplayTotalPriceGross()
            Catch ex As Exception

            End Try

        End With

    End Sub

    ''' <summary>
    ''' Sums the TotalPriceGross column of the DelNoteDetails table in DataSet_Store_DelNoteDetails,
    ''' reading table rows rather than grid cells, and writes the result into TotalAmount and
    ''' LabelTotal.
    ''' </summary>
    Private Sub DisplayTotalPriceGross()
        'DataSet beziehen:
        Dim getdeliverynotedataset As DataSet = DataSet_Store_DelNoteDetails
        Dim getdeliverynoteTable As DataTable = getdeliverynotedataset.Tables("DelNoteDetails")
        'Neue Zeile erzeugen:
        Dim getdeliverynoterow As DataRow = getdeliverynoteTable.NewRow
        'Set data to Label:
        TotalAmount = 0.0
        Dim getdeliverynotevalue As Double = 0
        Dim myDataRow As DataRow
        For Each myDataRow In getdeliverynoteTable.Rows

            Try
                ' A value that cannot be converted, such as DBNull, counts as 0. So does a deleted
                ' row, whose fields throw when read.
                getdeliverynotevalue = CDbl(myDataRow("TotalPriceGross"))
            Catch ex As Exception
                getdeliverynotevalue = 0
            End Try
            Try
                TotalAmount += getdeliverynotevalue
            Catch ex As Exception

            End Try
        Next
        Try
            ' Rounds TotalAmount through its "N2" text under the current culture, for example
            ' 1234.567 becomes "1,234.57" and then 1234.57. If parsing back fails, the label is
            ' left unchanged.
            TotalAmount = CDbl(Format(TotalAmount, "N2"))
            LabelTotal.Text = rm.GetString("String26") & " " & Format(TotalAmount, "N2")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Entering the tax-rate cell shows the VAT picker and saves its row and column in
    ''' zeile/spalte, which ComboBoxVATPercent_SelectedIndexChanged uses to return to this cell.
    ''' </summary>
    Private Sub DelNoteDetailsDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DelNoteDetailsDataGridView.CellEnter
        With DelNoteDetailsDataGridView
            Dim cell As DataGridViewCell = .Rows(e.RowIndex).Cells(e.ColumnIndex)
            If cell.OwningColumn.Name = "ColumnTaxRate" Then
                ComboBoxVATPercent.Visible = True
                LabelTaxRate.Visible = True
                zeile = DelNoteDetailsDataGridView.CurrentCellAddress.Y
                spalte = DelNoteDetailsDataGridView.CurrentCellAddress.X
            End If
        End With

    End Sub

    ''' <summary>
    ''' Leaving a cell in column position 15 also recalculates, because CurrentCell still refers to
    ''' the cell being left.
    ''' </summary>
    Private Sub DelNoteDetailsDataGridView_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DelNoteDetailsDataGridView.CellLeave
        Try
            If DelNoteDetailsDataGridView.CurrentCell.ColumnIndex = 15 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pairs with CellEnter: the VAT picker and its label are hidden once the tax-rate cell has
    ''' been validated.
    ''' </summary>
    Private Sub DelNoteDetailsDataGridView_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DelNoteDetailsDataGridView.CellValidated
        With DelNoteDetailsDataGridView
            Dim cell As DataGridViewCell = .Rows(e.RowIndex).Cells(e.ColumnIndex)
            If cell.OwningColumn.Name = "ColumnTaxRate" Then
                ComboBoxVATPercent.Visible = False
                LabelTaxRate.Visible = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Handling this event replaces the grid's default data-error dialog. The handler only makes
    ''' the failing cell current, and the exception thrown below is caught at once, so nothing
    ''' leaves the handler.
    ''' </summary>
    Private Sub DelNoteDetailsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DelNoteDetailsDataGridView.DataError

        Try
            ', Edit-Modus fällt weg, keine Datenpruefung moeglich, Data bleiben im Grid:

            DelNoteDetailsDataGridView.CurrentCell = DelNoteDetailsDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)

            Throw New Exception("Invalid Data!")

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Accepts empty text or a numeric zero without checking. Any other text must match a
    ''' VATPercent value of the VAT table, otherwise a message is shown and focus returns to the
    ''' combo box.
    ''' </summary>
    Private Sub ComboBoxVATPercent_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxVATPercent.Leave
        Try
            Dim getVAT As String = ComboBoxVATPercent.Text.ToString
            Dim found As Boolean = False
            Try
                If getVAT = "" Then
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
            Try
                ' Non-numeric text makes CDbl throw; the error is swallowed and the text goes on
                ' to the table lookup, where it will not match.
                If CDbl(getVAT) = 0 Then Exit Sub
            Catch ex As Exception
            End Try


            Dim VATTable As DataTable = StoreDataSetVAT.Tables("VAT")

            Dim myVATDataRow As DataRow
            For Each myVATDataRow In VATTable.Rows
                Try
                    ' The comparison is textual, so "20" and "20.0" differ even though they are
                    ' equal as numbers.
                    If getVAT = myVATDataRow("VATPercent").ToString Then
                        found = True
                        Exit For
                    End If
                Catch ex As Exception
                End Try
            Next
            If Not found Then
                MessageBox.Show(rm.GetString("String23"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                ComboBoxVATPercent.Focus()
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Writes the selection into the tax-rate cell saved by CellEnter. Hopping to the next column
    ''' and back raises the cell's leave and validation events, and re-entering the cell shows the
    ''' picker again. If the saved cell is in the last column, spalte + 1 throws, and the hop is
    ''' skipped silently.
    ''' </summary>
    Private Sub ComboBoxVATPercent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxVATPercent.SelectedIndexChanged

        Try
            DelNoteDetailsDataGridView.CurrentCell = DelNoteDetailsDataGridView.Rows(zeile).Cells(spalte)
            DelNoteDetailsDataGridView.CurrentRow.Cells("ColumnTaxRate").Value = ComboBoxVATPercent.Text
            DelNoteDetailsDataGridView.CurrentCell = DelNoteDetailsDataGridView.Rows(zeile).Cells(spalte + 1)
            DelNoteDetailsDataGridView.CurrentCell = DelNoteDetailsDataGridView.Rows(zeile).Cells(spalte)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Clears first, so any field the lookup does not fill stays empty instead of keeping the
    ''' previous customer's value.
    ''' </summary>
    Private Sub ButtonTakeOver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTakeOver.Click
        DeleteCustomerDetails()
        Try
            TakeOverCustomerFromDGV()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Takes the customer number from the selected CustomersDataGridView row, or from
    ''' FORM_MAIN.LSVerrCustomerNo when FORM_MAIN.OffertIntoLieferschein is True. It scans every
    ''' customer row and copies the matching row's fields into locals and into the form-level Title,
    ''' Anrede, IsCompany, NoReminder and PayDays. The loop does not stop at a match, so if several
    ''' rows match, the last one wins. With no match the boxes get empty strings.
    ''' </summary>
    Private Sub TakeOverCustomerFromDGV()
        Try
            Dim strCustomerNo As String = String.Empty
            Select Case FORM_MAIN.OffertIntoLieferschein
                Case False
                    Try
                        ' Without a current grid row the conversion error is swallowed and the
                        ' number stays empty.
                        strCustomerNo = CStr(CustomersDataGridView.CurrentRow.Cells("CustomerNo").Value)
                    Catch ex As Exception

                    End Try
                Case True
                    strCustomerNo = CStr(FORM_MAIN.LSVerrCustomerNo)
            End Select
            Dim strCompanyName As String = String.Empty
            Dim strTaxID As String = String.Empty
            Dim strUID As String = String.Empty
            Dim strCustomerAnrede As String = String.Empty

            Dim strGivenName As String = String.Empty
            Dim strFamilyName As String = String.Empty

            Dim strStreet As String = String.Empty
            Dim strZIP As String = String.Empty
            Dim strCity As String = String.Empty
            Dim strCountry As String = String.Empty

            Dim strDeliveryStreet As String = String.Empty
            Dim strDeliveryCity As String = String.Empty
            Dim strDeliveryPhone As String = String.Empty

            Dim myCustomerDataRow As DataRow
            Title = String.Empty
            Anrede = String.Empty
            ' IsCompany holds text: CStr(False) is "False" and CStr(True) is "True"; later
            ' branches compare against exactly these strings.
            IsCompany = CStr(False)
            Try
                For Each myCustomerDataRow In Me.StoreDataSetCustomers.Customers.Rows
                    ' Matching uses the column at position 1 of each row and compares its text
                    ' with the number.
                    If myCustomerDataRow.Item(1).ToString = strCustomerNo Then
                        strCustomerNo = myCustomerDataRow.Item("CustomerNo").ToString
                        IsCompany = myCustomerDataRow.Item("IsCompany").ToString
                        strCompanyName = myCustomerDataRow.Item("CompanyName").ToString
                        strUID = myCustomerDataRow.Item("UIDMnemo").ToString
                        strTaxID = myCustomerDataRow.Item("TaxID").ToString
                        Anrede = myCustomerDataRow.Item("Anrede").ToString
                        Title = myCustomerDataRow.Item("Title").ToString
                        strGivenName = myCustomerDataRow.Item("GivenName").ToString
                        strFamilyName = myCustomerDataRow.Item("FamilyName").ToString
                        strStreet = myCustomerDataRow.Item("Street").ToString
                        strZIP = myCustomerDataRow.Item("PostCode").ToString
                        strCity = myCustomerDataRow.Item("City").ToString
                        strCountry = myCustomerDataRow.Item("Country").ToString
                        ' Text that CBool cannot convert, such as an empty field, counts as False.
                        Try
                            NoReminder = CBool(myCustomerDataRow.Item("NoReminder").ToString)
                        Catch ex As Exception
                            NoReminder = False
                        End Try

                        strDeliveryStreet = myCustomerDataRow.Item("DeliveryStreet").ToString
                        strDeliveryCity = myCustomerDataRow.Item("DeliveryCity").ToString
                        strDeliveryPhone = myCustomerDataRow.Item("DeliveryPhone").ToString
                        Try
                            ' A PayDays value that cannot be converted, such as DBNull, shows the
                            ' settings value with the error message and then falls back to
                            ' My.Settings.PayDays.
                            PayDays = CInt(myCustomerDataRow.Item("PayDays"))
                        Catch ex As Exception
                            MsgBox(My.Settings.PayDays & " " & ex.Message)
                            PayDays = Convert.ToInt32(My.Settings.PayDays)
                        End Try
                    End If
                Next
            Catch ex As Exception
                ' An error here ends the whole scan; fields already read are still written to the
                ' boxes below.
                MsgBox(ex.Message)
            End Try
            TextBoxCustomerNo.Text = strCustomerNo

            TextBoxTitle.Text = Title
            GivenNameTextBox.Text = strGivenName
            FamilyNameTextBox.Text = strFamilyName

            TextBoxStreet.Text = strStreet
            TextBoxPostcode.Text = strZIP
            TextBoxCity.Text = strCity
            TextBoxCountry.Text = strCountry
            TextBoxUID.Text = strUID
            TextBoxTaxID.Text = strTaxID

            TextBoxShippingStreet.Text = strDeliveryStreet
            TextBoxShippingCity.Text = strDeliveryCity
            TextBoxShippingPhone.Text = strDeliveryPhone

            ' Only the exact texts "True" and "False" select a branch. Any other IsCompany value,
            ' for example "1" or an empty field, leaves the checkbox and company box as
            ' DeleteCustomerDetails left them.
            Select Case IsCompany
                Case CStr(True)
                    CheckBoxCompany.Checked = True
                    TextBoxCompany.Text = strCompanyName.Trim
                Case CStr(False)
                    CheckBoxCompany.Checked = False
                    TextBoxCompany.Text = ""
            End Select
            Try
                SetPrivateOrCompany()
            Catch ex As Exception

            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switches the panel between private and company customer. Private enables the title and
    ''' restores the saved Anrede; company enables the company, UID and tax ID boxes and sets the
    ''' salutation from a resource string. Both branches reset TextBoxTitle from the Title field,
    ''' discarding typed text, and set FORM_MAIN.CustomerIsCompany.
    ''' </summary>
    Private Sub SetPrivateOrCompany()
        Select Case CheckBoxCompany.Checked
            Case False
                TextBoxCompany.Enabled = False
                TextBoxTitle.Enabled = True
                TextBoxTitle.Text = Title
                TextBoxUID.Enabled = False
                TextBoxTaxID.Enabled = False
                LabelPrivate.Text = rm.GetString("String36")
                ComboBoxAnrede.Text = Anrede
                ComboBoxAnrede.Focus()
                ComboBoxAnrede.Focus()
                FORM_MAIN.CustomerIsCompany = False
                LabelCompany.Enabled = False
            Case True
                TextBoxCompany.Enabled = True
                TextBoxTitle.Enabled = False
                TextBoxTitle.Text = Title
                TextBoxUID.Enabled = True
                TextBoxTaxID.Enabled = True
                LabelPrivate.Text = rm.GetString("String37")
                ComboBoxAnrede.Text = rm.GetString("String27")
                TextBoxCompany.Focus()

                FORM_MAIN.CustomerIsCompany = True
                LabelCompany.Enabled = True
        End Select
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        DeleteCustomerDetails()
    End Sub

    ''' <summary>
    ''' Copies the panel into FORM_MAIN's prm values. For a private customer with a title, the
    ''' salutation is the Anrede alone when My.Settings.TitleAndName is True, otherwise Anrede, a
    ''' space and the title. A title of only spaces leaves a trailing space, for example "Mr ".
    ''' Companies get empty UID or tax ID only through the private branch.
    ''' </summary>
    Private Sub SetCustomerDetails()
        Try
            Select Case CheckBoxCompany.Checked
                Case False
                    FORM_MAIN.CustomerIsCompany = False
                    Select Case TextBoxTitle.Text
                        Case Is <> String.Empty
                            If My.Settings.TitleAndName Then
                                FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim
                            Else
                                FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim & " " & TextBoxTitle.Text.Trim
                            End If
                        Case String.Empty
                            FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim
                    End Select
                    FORM_MAIN.prmCompanyName = ""
                    FORM_MAIN.prmLastName = FamilyNameTextBox.Text.Trim
                    FORM_MAIN.prmFirstName = GivenNameTextBox.Text.Trim

                    FORM_MAIN.prmCustomerUID = ""
                    FORM_MAIN.prmCustomerTaxID = ""

                Case True
                    FORM_MAIN.CustomerIsCompany = True
                    FORM_MAIN.prmCustomerAnrede = ComboBoxAnrede.Text.Trim
                    FORM_MAIN.prmCompanyName = TextBoxCompany.Text.Trim
                    FORM_MAIN.prmLastName = FamilyNameTextBox.Text.Trim
                    FORM_MAIN.prmFirstName = GivenNameTextBox.Text.Trim

                    FORM_MAIN.prmCustomerUID = TextBoxUID.Text.Trim
                    FORM_MAIN.prmCustomerTaxID = TextBoxTaxID.Text.Trim
            End Select

            FORM_MAIN.prmCustomerNumber = TextBoxCustomerNo.Text.Trim
            FORM_MAIN.prmCustomerAddress = TextBoxStreet.Text.Trim
            ' Postcode and city are joined with one space, for example "1010" and "Vienna" give
            ' "1010 Vienna"; if both are empty the result is a single space.
            FORM_MAIN.prmCustomerCity = TextBoxPostcode.Text.Trim & " " & TextBoxCity.Text.Trim
            FORM_MAIN.prmCustomerCountry = TextBoxCountry.Text.Trim
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets every customer box, including the shipping comments, and the matching FORM_MAIN prm
    ''' values. The Title, Anrede and IsCompany fields and FORM_MAIN.CustomerIsCompany are not reset
    ''' here.
    ''' </summary>
    Private Sub DeleteCustomerDetails()
        Try
            ComboBoxSearch.Text = String.Empty

            TextBoxCustomerNo.Text = String.Empty

            TextBoxCompany.Text = String.Empty
            ComboBoxAnrede.Text = String.Empty
            TextBoxTitle.Text = String.Empty
            GivenNameTextBox.Text = String.Empty
            FamilyNameTextBox.Text = String.Empty
            TextBoxStreet.Text = String.Empty
            TextBoxPostcode.Text = String.Empty
            TextBoxCity.Text = String.Empty
            TextBoxCountry.Text = String.Empty
            TextBoxTaxID.Text = String.Empty
            TextBoxUID.Text = String.Empty

            TextBoxShippingStreet.Text = String.Empty
            TextBoxShippingCity.Text = String.Empty
            TextBoxShippingPhone.Text = String.Empty
            TextBoxShippingComments.Text = String.Empty

            TextBoxTitle.Enabled = True

            CheckBoxCompany.Checked = False

            FORM_MAIN.prmCustomerAnrede = String.Empty
            FORM_MAIN.prmCompanyName = String.Empty
            FORM_MAIN.prmCustomerNumber = String.Empty
            FORM_MAIN.prmFirstName = String.Empty
            FORM_MAIN.prmLastName = String.Empty
            FORM_MAIN.prmCustomerAddress = String.Empty
            FORM_MAIN.prmCustomerCity = String.Empty
            FORM_MAIN.prmCustomerCountry = String.Empty

            FORM_MAIN.prmCustomerUID = String.Empty
            FORM_MAIN.prmCustomerTaxID = String.Empty

            Try
                CustomersDataGridView.ClearSelection()
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the search box's autocomplete list from the column at position 5 of every customer
    ''' row; duplicate and empty values are added as they are.
    ''' </summary>
    Private Sub CreateCustomerKeyList()
        Dim KeyColl As New AutoCompleteStringCollection()
        KeyColl.Clear()

        Dim myDataRow As DataRow
        For Each myDataRow In Me.StoreDataSetCustomers.Customers.Rows
            KeyColl.Add(myDataRow(5).ToString)

        Next

        ComboBoxSearch.AutoCompleteCustomSource = KeyColl
    End Sub

    Private Sub ButtonAccept_Click_1(sender As Object, e As EventArgs) Handles ButtonAccept.Click
        TakeOverCustomer()
    End Sub

    ''' <summary>
    ''' Clears only the form fields and FORM_MAIN values, exactly as ButtonClear does; no customer
    ''' data row is touched here.
    ''' </summary>
    Private Sub ButtonDeleteCustomer_Click_1(sender As Object, e As EventArgs) Handles ButtonDeleteCustomer.Click
        DeleteCustomerDetails()
    End Sub
#End Region


End Class
