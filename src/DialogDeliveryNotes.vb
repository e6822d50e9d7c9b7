''' <summary>
''' The delivery notes of the period database: those of the customer chosen in
''' DialogSelectLSCustomer while that dialog is open, else all of them.
''' </summary>
Public Class DialogDeliveryNotes

    Private Sub DialogDeliveryNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.DeliveryNotesTableAdapter.Connection.ConnectionString = getConnInvoices()
            If DialogSelectLSCustomer.Visible Then
                Me.DeliveryNotesTableAdapter.FillByCustomerName(Me.DataSet_Business20XX_DeliveryNotes.DeliveryNotes, DialogSelectLSCustomer.SelectedCustomer)
                Me.Text = Me.Text & " - " & DialogSelectLSCustomer.SelectedCustomer
            Else
                Me.DeliveryNotesTableAdapter.Fill(Me.DataSet_Business20XX_DeliveryNotes.DeliveryNotes)
                Me.Text = Me.Text & " - " & FORM_MAIN.rm.GetString("String96")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Invoiced N, T and Y in ColorNotBilled, ColorPartlyBilled and ColorBilled, any other value in
    ''' white, as DialogCustomers.RefreshColorstatusLS does; set while painting.
    ''' </summary>
    Private Sub DeliveryNotesDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DeliveryNotesDataGridView.CellFormatting
        If e.RowIndex < 0 Then Exit Sub
        Select Case CType(DeliveryNotesDataGridView.Rows(e.RowIndex).DataBoundItem, DataRowView)("Invoiced").ToString
            Case "N"
                e.CellStyle.BackColor = My.Settings.ColorNotBilled
            Case "T"
                e.CellStyle.BackColor = My.Settings.ColorPartlyBilled
            Case "Y"
                e.CellStyle.BackColor = My.Settings.ColorBilled
            Case Else
                e.CellStyle.BackColor = Color.White
        End Select
    End Sub

    Private Sub DialogDeliveryNotes_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        FORM_MAIN.StatusLabelWait.Visible = False
        FORM_MAIN.Cursor = Cursors.Default
    End Sub

    ' A click on the number opens PDFLieferscheinPath\<PDFDeliveryNoteID>.pdf in the PDF reader.
    Private Sub DeliveryNotesDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DeliveryNotesDataGridView.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> strDeliveryNoteNo.Index Then Exit Sub
        Dim pdf As String = My.Settings.PDFLieferscheinPath & "\" & CType(DeliveryNotesDataGridView.Rows(e.RowIndex).DataBoundItem, DataRowView)("PDFDeliveryNoteID").ToString & ".pdf"
        If System.IO.File.Exists(pdf) Then
            Try
                System.Diagnostics.Process.Start(My.Settings.PDFReader, """" & pdf & """")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

End Class
