' Handles clicks and buttons for the delivery-note grid and the offer grid of the customer dialog.
' Clicking a document-number cell opens the matching PDF from a folder held in My.Settings.
' Clicking a row fills the user-status text boxes. The offer buttons set or reset the status
' flags, dates and users of the current row, recolour the grid, and then write the dataset back
' through OfferteBindingSource and OfferteTableAdapterManager. The shared flag showitems decides
' whether content clicks open files: the offer grid's CellClick sets it True, and a delivery-note
' header click sets it False.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient


Partial Public Class DialogCustomers
    Inherits System.Windows.Forms.Form

    '####### Lieferschein - ByClick #####################################################################################
    Private Sub DeliveryNotesDataGridView_CellContentClick1(sender As Object, e As DataGridViewCellEventArgs) Handles DeliveryNotesDataGridView.CellContentClick

        ' While showitems is False, clicks on document-number cells open nothing; the
        ' delivery-note column header handler below sets it False.
        If showitems = False Then
            Exit Sub
        End If


        Dim DelNoteNo As String
        Dim InvoiceNo As String

        Try
            ' The handler dispatches on the name of the current cell's column, and the file name
            ' is read from a separate ID column of the same row rather than from the clicked text.
            Select Case DeliveryNotesDataGridView.CurrentCell.OwningColumn.Name
                Case "strDeliveryNoteNo"
                    DeliveryNotesDataGridView.CurrentCell.Selected = False
                    DelNoteNo = CType(DeliveryNotesDataGridView.CurrentRow.Cells("ColumnPDFDeliveryNoteID").Value, String)

                    ' The path is the folder setting, a backslash, the row's ID and ".pdf"; for
                    ' example, ID 1234 in folder setting X gives X\1234.pdf. If that file does not
                    ' exist, nothing happens and no message is shown.
                    If System.IO.File.Exists(My.Settings.PDFLieferscheinPath & "\" & DelNoteNo & ".pdf") = True Then
                        Try
                            ' Delivery notes open in AcroRd32.exe by name, while invoices use the
                            ' PDFReader setting; the path is wrapped in double quotes so that
                            ' spaces do not split it into several arguments, and launch errors are
                            ' swallowed.
                            System.Diagnostics.Process.Start("AcroRd32.exe", """" & My.Settings.PDFLieferscheinPath & "\" & DelNoteNo & ".pdf" & """")
                        Catch ex As Exception
                        End Try
                    Else
                        Exit Sub
                    End If

                ' Column names here differ from those in the offer grid, where the invoice column
                ' is strInvoiceNo and the ID column is PDFInvoiceIDOfferte.
                Case "ColumnstrInvoiceNo"
                    DeliveryNotesDataGridView.CurrentCell.Selected = False
                    InvoiceNo = CType(DeliveryNotesDataGridView.CurrentRow.Cells("ColumnPDFInvoiceID").Value, String)

                    If System.IO.File.Exists(My.Settings.PDFInvoicePath & "\" & InvoiceNo & ".pdf") = True Then
                        Try
                            System.Diagnostics.Process.Start(My.Settings.PDFReader, """" & My.Settings.PDFInvoicePath & "\" & InvoiceNo & ".pdf" & """")
                        Catch ex As Exception

                        End Try
                    Else
                        Exit Sub
                    End If
            End Select
        Catch ex As Exception

        End Try


    End Sub

    '####### Double_Click ###################################################################################
    Private Sub DeliveryNotesDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DeliveryNotesDataGridView.CellDoubleClick
        ' Only an empty cell in column index 8 opens the memo dialog; disposing the default form
        ' instance first makes Show create a fresh one instead of reusing an old one.
        If DeliveryNotesDataGridView.CurrentCell.ColumnIndex = 8 And DeliveryNotesDataGridView.CurrentCell.Value.ToString = "" Then
            Try
                DialogLSMemo.Dispose()
            Catch ex As Exception
            End Try
            Try
                DialogLSMemo.Show()
            Catch ex As Exception
            End Try
        End If
    End Sub

    '############ Status ####################################################################################
    Private Sub DeliveryNotesDataGridView_Click(sender As Object, e As EventArgs) Handles DeliveryNotesDataGridView.Click

        ' Any click on the grid, not only on a cell, refreshes the two user boxes from whatever
        ' row is current.
        RefreshUserStatus()

    End Sub

    ''' <summary>
    ''' Each box is read in its own Try, so a missing current row or a DBNull value, which CType
    ''' cannot convert to String, blanks only that box.
    ''' </summary>
    Private Sub RefreshUserStatus()

        Try
            TextBoxDLUser.Text = CType(Me.DeliveryNotesDataGridView.CurrentRow.Cells("IssuedByCompUser").Value, String)
        Catch ex As Exception
            TextBoxDLUser.Text = ""
        End Try
        Try
            TextBoxBilledUser.Text = CType(Me.DeliveryNotesDataGridView.CurrentRow.Cells("InvoicedByCompUser").Value, String)
        Catch ex As Exception
            TextBoxBilledUser.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' This is the offer-grid counterpart: it fills three boxes for the users who issued the offer,
    ''' the delivery note and the invoice, and blanks each box on its own if its read fails.
    ''' </summary>
    Private Sub RefreshUserStatusOfferte()

        Try
            TextBoxOffertUser.Text = CType(Me.OfferteDataGridView.CurrentRow.Cells("IssuedByCompUserOffert").Value, String)
        Catch ex As Exception
            TextBoxOffertUser.Text = ""
        End Try

        Try
            TextBoxDelUser.Text = CType(Me.OfferteDataGridView.CurrentRow.Cells("DelNoteByCompUser").Value, String)
        Catch ex As Exception
            TextBoxDelUser.Text = ""
        End Try
        Try
            TextBoxBilledBy.Text = CType(Me.OfferteDataGridView.CurrentRow.Cells("InvoicedByCompUserOffert").Value, String)
        Catch ex As Exception
            TextBoxBilledBy.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' The header click clears the selection, puts "---" in the status boxes and repaints the row
    ''' colours, because the colours are set per row rather than stored in the bound data.
    ''' </summary>
    Private Sub DeliveryNotesDataGridView_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DeliveryNotesDataGridView.ColumnHeaderMouseClick

        showitems = False

        DeliveryNotesDataGridView.ClearSelection()
        TextBoxBilledUser.Text = "---"
        TextBoxDLUser.Text = "---"
        RefreshLSColorstatus()
    End Sub

    ''' <summary>
    ''' Each row is coloured by its ColumnInvoiced value: "N" gives ColorNotBilled, "T" gives
    ''' ColorPartlyBilled, "Y" gives ColorBilled, and any other value, including an empty or null
    ''' cell, gives white; an exception stops the loop for the remaining rows without a message.
    ''' </summary>
    Public Sub RefreshLSColorstatus()
        Dim Row As DataGridViewRow

        Try
            For Each Row In DeliveryNotesDataGridView.Rows
                Dim rowindex = Row.Index

                ' For example, a row whose ColumnInvoiced holds "T" takes the partly-billed colour
                ' from My.Settings.
                Select Case Row.Cells("ColumnInvoiced").Value
                    Case "N"
                        DeliveryNotesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorNotBilled

                    Case "T"
                        DeliveryNotesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorPartlyBilled

                    Case "Y"
                        DeliveryNotesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorBilled

                    Case Else
                        DeliveryNotesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = Color.White

                End Select


            Next

        Catch ex As Exception
        End Try

    End Sub

    'Rechnung machen ##################################################################################################
    Private Sub ButtonVerrechnen_Click(sender As Object, e As EventArgs) Handles ButtonVerrechnen.Click

        Try
            ' An already invoiced delivery note ("Y") only triggers a message; if there is no
            ' current row, the exception leaves the handler silently.
            If Me.DeliveryNotesDataGridView.CurrentRow.Cells("ColumnInvoiced").Value = "Y" Then
                MessageBox.Show(rm.GetString("String109"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try


        ' FORM_MAIN carries the request to the invoice dialog; its fields are reset before reading
        ' so that values from an earlier call cannot survive a failed read, and the two flags mark
        ' this as invoicing a delivery note rather than an offer.
        FORM_MAIN.LieferscheinVerrechnen = True
        FORM_MAIN.OffertVerrechnen = False
        FORM_MAIN.LSVerrDeliveryNote = String.Empty
        FORM_MAIN.LSVerrCustomerName = String.Empty
        FORM_MAIN.LSVerrCustomerNo = 0

        Try
            FORM_MAIN.LSVerrDeliveryNote = Me.DeliveryNotesDataGridView.CurrentRow.Cells("ColumnPDFDeliveryNoteID").Value.ToString.Trim
        Catch ex As Exception
            FORM_MAIN.LSVerrDeliveryNote = String.Empty
        End Try
        Try
            FORM_MAIN.LSVerrCustomerName = Me.DeliveryNotesDataGridView.CurrentRow.Cells("LSCustomerName").Value.ToString.Trim
        Catch ex As Exception
            FORM_MAIN.LSVerrCustomerName = String.Empty
        End Try
        Try
            ' A DBNull or non-numeric customer number throws here and is turned into 0.
            FORM_MAIN.LSVerrCustomerNo = CType(Me.DeliveryNotesDataGridView.CurrentRow.Cells("ColumnCustomerNo").Value, Integer)

        Catch ex As Exception
            FORM_MAIN.LSVerrCustomerNo = 0
        End Try

        ' A customer number of 0 means the invoice dialog is never opened, and the user gets no
        ' message.
        If FORM_MAIN.LSVerrCustomerNo = 0 Then
            Exit Sub
        End If


        Try
            ' Disposing the default instance first gives ShowDialog a new form; since ShowDialog
            ' is modal, this handler waits until that dialog closes.
            DialogNewInvoiceNumber.Dispose()
        Catch ex As Exception

        End Try

        Try
            DialogNewInvoiceNumber.ShowDialog()
        Catch ex As Exception

        End Try


    End Sub

    '### Angebote ######################################################################################
    Private Sub ButtonNoOrder_Click(sender As Object, e As EventArgs) Handles ButtonNoOrder.Click
        ' Resets the current offer to "not accepted": all three flags become "N", and the three
        ' dates and the delivery-note and invoicing users become DBNull, while the issuing user is
        ' kept.
        Try
            Me.OfferteDataGridView.CurrentRow.Cells("OfferAcceptedYN").Value = "N"
            Me.OfferteDataGridView.CurrentRow.Cells("DelNoteYN").Value = "N"
            Me.OfferteDataGridView.CurrentRow.Cells("InvoicedYN").Value = "N"
            Me.OfferteDataGridView.CurrentRow.Cells("OfferAcceptedDate").Value = DBNull.Value
            Me.OfferteDataGridView.CurrentRow.Cells("DelNoteDate").Value = DBNull.Value
            Me.OfferteDataGridView.CurrentRow.Cells("InvoiceDate").Value = DBNull.Value
            Me.OfferteDataGridView.CurrentRow.Cells("DelNoteByCompUser").Value = DBNull.Value
            Me.OfferteDataGridView.CurrentRow.Cells("InvoicedByCompUserOffert").Value = DBNull.Value

            OfferteDataGridView.Refresh()

        Catch ex As Exception
        End Try

        Try
            ' The rows are recoloured from the edited cells before the save, so the colours change
            ' even if the save below fails.
            RefreshAngebotColorstatus()
        Catch ex As Exception
        End Try

        Try
            ' EndEdit pushes the pending row edit into the dataset so that UpdateAll can write it;
            ' on failure the message is shown and the refresh and confirmation are skipped.
            OfferteBindingSource.EndEdit()
            OfferteTableAdapterManager.UpdateAll(Me.DataSet_Business20XX_Offerte)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Try
            OfferteDataGridView.Invalidate()
            OfferteDataGridView.Refresh()
        Catch ex As Exception

        End Try

        ' ClearSelection does not move the current row, so the status boxes are refreshed from the
        ' row that was just edited.
        OfferteDataGridView.ClearSelection()
        Try
            RefreshUserStatusOfferte()
        Catch ex As Exception

        End Try
        Try
            MessageBox.Show(rm.GetString("String134"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception

        End Try

    End Sub

    '############ Offerte - ByClick ####################################################################################
    Private Sub OfferteDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles OfferteDataGridView.CellClick

        ' This click handler sets showitems True, which lets later content clicks open PDFs again
        ' after a delivery-note header click turned them off.
        showitems = True

        Try
            ' A non-empty memo cell shows the memo text, while an empty memo cell closes the memo
            ' dialog if it is visible.
            If OfferteDataGridView.CurrentCell.OwningColumn.Name = "strMemoM" And Not OfferteDataGridView.CurrentCell.Value.ToString = "" Then
                ShowOffertMemoText()
            End If
        Catch ex As Exception

        End Try

        Try
            If OfferteDataGridView.CurrentCell.OwningColumn.Name = "strMemoM" And OfferteDataGridView.CurrentCell.Value.ToString = "" Then
                If DialogOffertMemo.Visible = True Then
                    DialogOffertMemo.Dispose()
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    '####### Offerte ByClick ############
    Private Sub OfferteDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles OfferteDataGridView.CellContentClick

        If showitems = False Then
            Exit Sub
        End If

        Dim OfferteNo As String
        Dim DelNoteNo As String
        Dim InvoiceNo As String

        Try
            ' The three document columns follow the same path scheme as the delivery-note grid:
            ' offers and delivery notes open in AcroRd32.exe, and invoices open in the PDFReader
            ' setting.
            Select Case OfferteDataGridView.CurrentCell.OwningColumn.Name
                Case "strOffertNo"
                    OfferteDataGridView.CurrentCell.Selected = False
                    OfferteNo = CType(OfferteDataGridView.CurrentRow.Cells("PDFOffertID").Value, String)

                    If System.IO.File.Exists(My.Settings.PDFOffertPath & "\" & OfferteNo & ".pdf") = True Then
                        Try
                            System.Diagnostics.Process.Start("AcroRd32.exe", """" & My.Settings.PDFOffertPath & "\" & OfferteNo & ".pdf" & """")
                        Catch ex As Exception

                        End Try
                    Else
                        Exit Sub
                    End If

                Case "strDelNoteNo"
                    OfferteDataGridView.CurrentCell.Selected = False
                    DelNoteNo = CType(OfferteDataGridView.CurrentRow.Cells("PDFDelNoteID").Value, String)

                    If System.IO.File.Exists(My.Settings.PDFLieferscheinPath & "\" & DelNoteNo & ".pdf") = True Then
                        Try
                            System.Diagnostics.Process.Start("AcroRd32.exe", """" & My.Settings.PDFLieferscheinPath & "\" & DelNoteNo & ".pdf" & """")
                        Catch ex As Exception

                        End Try
                    Else
                        Exit Sub
                    End If
                Case "strInvoiceNo"
                    OfferteDataGridView.CurrentCell.Selected = False
                    InvoiceNo = CType(OfferteDataGridView.CurrentRow.Cells("PDFInvoiceIDOfferte").Value, String)

                    If System.IO.File.Exists(My.Settings.PDFInvoicePath & "\" & InvoiceNo & ".pdf") = True Then
                        Try
                            System.Diagnostics.Process.Start(My.Settings.PDFReader, """" & My.Settings.PDFInvoicePath & "\" & InvoiceNo & ".pdf" & """")
                        Catch ex As Exception

                        End Try
                    Else
                        Exit Sub
                    End If
            End Select
        Catch ex As Exception

        End Try

    End Sub

    Private Sub OfferteDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles OfferteDataGridView.CellDoubleClick

        ' Here the empty memo cell is column index 7, one lower than in the delivery-note grid.
        If OfferteDataGridView.CurrentCell.ColumnIndex = 7 And OfferteDataGridView.CurrentCell.Value.ToString = "" Then
            Try
                DialogOffertMemo.Dispose()
            Catch ex As Exception
            End Try
            Try
                DialogOffertMemo.Show()
            Catch ex As Exception
            End Try
        End If

    End Sub

    '############ Status ####################################################################################
    Private Sub OfferteDataGridView_Click(sender As Object, e As EventArgs) Handles OfferteDataGridView.Click

        RefreshUserStatusOfferte()


    End Sub

    Private Sub ButtonSetDelNote_Click(sender As Object, e As EventArgs) Handles ButtonSetDelNote.Click

        Dim strUser As String

        Try
            Me.OfferteDataGridView.CurrentRow.Cells("DelNoteYN").Value = "Y"
            Me.OfferteDataGridView.CurrentRow.Cells("DelNoteDate").Value = DateTimePicker1.Value.ToShortDateString
            strUser = My.User.Name.ToString
            Me.OfferteDataGridView.CurrentRow.Cells("DelNoteByCompUser").Value = strUser
            OfferteDataGridView.Refresh()
        Catch ex As Exception

        End Try

        Try
            RefreshAngebotColorstatus()
        Catch ex As Exception
        End Try

        Try
            OfferteBindingSource.EndEdit()
            ' As in the other offer buttons, a failed save shows the error and stops before the
            ' refresh and the confirmation.
            OfferteTableAdapterManager.UpdateAll(Me.DataSet_Business20XX_Offerte)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Try
            OfferteDataGridView.Invalidate()
            OfferteDataGridView.Refresh()
        Catch ex As Exception
        End Try

        OfferteDataGridView.ClearSelection()
        Try
            RefreshUserStatusOfferte()
        Catch ex As Exception
        End Try
        Try
            MessageBox.Show(rm.GetString("String137"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Records acceptance with a date but no user, because the row has no accepted-by column beside
    ''' the issuing user.
    ''' </summary>
    Private Sub ButtonOrdered_Click(sender As Object, e As EventArgs) Handles ButtonOrdered.Click

        Try
            Me.OfferteDataGridView.CurrentRow.Cells("OfferAcceptedYN").Value = "Y"
            Me.OfferteDataGridView.CurrentRow.Cells("OfferAcceptedDate").Value = DateTimePicker1.Value.ToShortDateString
            OfferteDataGridView.Refresh()
        Catch ex As Exception
        End Try

        Try
            RefreshAngebotColorstatus()
        Catch ex As Exception
        End Try

        Try
            OfferteBindingSource.EndEdit()
            ' Unlike the other three buttons, a failed save here is swallowed, so the confirmation
            ' message still appears.
            OfferteTableAdapterManager.UpdateAll(Me.DataSet_Business20XX_Offerte)
        Catch ex As Exception
        End Try

        Try
            OfferteDataGridView.Invalidate()
            OfferteDataGridView.Refresh()
        Catch ex As Exception

        End Try

        OfferteDataGridView.ClearSelection()
        Try
            RefreshUserStatusOfferte()
        Catch ex As Exception
        End Try
        Try
            MessageBox.Show(rm.GetString("String136"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ButtonInvoiced_Click(sender As Object, e As EventArgs) Handles ButtonInvoiced.Click

        Dim strUser As String

        Try
            ' Marks the offer as invoiced with the picker date and the current Windows user, which
            ' then appear in the TextBoxBilledBy box after the save.
            Me.OfferteDataGridView.CurrentRow.Cells("InvoicedYN").Value = "Y"
            Me.OfferteDataGridView.CurrentRow.Cells("InvoiceDate").Value = DateTimePicker1.Value.ToShortDateString
            strUser = My.User.Name.ToString
            Me.OfferteDataGridView.CurrentRow.Cells("InvoicedByCompUserOffert").Value = strUser
            OfferteDataGridView.Refresh()
        Catch ex As Exception
        End Try

        Try
            RefreshAngebotColorstatus()
        Catch ex As Exception
        End Try

        Try
            OfferteBindingSource.EndEdit()
            OfferteTableAdapterManager.UpdateAll(Me.DataSet_Business20XX_Offerte)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Try
            OfferteDataGridView.Invalidate()
            OfferteDataGridView.Refresh()
        Catch ex As Exception
        End Try

        ' The status boxes are refreshed only after a successful save, since a failed UpdateAll
        ' exits above.
        OfferteDataGridView.ClearSelection()
        Try
            RefreshUserStatusOfferte()
        Catch ex As Exception
        End Try
        Try
            MessageBox.Show(rm.GetString("String138"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
        End Try

    End Sub

End Class
