' Part of the customer dialog that keeps status flags and row colours current for the invoice,
' delivery-note and offer grids, records billing status on delivery notes and opens memo windows
' for the selected row. The billing buttons follow one sequence: write the code, date and user
' into the current grid row, recolour the grid, commit the edit through the binding source, write
' all changes back with the table adapter manager, then refresh and confirm. Confirmation
' messages, memo titles and warnings come from the shared resource manager rm. Colours come from
' My.Settings, so changing a status colour needs no code change.
Imports System.Data.OleDb
Imports System.IO
Imports System.Net.Mail
Imports System.Text
Imports Microsoft.Reporting.WinForms
Imports System.Resources


Partial Public Class DialogCustomers
    Inherits System.Windows.Forms.Form

#Region "RefreshData"
    ''' <summary>
    ''' For each invoice row, paid rows get Overdue2YN False and unpaid rows get True once today is
    ''' on or after OverdueDate2; for example, a due date equal to today gives True and a due date
    ''' of tomorrow gives False. Any exception on a row is swallowed and the loop moves to the next
    ''' row, leaving that row's flag unchanged.
    ''' </summary>
    Private Sub RefreshOverdueDate2()
        Dim TheTable As DataTable = Me.InvoicesDataSetInvoices.Tables("Invoices")
        Dim curr1 As DataRow
        Try
            For Each curr1 In TheTable.Rows
                Try
                    Select Case curr1.Item("PaidYN")
                        Case True
                            curr1("Overdue2YN") = False
                        Case False 'if invoice is unnpaid, set colourstatus dependant on overdue status
                            If Today >= curr1.Item("OverdueDate2") Then
                                curr1("Overdue2YN") = True
                            Else
                                ' Reached only when today is not on or after the due date, so for
                                ' comparable dates this clears the flag.
                                If Today < curr1.Item("OverdueDate2") Then
                                    curr1("Overdue2YN") = False
                                End If
                            End If
                    End Select
                Catch ex As Exception

                End Try

            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same rule as RefreshOverdueDate2, but it compares against OverdueDate3 and writes
    ''' Overdue3YN, with the same per-row swallowing of exceptions.
    ''' </summary>
    Private Sub RefreshOverdueDate3()
        Dim TheTable As DataTable = Me.InvoicesDataSetInvoices.Tables("Invoices")
        Dim curr1 As DataRow
        Try
            For Each curr1 In TheTable.Rows
                Try
                    Select Case curr1.Item("PaidYN")
                        Case True
                            curr1("Overdue3YN") = False
                        Case False 'if invoice is unnpaid, set colourstatus dependant on overdue status
                            If Today >= curr1.Item("OverdueDate3") Then
                                curr1("Overdue3YN") = True
                            Else
                                If Today < curr1.Item("OverdueDate3") Then
                                    curr1("Overdue3YN") = False
                                End If
                            End If
                    End Select
                Catch ex As Exception

                End Try

            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Paints each invoice grid row: paid rows get ColorPaid, and unpaid rows are split only by
    ''' Overdue1YN into overdue and unpaid colours. Overdue2YN and Overdue3YN are not consulted
    ''' here. There is no Try, so an exception from a cell value reaches the caller.
    ''' </summary>
    Private Sub RefreshColorstatus()
        For Each row As DataGridViewRow In Me.InvoicesDataGridView.Rows
            Dim rowindex As Integer = row.Index
            Select Case row.Cells("PaidYN").Value
                Case True
                    Me.InvoicesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorPaid
                Case False 'if invoice is unnpaid, set colourstatus dependant on overdue status

                    Select Case row.Cells("Overdue1YN").Value
                        Case True
                            Me.InvoicesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorOverdue
                        Case False
                            Me.InvoicesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorUnpaid
                    End Select
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Maps the delivery-note billing code in ColumnInvoiced to a colour: N not billed, T partly
    ''' billed, Y billed, anything else white. The whole loop sits in one Try, so an exception stops
    ''' colouring of the rows after the failing one.
    ''' </summary>
    Sub RefreshColorstatusLS() 'set color dependant on is delivery note is billed or not    
        Try


            For Each row As DataGridViewRow In Me.DeliveryNotesDataGridView.Rows
                Dim rowindex As Integer = row.Index
                Select Case row.Cells("ColumnInvoiced").Value
                    Case "N"
                        Me.DeliveryNotesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorNotBilled
                    Case "T"
                        Me.DeliveryNotesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorPartlyBilled
                    Case "Y"
                        Me.DeliveryNotesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorBilled
                Case Else 'just to prevent errors
                    Me.DeliveryNotesDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = Color.White
                End Select
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Colours offer rows in three passes over the same grid, and each later pass overwrites the
    ''' earlier colour. InvoicedYN "Y" therefore wins over DelNoteYN "Y", which wins over
    ''' OfferAcceptedYN. For example, accepted Y, delivery note Y and invoiced N ends as
    ''' ColorOffertDelNote.
    ''' </summary>
    Sub RefreshAngebotColorstatus()
        For Each row As DataGridViewRow In Me.OfferteDataGridView.Rows
            Dim rowindex As Integer = row.Index
            Try


                Select Case row.Cells("OfferAcceptedYN").Value
                    Case "N"
                        Try


                            Me.OfferteDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorOffertNotOrdered
                        Catch ex As Exception

                        End Try
                    Case "Y"
                        Try


                            Me.OfferteDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorOffertOrdered
                        Catch ex As Exception

                        End Try
                    Case Else 'just to prevent errors
                        Try


                            Me.OfferteDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = Color.White
                        Catch ex As Exception

                        End Try

                End Select
            Catch ex As Exception

            End Try
        Next
        'now delivery note
        For Each row As DataGridViewRow In Me.OfferteDataGridView.Rows
            Dim rowindex As Integer = row.Index
            Try
                ' "N" matches but does nothing, so the colour from the acceptance pass stays.
                Select Case row.Cells("DelNoteYN").Value
                    Case "Y"
                        Try

                            Me.OfferteDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorOffertDelNote
                        Catch ex As Exception

                        End Try
                    Case "N"
                End Select
            Catch ex As Exception

            End Try
        Next
        'now invoice note
        For Each row As DataGridViewRow In Me.OfferteDataGridView.Rows
            Dim rowindex As Integer = row.Index
            Try

                ' Last pass, so an invoiced offer always shows ColorOffertInvoiced whatever its
                ' earlier colour was.
                Select Case row.Cells("InvoicedYN").Value
                    Case "Y"
                        Try

                            Me.OfferteDataGridView.Rows(rowindex).DefaultCellStyle.BackColor = My.Settings.ColorOffertInvoiced
                        Catch ex As Exception

                        End Try
                    Case "N"
                End Select
            Catch ex As Exception

            End Try
        Next
    End Sub

    Sub SaveDeliveryNotesDataGridViewChanges()
        Try

            ' EndEdit pushes the row still being edited into the dataset first; without it,
            ' UpdateAll would not include that pending edit.
            DeliveryNotesBindingSource.EndEdit()
            DeliveryNotesTableAdapterManager.UpdateAll(Me.DataSet_Business20XX_DeliveryNotes)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same commit-then-update sequence as for delivery notes, applied to the offer dataset; errors
    ''' are shown in a message box rather than thrown.
    ''' </summary>
    Sub SaveOfferteDataGridViewChanges()
        Try
            OfferteBindingSource.EndEdit()
            OfferteTableAdapterManager.UpdateAll(Me.DataSet_Business20XX_Offerte)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the column from CurrentCell rather than from e. Column 0 opens the row's PDF in
    ''' Acrobat Reader, built as settings folder, backslash, cell value and ".pdf"; for example,
    ''' folder C:\LS and value 1234 give C:\LS\1234.pdf. A missing file does nothing.
    ''' </summary>
    Private Sub DeliveryNotesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            Dim EntryColumn As Integer
            Dim Filename As String
            EntryColumn = Me.DeliveryNotesDataGridView.CurrentCell.ColumnIndex
            If EntryColumn = 0 Then 'user wants to see the delivery note
                Me.DeliveryNotesDataGridView.CurrentCell.Selected = False
                Filename = Me.DeliveryNotesDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn45").Value
                Dim CheckPDF As Boolean
                CheckPDF = File.Exists(My.Settings.PDFLieferscheinPath & "\" & Filename & ".pdf")
                If CheckPDF = True Then
                    Try
                        ' The full path is wrapped in quotes so that folders or names with spaces
                        ' reach the reader as one argument.
                        System.Diagnostics.Process.Start("AcroRd32.exe", """" & My.Settings.PDFLieferscheinPath & "\" & Filename & ".pdf" & """")
                    Catch ex As Exception

                    End Try
                End If
            ElseIf EntryColumn = 12 Then
                Me.DeliveryNotesDataGridView.CurrentCell.Selected = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Saves on every focus loss, so grid edits reach the database without a save button. A failed
    ''' save shows its own message box inside SaveDeliveryNotesDataGridViewChanges.
    ''' </summary>
    Private Sub DeliveryNotesDataGridView_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeliveryNotesDataGridView.LostFocus
        Try
            SaveDeliveryNotesDataGridViewChanges()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Marks the current delivery note fully billed. It stops early when the note is already "Y",
    ''' or when reading the current row throws, for example when no row is current.
    ''' </summary>
    Private Sub ButtonBilled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBilled.Click
        'check if already billed, then nothing to do
        Try
            If Me.DeliveryNotesDataGridView.CurrentRow.Cells("ColumnInvoiced").Value = "Y" Then
                MessageBox.Show(rm.GetString("String109"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            Me.DeliveryNotesDataGridView.CurrentRow.Cells("ColumnInvoiced").Value = "Y"
            ' The date is stored as a short date string, so its format follows the current
            ' culture.
            Me.DeliveryNotesDataGridView.CurrentRow.Cells("ColumnDateBilled").Value = Me.DateTimePickerBilled.Value.ToShortDateString
            Dim Username As String = My.User.Name.ToString
            Me.DeliveryNotesDataGridView.CurrentRow.Cells("InvoicedByCompUser").Value = Username
            Me.DeliveryNotesDataGridView.Refresh()
        Catch ex As Exception

            ' An error while writing the cells is shown, but the handler still goes on to recolour
            ' and save.
            MsgBox(ex.Message)

        End Try
        Try
            ' Recolours before the save, so the grid shows the new status even if the save later
            ' fails.
            RefreshColorstatusLS()
        Catch ex As Exception

        End Try

        Try
            ' Save errors are shown here and end the handler. The confirmation at the end is only
            ' shown when this save succeeded.
            Me.DeliveryNotesBindingSource.EndEdit()
            DeliveryNotesTableAdapterManager.UpdateAll(Me.DataSet_Business20XX_DeliveryNotes)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Try
            Me.DeliveryNotesDataGridView.Invalidate()
            Me.DeliveryNotesDataGridView.Refresh()
        Catch ex As Exception

        End Try
        ' Clearing the selection lets the new row colour show instead of the selection highlight.
        Me.DeliveryNotesDataGridView.ClearSelection()
        Try
            MessageBox.Show(rm.GetString("String94"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Marks the current note as partly billed ("T"). There is no already-billed check, so a "Y"
    ''' note can be set back to "T". Errors while writing the cells are swallowed silently, and the
    ''' save still runs.
    ''' </summary>
    Private Sub ButtonPartly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPartly.Click
        Try
            Me.DeliveryNotesDataGridView.CurrentRow.Cells("ColumnInvoiced").Value = "T"
            Me.DeliveryNotesDataGridView.CurrentRow.Cells("ColumnDateBilled").Value = Me.DateTimePickerBilled.Value.ToShortDateString
            Dim Username As String = My.User.Name.ToString
            Me.DeliveryNotesDataGridView.CurrentRow.Cells("InvoicedByCompUser").Value = Username
            Me.DeliveryNotesDataGridView.Refresh()
        Catch ex As Exception

        End Try

        Try
            RefreshColorstatusLS()
        Catch ex As Exception

        End Try

        Try
            Me.DeliveryNotesBindingSource.EndEdit()
            DeliveryNotesTableAdapterManager.UpdateAll(Me.DataSet_Business20XX_DeliveryNotes)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            Me.DeliveryNotesDataGridView.Invalidate()
            Me.DeliveryNotesDataGridView.Refresh()
        Catch ex As Exception

        End Try

        Me.DeliveryNotesDataGridView.ClearSelection()
        Try
            MessageBox.Show(rm.GetString("String95"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the current note to "N" and sets the billed date and billing user to DBNull, so no
    ''' stale date or user stays on an unbilled note.
    ''' </summary>
    Private Sub ButtonNotBilled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNotBilled.Click
        Try

            Me.DeliveryNotesDataGridView.CurrentRow.Cells("ColumnInvoiced").Value = "N"
            Me.DeliveryNotesDataGridView.CurrentRow.Cells("ColumnDateBilled").Value = System.DBNull.Value
            Me.DeliveryNotesDataGridView.CurrentRow.Cells("InvoicedByCompUser").Value = System.DBNull.Value
            Me.DeliveryNotesDataGridView.Refresh()
        Catch ex As Exception

        End Try

        Try
            RefreshColorstatusLS()
        Catch ex As Exception

        End Try

        Try
            Me.DeliveryNotesBindingSource.EndEdit()
            ' Same save rule as the other status buttons: a failure shows the message and skips
            ' the refresh and the confirmation.
            DeliveryNotesTableAdapterManager.UpdateAll(Me.DataSet_Business20XX_DeliveryNotes)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            Me.DeliveryNotesDataGridView.Invalidate()
            Me.DeliveryNotesDataGridView.Refresh()
        Catch ex As Exception

        End Try

        Me.DeliveryNotesDataGridView.ClearSelection()
        Try
            MessageBox.Show(rm.GetString("String93"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Column 8 acts as the memo trigger: non-empty text opens the memo window, and empty text
    ''' disposes an open one. Because And evaluates both sides, Value.ToString runs even outside
    ''' column 8, and a Nothing value throws into the empty catch.
    ''' </summary>
    Private Sub DeliveryNotesDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DeliveryNotesDataGridView.CellClick

        ' The flag is set on every cell click, before any column check.
        Me.showitems = True 'in future we want to show memo
        Try
            If Me.DeliveryNotesDataGridView.CurrentCell.ColumnIndex = 8 And Me.DeliveryNotesDataGridView.CurrentCell.Value.ToString <> "" Then
                ShowMemoText()

            End If
        Catch ex As Exception

        End Try
        Try
            If Me.DeliveryNotesDataGridView.CurrentCell.ColumnIndex = 8 And Me.DeliveryNotesDataGridView.CurrentCell.Value.ToString = "" Then
                If DialogLSMemo.Visible = True Then
                    DialogLSMemo.Dispose()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the memo text from column 17 before any Try, so a failing read goes to the caller,
    ''' where CellClick catches it. The existing dialog is closed and disposed before Show, so an
    ''' earlier memo window does not stay open next to the new one. Text and title are set after
    ''' Show, and the title is the String91 resource, three spaces and the trimmed value of column
    ''' 0.
    ''' </summary>
    Private Sub ShowMemoText()
        Dim OrderText As String = String.Empty
        OrderText = Me.DeliveryNotesDataGridView.CurrentRow.Cells(17).Value.ToString
        Try
            DialogLSMemo.Close()
            DialogLSMemo.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogLSMemo.Show()

        Catch ex As Exception

        End Try
        Try
            DialogLSMemo.RichTextBox1.Text = OrderText
            DialogLSMemo.Text = rm.GetString("String91") & "   " & Me.DeliveryNotesDataGridView.CurrentRow.Cells(0).Value.ToString.Trim
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same close, dispose, show and fill sequence for offers, taking the memo from column 21 and
    ''' the title suffix from column 0 of the offer grid.
    ''' </summary>
    Private Sub ShowOffertMemoText()
        Dim OrderText As String = String.Empty
        OrderText = Me.OfferteDataGridView.CurrentRow.Cells(21).Value.ToString
        Try
            DialogOffertMemo.Close()
            DialogOffertMemo.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogOffertMemo.Show()

        Catch ex As Exception

        End Try
        Try
            DialogOffertMemo.RichTextBox1.Text = OrderText
            DialogOffertMemo.Text = rm.GetString("String91") & "   " & Me.OfferteDataGridView.CurrentRow.Cells(0).Value.ToString.Trim
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same sequence for invoices, taking the memo from column 16 and using String64 as the title
    ''' prefix with the trimmed value of column 0 appended.
    ''' </summary>
    Private Sub ShowInvoiceMemoText()
        Dim OrderText As String = String.Empty
        OrderText = Me.InvoicesDataGridView.CurrentRow.Cells(16).Value.ToString
        Try
            DialogInvoiceMemo.Close()
            DialogInvoiceMemo.Dispose()
        Catch ex As Exception

        End Try
        Try
            DialogInvoiceMemo.Show()

        Catch ex As Exception

        End Try
        Try
            DialogInvoiceMemo.RichTextBox1.Text = OrderText
            DialogInvoiceMemo.Text = rm.GetString("String64") & "   " & Me.InvoicesDataGridView.CurrentRow.Cells(0).Value.ToString.Trim
        Catch ex As Exception

        End Try


    End Sub
#End Region


End Class
