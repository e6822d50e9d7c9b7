''' <summary>
''' The invoices and credit notes of the period database. FORM_MAIN.InvoiceListRequestor says which
''' documents: "InvoicesOnly", "AllCreditNotes", anything else both. prmPeriod and prmStatus are the
''' texts shown above the list; DialogInvoiceListFilter sets PeriodFrom, PeriodTo and Status.
''' </summary>
Public Class DialogInvoiceList

    ' strDocType of a credit note; the invoice report writes it, and invoices carry another value.
    Public Const CreditNoteDocType As String = "G"

    ' The customer of the selected row, read by DialogCustomers when this list opens it.
    Public CurrentCustomerName As String = ""
    Public CurrentCustomerNumber As Integer

    ' Invoice dates from and to (whole days) and "All", "Paid", "Unpaid" or "Overdue".
    Public PeriodFrom As Date?
    Public PeriodTo As Date?
    Public Status As String = "All"

    Private Sub DialogInvoiceList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case FORM_MAIN.InvoiceListRequestor
            Case "InvoicesOnly"
                Me.Text = "Invoices"
            Case "AllCreditNotes"
                Me.Text = "Credit notes"
        End Select
        LabelPeriod.Text = FORM_MAIN.prmPeriod
        LabelStatus.Text = FORM_MAIN.prmStatus
        Try
            Me.InvoicesTableAdapter.Connection.ConnectionString = getConnInvoices()
            Me.InvoicesTableAdapter.Fill(Me.InvoicesDataSetInvoices.Invoices)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        InvoicesBindingSource.Filter = RowFilter()
        ' The invoice settings' Invoice list tab: the columns shown, and whether a row may be deleted.
        Dim taxVisible() As Boolean = {My.Settings.Tax0Visible, My.Settings.Tax1Visible, My.Settings.Tax2Visible, My.Settings.Tax3Visible}
        For i As Integer = 0 To 3
            InvoicesDataGridView.Columns("tax" & i).Visible = taxVisible(i)
            InvoicesDataGridView.Columns("TaxAmount" & i).Visible = taxVisible(i)
        Next
        IssuedByCompUser.Visible = My.Settings.InvCompUserVisible
        ButtonDelete.Visible = My.Settings.AllowDeleteInvoice
    End Sub

    ''' <summary>
    ''' The list's filter over the filled rows. Overdue is the rule of DialogCustomers'
    ''' RefreshOverdueDate1: unpaid and today on or after OverdueDate1.
    ''' </summary>
    Private Function RowFilter() As String
        Dim parts As New List(Of String)
        Select Case FORM_MAIN.InvoiceListRequestor
            Case "InvoicesOnly"
                parts.Add("IsNull(strDocType, '') <> '" & CreditNoteDocType & "'")
            Case "AllCreditNotes"
                parts.Add("strDocType = '" & CreditNoteDocType & "'")
        End Select
        If PeriodFrom.HasValue Then parts.Add("InvoiceDate >= " & DateLiteral(PeriodFrom.Value))
        If PeriodTo.HasValue Then parts.Add("InvoiceDate < " & DateLiteral(PeriodTo.Value.AddDays(1)))
        Select Case Status
            Case "Paid"
                parts.Add("PaidYN = True")
            Case "Unpaid"
                parts.Add("IsNull(PaidYN, False) = False")
            Case "Overdue"
                parts.Add("IsNull(PaidYN, False) = False AND OverdueDate1 <= " & DateLiteral(Today))
        End Select
        Return String.Join(" AND ", parts.ToArray)
    End Function

    Private Function DateLiteral(ByVal d As Date) As String
        Return "#" & d.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
    End Function

    ''' <summary>
    ''' Paid rows in ColorPaid, unpaid ones in ColorOverdue from their OverdueDate1 on, else in
    ''' ColorUnpaid, as DialogCustomers colours its invoice grid. Set while painting, so that the
    ''' colours hold after sorting and filtering.
    ''' </summary>
    Private Sub InvoicesDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles InvoicesDataGridView.CellFormatting
        If e.RowIndex < 0 Then Exit Sub
        Dim row As DataRowView = CType(InvoicesDataGridView.Rows(e.RowIndex).DataBoundItem, DataRowView)
        If Object.Equals(row("PaidYN"), True) Then
            e.CellStyle.BackColor = My.Settings.ColorPaid
        ElseIf TypeOf row("OverdueDate1") Is Date AndAlso Today >= CDate(row("OverdueDate1")) Then
            e.CellStyle.BackColor = My.Settings.ColorOverdue
        Else
            e.CellStyle.BackColor = My.Settings.ColorUnpaid
        End If
    End Sub

    Private Sub DialogInvoiceList_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        FORM_MAIN.StatusLabelWait.Visible = False
        FORM_MAIN.Cursor = Cursors.Default
    End Sub

    ' A click on the number opens PDFInvoicePath\<PDFInvoiceID>.pdf in the PDF reader.
    Private Sub InvoicesDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicesDataGridView.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> strInvoiceNo.Index Then Exit Sub
        Dim pdf As String = My.Settings.PDFInvoicePath & "\" & CType(InvoicesDataGridView.Rows(e.RowIndex).DataBoundItem, DataRowView)("PDFInvoiceID").ToString & ".pdf"
        If System.IO.File.Exists(pdf) Then
            Try
                System.Diagnostics.Process.Start(My.Settings.PDFReader, """" & pdf & """")
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens DialogCustomers on the customer of the selected row: by number where the row has one,
    ''' else by name.
    ''' </summary>
    Private Sub ButtonCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCustomer.Click
        If InvoicesBindingSource.Current Is Nothing Then Exit Sub
        Dim row As DataRowView = CType(InvoicesBindingSource.Current, DataRowView)
        CurrentCustomerName = row("CustomerName").ToString.Trim
        CurrentCustomerNumber = If(IsDBNull(row("CustomerNo")), 0, CInt(row("CustomerNo")))
        FORM_MAIN.CustomerRequestor = If(CurrentCustomerNumber = 0, "InvoiceListByName", "InvoiceListByNumber")
        Try
            DialogCustomers.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogCustomers.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Deletes the selected invoice's row from the period database, once confirmed.</summary>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        If InvoicesBindingSource.Current Is Nothing Then Exit Sub
        Dim number As String = CType(InvoicesBindingSource.Current, DataRowView)("strInvoiceNo").ToString
        If MessageBox.Show("Do you really want to delete " & number & "?", "BusinessManager", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Try
            InvoicesBindingSource.RemoveCurrent()
            InvoicesTableAdapter.Update(InvoicesDataSetInvoices)
            FORM_MAIN.CountInvoices()
            FORM_MAIN.GetInvoicesPeriod()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

End Class
