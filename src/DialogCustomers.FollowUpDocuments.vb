' Two buttons pass the selected offer row to FORM_MAIN, one for a delivery note and one for an
' invoice, and a header click redraws the grid. Each button first stops if the row's flag is
' already "Y". It then writes the offer ID, customer name and customer number into public fields
' on FORM_MAIN, using an empty string or 0 when a cell can't be read. Last, it disposes the number
' dialog and shows it modally. The fields are always set before the dialog opens.
Imports System.Data.OleDb
Imports DBConnection.Database
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Drawing.Imaging
Imports System.Drawing.Bitmap
Imports System.String
Imports System.Array
Imports System.Security
Imports System.Security.Permissions
Imports System.Text
Imports System.Drawing.Printing


Partial Public Class DialogCustomers
    Inherits System.Windows.Forms.Form

    Private Sub ButtonDelNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDelNote.Click
        Try
            ' If CurrentRow is Nothing or the cell is DBNull, the exception is swallowed and the
            ' handler carries on as if the row were not yet converted.
            If OfferteDataGridView.CurrentRow.Cells("DelNoteYN").Value = "Y" Then
                MessageBox.Show(rm.GetString("String140"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
        Catch ex As Exception
        End Try

        ' The ID is cleared before the read below, so a failed read leaves no ID from an earlier
        ' click.
        My.Forms.FORM_MAIN.OffertIntoLieferschein = True
        My.Forms.FORM_MAIN.OffertIntoLSOffertID = String.Empty

        Try
            My.Forms.FORM_MAIN.OffertIntoLSOffertID = OfferteDataGridView.CurrentRow.Cells("PDFOffertID").Value.ToString.Trim
        Catch ex As Exception
            My.Forms.FORM_MAIN.OffertIntoLSOffertID = String.Empty
        End Try

        Try
            My.Forms.FORM_MAIN.LSVerrCustomerName = OfferteDataGridView.CurrentRow.Cells("CustomerNameOffert").Value.ToString.Trim
        Catch ex As Exception
            My.Forms.FORM_MAIN.LSVerrCustomerName = String.Empty
        End Try

        Try
            ' CInt throws on DBNull or non-numeric text, and the catch then stores 0.
            My.Forms.FORM_MAIN.LSVerrCustomerNo = CInt(OfferteDataGridView.CurrentRow.Cells("CustomerNo").Value)
        Catch ex As Exception
            My.Forms.FORM_MAIN.LSVerrCustomerNo = 0
        End Try

        Try
            ' Disposing the default instance makes My.Forms build a new one on the next access, so
            ' ShowDialog opens a fresh dialog with no earlier state.
            My.Forms.DialogNewDeliveryNumber.Dispose()
        Catch ex As Exception
        End Try

        Try
            My.Forms.DialogNewDeliveryNumber.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonOffertVerrechnen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOffertVerrechnen.Click
        Try
            If OfferteDataGridView.CurrentRow.Cells("InvoicedYN").Value = "Y" Then
                MessageBox.Show(rm.GetString("String139"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
        Catch ex As Exception
        End Try

        My.Forms.FORM_MAIN.OffertVerrechnen = True
        ' Both flags are set explicitly, so only the offer-based path is marked active even after
        ' an earlier click set the other one.
        My.Forms.FORM_MAIN.LieferscheinVerrechnen = False
        My.Forms.FORM_MAIN.OffertVerrOffertID = String.Empty
        My.Forms.FORM_MAIN.OffertVerrCustomerName = String.Empty
        My.Forms.FORM_MAIN.OffertVerrCustomerNo = 0

        Try
            My.Forms.FORM_MAIN.OffertVerrOffertID = OfferteDataGridView.CurrentRow.Cells("PDFOffertID").Value.ToString.Trim
        Catch ex As Exception
            My.Forms.FORM_MAIN.OffertVerrOffertID = String.Empty
        End Try

        Try
            My.Forms.FORM_MAIN.OffertVerrCustomerName = OfferteDataGridView.CurrentRow.Cells("CustomerNameOffert").Value.ToString.Trim
        Catch ex As Exception
            My.Forms.FORM_MAIN.OffertVerrCustomerName = String.Empty
        End Try

        Try
            My.Forms.FORM_MAIN.OffertVerrCustomerNo = CInt(OfferteDataGridView.CurrentRow.Cells("CustomerNo").Value)
        Catch ex As Exception
            My.Forms.FORM_MAIN.OffertVerrCustomerNo = 0
        End Try

        ' This is only a warning: the invoice dialog still opens with customer number 0.
        If My.Forms.FORM_MAIN.OffertVerrCustomerNo = 0 Then
            MsgBox("No customer number available.", MsgBoxStyle.OkOnly)
        End If

        Try
            My.Forms.DialogNewInvoiceNumber.Dispose()
        Catch ex As Exception
        End Try

        Try
            My.Forms.DialogNewInvoiceNumber.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OfferteDataGridView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles OfferteDataGridView.ColumnHeaderMouseClick
        ' A header click can re-sort the rows, so the status colours are applied again and the
        ' selection is cleared.
        RefreshAngebotColorstatus()
        showitems = False
        OfferteDataGridView.ClearSelection()
    End Sub

End Class
