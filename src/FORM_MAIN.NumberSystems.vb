' Runs the main form's menu and toolbar handlers and builds the company's document numbers. Most
' handlers dispose the form's default dialog instance and then show it again, so a fresh dialog is
' built each time. getInvoiceNumber, getDeliveryNoteNumber and getOfferNumber each load the row
' for My.Settings.MyCompanyNo into form-level fields. They then join prefix, optional date parts,
' separators and the stored counter into a number with and without its language label.
' NextInvoiceNumber is the only method here that writes: it raises the stored invoice counter
' through the shared OleDb connection and command, so the get functions only read the counter.
Option Explicit On

Imports System.Data.OleDb

Partial Public Class FORM_MAIN
    Inherits System.Windows.Forms.Form

    '##############################################################################################

    '##############################################################################################

    '##############################################################################################

    '##############################################################################################
    Private Sub LanguageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LanguageToolStripMenuItem.Click

        ' Only repaints the toolbar; this menu item opens nothing itself.
        Me.ToolStrip1.Refresh()

    End Sub
    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click

        Me.ToolStrip1.Refresh()

    End Sub
    Private Sub StartShowcaseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartShowcaseToolStripMenuItem.Click
        Try
            ' Disposing the default instance makes the next access to FormShowcase create a new
            ' form, so Show below opens a fresh one instead of a disposed or stale one; errors
            ' from either step are ignored.
            FormShowcase.Dispose()
        Catch ex As Exception
        End Try
        Try
            FormShowcase.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SettingsToolStripMenuItemShowcase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItemShowcase.Click
        Try
            DialogShowcaseSettings.Dispose()
        Catch ex As Exception

        End Try
        Try
            ' ShowDialog is modal, so this handler blocks until the settings dialog is closed.
            DialogShowcaseSettings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ToolStripButtonShowcase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonShowcase.Click
        Try
            FormShowcase.Dispose()
        Catch ex As Exception
        End Try
        Try
            FormShowcase.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ButtonInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInvoice.Click, WriteInvoiceToolStripMenuItem.Click
        Try
            ' Same dispose-then-show pattern, so the new-invoice-number dialog starts from a fresh
            ' instance each time it is opened from the button or the menu item.
            DialogNewInvoiceNumber.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogNewInvoiceNumber.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SettingsToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem2.Click

        ' Repaints the toolbar and header labels before the modal settings dialog opens.
        Me.ToolStrip1.Refresh()
        Me.LabelMyBusiness.Refresh()
        Me.LinkLabelWWW.Refresh()
        Try
            DialogInvoiceSettings.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogInvoiceSettings.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub TaxRatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxRatesToolStripMenuItem.Click

        Me.ToolStrip1.Refresh()
        Me.LabelMyBusiness.Refresh()
        Me.LinkLabelWWW.Refresh()

        Try
            DialogInvoiceSettings.Dispose()
        Catch ex As Exception

        End Try

        Try
            ' Show is modeless, unlike the ShowDialog in the other settings handler, so execution
            ' continues at once and the tab switch below applies to the open dialog.
            DialogInvoiceSettings.Show()
        Catch ex As Exception

        End Try
        ' Tab index 0 is the page this menu item opens on; this line runs outside the Try.
        DialogInvoiceSettings.TabControl1.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' No Handles clause, so this runs only if it is attached elsewhere; it shows the company data
    ''' dialog without disposing it first, reusing any open instance, and switches it to its second
    ''' tab (index 1).
    ''' </summary>
    Private Sub InvoiceFooterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.ToolStrip1.Refresh()
        Me.LabelMyBusiness.Refresh()
        Me.LinkLabelWWW.Refresh()

        Try
            DialogCompanyData.Show()

            DialogCompanyData.TabControl1.SelectedIndex = 1

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Builds the next invoice or credit-note number from the Company row for
    ''' My.Settings.MyCompanyNo without advancing the counter. A failed table load is passed on to
    ''' the caller; other errors are swallowed here.
    ''' </summary>
    Public Function getInvoiceNumber() As String

        '##############################################################################################
        Try
            ' Both adapters get the store connection string from getConnStore before any load, so
            ' the Fill below reads from the current store.
            TableAdapterManager.Connection.ConnectionString = getConnStore()
            CompanyTableAdapter.Connection.ConnectionString = getConnStore()
        Catch ex As Exception

        End Try
        '##############################################################################################
        Try
            ' Clearing first leaves only freshly loaded rows in the Company table, so the loop
            ' sees the current data.
            StoreDataSetCompanyIN.Clear()
        Catch ex As Exception

        End Try
        Try
            ' Unlike the other two number builders, a failed load is rethrown here rather than
            ' shown in a message box.
            Me.CompanyTableAdapter.Fill(Me.StoreDataSetCompanyIN.Company)

        Catch ex As Exception
            Throw
        End Try

        Dim MytableCompany As DataTable
        MytableCompany = Me.StoreDataSetCompanyIN.Tables("Company")

        Dim rowCompany As DataRow

        Try

            ' Fields are set only for the row whose second column matches MyCompanyNo; if several
            ' rows match the last one wins, and if none matches the form-level fields keep their
            ' values from an earlier call.
            For Each rowCompany In MytableCompany.Rows

                CompanyID = 0

                CompanyID = rowCompany.Item(1)

                If CompanyID = My.Settings.MyCompanyNo Then

                    ' True selects the credit-note label and False the invoice label; a Language
                    ' other than the four listed values leaves INInvoice as it was.
                    Select Case My.Settings.GutschriftSchreiben
                        Case True
                            Try

                                Select Case My.Settings.Language
                                    Case "de", "de-DE"
                                        INInvoice = My.Settings.GutschriftPrefixDE
                                    Case "en", "en-EN"
                                        INInvoice = My.Settings.GutschriftPrefixEN
                                End Select

                            Catch ex As Exception

                            End Try
                        Case False
                            Try

                                Select Case My.Settings.Language
                                    Case "de", "de-DE"
                                        INInvoice = My.Settings.REPrefixDE
                                    Case "en", "en-EN"
                                        INInvoice = My.Settings.REPrefixEN
                                End Select

                            Catch ex As Exception

                            End Try
                    End Select

                    INPrefix = rowCompany("INPrefix").ToString().Trim()

                    ' A DBNull or non-Boolean value here throws, and the outer Catch then skips
                    ' the remaining fields and the "00" default below.
                    INYearYN = rowCompany("INYearYN")

                    IND1 = rowCompany("IND1").ToString().Trim()

                    INMonthYN = rowCompany("INMonthYN")

                    IND2 = rowCompany("IND2").ToString().Trim()

                    INDayYN = rowCompany("INDayYN")

                    IND3 = rowCompany("IND3").ToString().Trim()

                    strINumber = rowCompany("INumber").ToString().Trim()
                    INDigits = rowCompany("INDigits")

                End If

            Next rowCompany

            ' An empty stored counter becomes "00" so the number still ends in digits.
            If strINumber = String.Empty Then
                strINumber = "00"
            End If

        Catch ex As Exception

        End Try

        '##############################################################################################
        InvoiceNumber = INPrefix.Trim()

        ' Parts are appended in a fixed order: prefix, year, IND1, month, IND2, day, IND3,
        ' counter. Month and day are not zero-padded. For example, prefix "R", year off, IND1 "-",
        ' month 3, IND2 "-", day 7, IND3 "/" and counter "0042" give "R-3-7/0042".
        If INYearYN = True Then
            InvoiceNumber = InvoiceNumber + INDate.Year.ToString()
        End If

        InvoiceNumber = InvoiceNumber + IND1.Trim()

        If INMonthYN = True Then
            InvoiceNumber = InvoiceNumber + INDate.Month.ToString()
        End If

        InvoiceNumber = InvoiceNumber + IND2.Trim()

        If INDayYN = True Then
            InvoiceNumber = InvoiceNumber + INDate.Day.ToString()
        End If

        InvoiceNumber = InvoiceNumber + IND3.Trim()

        InvoiceNumber = InvoiceNumber + strINumber.Trim()

        ' The short form keeps the number without the language label; the full form below adds the
        ' label and a space, e.g. label "L" gives "L R-3-7/0042".
        ShortInvoiceNumber = InvoiceNumber

        InvoiceNumber = INInvoice.Trim + " " + InvoiceNumber

        Return InvoiceNumber
        '##############################################################################################

    End Function

    Public Function getDeliveryNoteNumber() As String

        '##############################################################################################
        Try
            ' Sets the delivery-note adapters as well as the Company adapters, since the layout is
            ' read from DelNoteCompany.
            TableAdapterManager.Connection.ConnectionString = getConnStore()
            CompanyTableAdapter.Connection.ConnectionString = getConnStore()

            TableAdapterManagerStoreDelNote.Connection.ConnectionString = getConnStore()
            DelNoteCompanyTableAdapter.Connection.ConnectionString = getConnStore()

        Catch ex As Exception
            ' In this function each failure is shown in a message box and the number is still
            ' built from whatever values the fields hold.
            MsgBox(ex.Message)
        End Try

        Try
            StoreDataSetCompanyIN.Clear()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Me.CompanyTableAdapter.Fill(Me.StoreDataSetCompanyIN.Company)
            ' The Company table is loaded as well, but the loop below reads only the
            ' DelNoteCompany table.
            Me.DelNoteCompanyTableAdapter.Fill(Me.DataSet_Store_DelNoteCompany.DelNoteCompany)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim MytableCompany As DataTable
        MytableCompany = Me.DataSet_Store_DelNoteCompany.Tables("DelNoteCompany")

        Dim rowCompany As DataRow

        Try
            For Each rowCompany In MytableCompany.Rows

                CompanyID = 0

                CompanyID = rowCompany.Item(1)
                ' Same matching rule as for invoices: only the row for MyCompanyNo sets the DN
                ' fields, and later matches overwrite earlier ones.
                If CompanyID = My.Settings.MyCompanyNo Then

                    Try

                        ' The delivery-note label depends only on Language; there is no
                        ' credit-note branch here.
                        Select Case My.Settings.Language
                            Case "de", "de-DE"
                                DNLieferschein = My.Settings.LSPrefixDE
                            Case "en", "en-EN"
                                DNLieferschein = My.Settings.LSPrefixEN
                        End Select

                    Catch ex As Exception

                    End Try

                    DNPrefix = rowCompany("DNPrefix").ToString().Trim()

                    DNYearYN = rowCompany("DNYearYN")

                    DND1 = rowCompany("DND1").ToString().Trim()

                    DNMonthYN = rowCompany("DNMonthYN")

                    DND2 = rowCompany("DND2").ToString().Trim()

                    DNDayYN = rowCompany("DNDayYN")

                    DND3 = rowCompany("DND3").ToString().Trim()

                    strDNNumber = rowCompany("DNNumber").ToString().Trim()
                    DNDigits = rowCompany("DNDigits")

                End If

            Next rowCompany

            ' An empty delivery-note counter becomes "00", as for invoices.
            If strDNNumber = String.Empty Then
                strDNNumber = "00"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '##############################################################################################
        LieferscheinNumber = DNPrefix.Trim()

        ' Assembly order and padding match getInvoiceNumber, using DNDate for the date parts.
        If DNYearYN = True Then
            LieferscheinNumber = LieferscheinNumber + DNDate.Year.ToString()
        End If

        LieferscheinNumber = LieferscheinNumber + DND1.Trim()

        If DNMonthYN = True Then
            LieferscheinNumber = LieferscheinNumber + DNDate.Month.ToString()
        End If

        LieferscheinNumber = LieferscheinNumber + DND2.Trim()

        If DNDayYN = True Then
            LieferscheinNumber = LieferscheinNumber + DNDate.Day.ToString()
        End If

        LieferscheinNumber = LieferscheinNumber + DND3.Trim()

        LieferscheinNumber = LieferscheinNumber + strDNNumber.Trim()

        ShortLieferscheinNumber = LieferscheinNumber

        ' The full number is the language label, a space and the short number.
        LieferscheinNumber = DNLieferschein.Trim() + " " + LieferscheinNumber

        Return LieferscheinNumber
        '##############################################################################################

    End Function
    Public Function getOffertNumber() As String

        '##############################################################################################
        Try
            TableAdapterManager.Connection.ConnectionString = getConnStore()
            CompanyTableAdapter.Connection.ConnectionString = getConnStore()

            TableAdapterManagerOffert.Connection.ConnectionString = getConnStore()
            OffertCompanyTableAdapter.Connection.ConnectionString = getConnStore()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' Clearing the offer dataset before Fill leaves only the freshly loaded OffertCompany
            ' rows in the table that the loop below reads.
            DataSet_Store_OffertCompany.Clear()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Me.CompanyTableAdapter.Fill(Me.StoreDataSetCompanyIN.Company)
            Me.OffertCompanyTableAdapter.Fill(Me.DataSet_Store_OffertCompany.OffertCompany)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim MytableCompany As DataTable
        MytableCompany = Me.DataSet_Store_OffertCompany.Tables("OffertCompany")

        Dim rowCompany As DataRow

        Try
            For Each rowCompany In MytableCompany.Rows

                CompanyID = 0

                CompanyID = rowCompany.Item(1)
                ' Only the row for MyCompanyNo sets the OF fields and label; with no match they
                ' keep earlier values.
                If CompanyID = My.Settings.MyCompanyNo Then

                    Try

                        Select Case My.Settings.Language
                            Case "de", "de-DE"
                                OFOffert = My.Settings.OFPrefixDE
                            Case "en", "en-EN"
                                OFOffert = My.Settings.OFPrefixEN
                        End Select

                    Catch ex As Exception

                    End Try

                    OFPrefix = rowCompany("OFPrefix").ToString().Trim()

                    OFYearYN = rowCompany("OFYearYN")

                    OFD1 = rowCompany("OFD1").ToString().Trim()

                    OFMonthYN = rowCompany("OFMonthYN")

                    OFD2 = rowCompany("OFD2").ToString().Trim()

                    OFDayYN = rowCompany("OFDayYN")

                    OFD3 = rowCompany("OFD3").ToString().Trim()

                    strOFNumber = rowCompany("OFNumber").ToString().Trim()
                    OFDigits = rowCompany("OFDigits")

                End If

            Next rowCompany

            ' An empty offer counter becomes "00".
            If strOFNumber = String.Empty Then
                strOFNumber = "00"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '##############################################################################################
        OffertNumber = OFPrefix.Trim()

        ' Same assembly order as the other numbers, using OFDate for the date parts.
        If OFYearYN = True Then
            OffertNumber = OffertNumber + OFDate.Year.ToString()
        End If

        OffertNumber = OffertNumber + OFD1.Trim()

        If OFMonthYN = True Then
            OffertNumber = OffertNumber + OFDate.Month.ToString()
        End If

        OffertNumber = OffertNumber + OFD2.Trim()

        If OFDayYN = True Then
            OffertNumber = OffertNumber + OFDate.Day.ToString()
        End If

        OffertNumber = OffertNumber + OFD3.Trim()

        OffertNumber = OffertNumber + strOFNumber.Trim()

        ' ShortOffertNumber holds the number without the label; OffertNumber gets the label and a
        ' space in front.
        ShortOffertNumber = OffertNumber

        OffertNumber = OFOffert.Trim() + " " + OffertNumber

        Return OffertNumber
        '##############################################################################################

    End Function

    ''' <summary>
    ''' Order matters: Validate commits the focused control's edit, EndEdit pushes the binding
    ''' source's pending row into the dataset, and only then can UpdateAll write the changes to the
    ''' database.
    ''' </summary>
    Private Sub CompanyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.CompanyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.StoreDataSetCompanyIN)
    End Sub
    ''' <summary>
    ''' Shows the settings dialog without disposing it first, so an open instance is reused and
    ''' switched to tab index 3.
    ''' </summary>
    Private Sub InvoiceNumberSystemToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceNumberSystemToolStripMenuItem.Click

        Me.ToolStrip1.Refresh()
        Me.LabelMyBusiness.Refresh()
        Me.LinkLabelWWW.Refresh()
        Try
            DialogInvoiceSettings.Show()
        Catch ex As Exception

        End Try
        DialogInvoiceSettings.TabControl1.SelectedIndex = 3

    End Sub
    ''' <summary>
    ''' Reads INumber, adds one, pads it to the INDigits width and writes it back for MyCompanyNo.
    ''' For example, "0041" with INDigits 4 becomes 42 and is stored as "0042". Any error is shown
    ''' in a message box.
    ''' </summary>
    Public Sub NextInvoiceNumber()

        ' The initial 1 is always replaced by the stored counter before use.
        Dim currentInvoiceNumber As Integer = 1

        ' 4 is the width used when the INDigits read fails, because that failure is ignored.
        Dim zeichenAnz As Integer = 4

        Try

            ' Opens the shared connection only when it is closed, but the Finally block closes it
            ' in every case.
            If OleDbConnectionStore.State = ConnectionState.Closed Then

                OleDbConnectionStore.Open()

            End If

            Try

                Dim sql As String = "SELECT INumber FROM Company WHERE CompanyID = ?"

                OleDbCommandStore.CommandText = sql
                ' OleDb binds "?" placeholders by position, so the parameter list is cleared and
                ' refilled in placeholder order before each statement.
                OleDbCommandStore.Parameters.Clear()
                OleDbCommandStore.Parameters.AddWithValue("CompanyID", My.Settings.MyCompanyNo)
                strInvoiceNumber = OleDbCommandStore.ExecuteScalar()

            Catch ex As Exception

                MsgBox(ex.Message)

            End Try

            ' If INumber is not numeric, CType throws, the outer Catch shows it, and the
            ' counter is not written back.
            currentInvoiceNumber = CType(strInvoiceNumber, Integer)
            currentInvoiceNumber = currentInvoiceNumber + 1

            Try

                Dim sql As String = "SELECT INDigits FROM Company WHERE CompanyID = ?"

                OleDbCommandStore.CommandText = sql
                OleDbCommandStore.Parameters.Clear()
                OleDbCommandStore.Parameters.AddWithValue("CompanyID", My.Settings.MyCompanyNo)
                zeichenAnz = OleDbCommandStore.ExecuteScalar()

            Catch ex As Exception

            End Try

            ' Widths 1 to 6 pick that many digits and any other value falls back to 3. Format only
            ' pads and never truncates, so 12345 with width 3 stays "12345".
            Select Case zeichenAnz
                Case 1
                    strInvoiceNumber = Format(currentInvoiceNumber, "0").ToString
                Case 2
                    strInvoiceNumber = Format(currentInvoiceNumber, "00").ToString
                Case 3
                    strInvoiceNumber = Format(currentInvoiceNumber, "000").ToString
                Case 4
                    strInvoiceNumber = Format(currentInvoiceNumber, "0000").ToString
                Case 5
                    strInvoiceNumber = Format(currentInvoiceNumber, "00000").ToString
                Case 6
                    strInvoiceNumber = Format(currentInvoiceNumber, "000000").ToString
                Case Else
                    strInvoiceNumber = Format(currentInvoiceNumber, "000").ToString
            End Select

            Try
                Dim sql As String = "UPDATE Company SET INumber = ? WHERE CompanyID = ?"

                OleDbCommandStore.CommandText = sql
                OleDbCommandStore.Parameters.Clear()
                ' INumber must be added before CompanyID because it fills the first "?" in the
                ' UPDATE statement.
                OleDbCommandStore.Parameters.AddWithValue("INumber", strInvoiceNumber)
                OleDbCommandStore.Parameters.AddWithValue("CompanyID", My.Settings.MyCompanyNo)
                OleDbCommandStore.ExecuteNonQuery()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on failure, leaving the shared command without parameters and
            ' the connection closed for the next caller.
            OleDbCommandStore.Parameters.Clear()
            OleDbConnectionStore.Close()
        End Try

    End Sub

End Class
