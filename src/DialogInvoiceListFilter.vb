''' <summary>
''' Asks for a period of invoice dates and a status, then opens DialogInvoiceList with them. It stays
''' open behind the list, so that another choice can follow.
''' </summary>
Public Class DialogInvoiceListFilter

    Private Sub DialogInvoiceListFilter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first and last invoice date of the period database (FORM_MAIN.GetInvoicesPeriod),
        ' else this year up to today.
        If FORM_MAIN.MinDate > DateTimePicker.MinimumDateTime Then
            DateTimePickerFrom.Value = FORM_MAIN.MinDate
        Else
            DateTimePickerFrom.Value = New Date(Today.Year, 1, 1)
        End If
        If FORM_MAIN.MaxDate > DateTimePicker.MinimumDateTime Then
            DateTimePickerTo.Value = FORM_MAIN.MaxDate
        Else
            DateTimePickerTo.Value = Today
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim status As RadioButton = RadioButtonAll
        For Each rb As RadioButton In New RadioButton() {RadioButtonPaid, RadioButtonUnpaid, RadioButtonOverdue}
            If rb.Checked Then status = rb
        Next
        FORM_MAIN.InvoiceListRequestor = "AllInvoices"
        FORM_MAIN.prmPeriod = DateTimePickerFrom.Value.ToShortDateString & " - " & DateTimePickerTo.Value.ToShortDateString
        FORM_MAIN.prmStatus = status.Text
        Try
            DialogInvoiceList.Dispose()
        Catch ex As Exception
        End Try
        DialogInvoiceList.PeriodFrom = DateTimePickerFrom.Value.Date
        DialogInvoiceList.PeriodTo = DateTimePickerTo.Value.Date
        DialogInvoiceList.Status = CStr(status.Tag)
        Try
            DialogInvoiceList.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    ' The list link of the main form sets no texts of its own: it gets back those of the whole list.
    Private Sub DialogInvoiceListFilter_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FORM_MAIN.prmPeriod = FORM_MAIN.rm.GetString("String46")
        FORM_MAIN.prmStatus = FORM_MAIN.rm.GetString("String48")
    End Sub

End Class
