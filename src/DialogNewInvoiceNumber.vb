' Lets the user start a new invoice, either under the next invoice number or by reusing the
' previous one, and opens FormWriteInvoice modally for it. The Load handler claims a lock through
' FORM_MAIN.InvoiceInProgress when CurrentInvoiceWriter is empty, or closes the dialog when
' someone else holds it. FormClosed releases the lock only when the local computer user is the
' recorded writer. Both confirm buttons push the number and the chosen date into FORM_MAIN fields
' before showing the invoice form, and FormClosing resets the GutschriftSchreiben setting.
Imports System.Resources
Imports System.Globalization

Public Class DialogNewInvoiceNumber

    ''' <summary>
    ''' Looks up every caption and message by key from the WinFormStrings resources embedded in this
    ''' assembly.
    ''' </summary>
    Private rm As System.Resources.ResourceManager = New System.Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly())
    Private Sub DialogNewInvoiceNumber_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed

        ' The same compare also runs after Load closes the dialog because another user holds the
        ' lock, so that user's claim is left in place.
        Dim comuser = FORM_MAIN.ComputerUser
        If comuser = FORM_MAIN.CurrentInvoiceWriter Then
            FORM_MAIN.InvoiceFreigeben()
        End If


    End Sub

    Private Sub DialogNewInvoiceNumber_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Resets the setting on every close so the next use of this dialog starts in normal mode,
        ' not credit-note mode.
        My.Settings.GutschriftSchreiben = False
    End Sub
    Private Sub DialogNewInvoiceNumber_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            Dim p As New Point(0, 0)
            ' A location still at the origin is treated as unpositioned, and the dialog is
            ' centered instead.
            If Me.Location = p Then
                Me.CenterToScreen()
            End If
        Catch ex As Exception

        End Try

        TextBoxPreviousNumber.Text = FORM_MAIN.getInvoiceNumber.Trim()

        ' CheckedChanged ignores changes while the form is not yet visible, so Load applies the
        ' captions for an already checked box itself.
        Dim writeGs = CheckBoxGutschrift.Checked
        If writeGs Then
            Me.Text = rm.GetString("String98")
            ButtonYes.Text = rm.GetString("String98")
            GroupBox1.Text = rm.GetString("String98")
        End If

        Dim rSchr = FORM_MAIN.CurrentInvoiceWriter
        ' An empty writer means no one holds the lock. Any other value stops the dialog here, and
        ' the message names FORM_MAIN.Rechnungsschreiber.
        If rSchr = String.Empty Then
            FORM_MAIN.InvoiceInProgress()
        ElseIf rSchr <> String.Empty Then
            MessageBox.Show(rm.GetString("String50") + " " + FORM_MAIN.Rechnungsschreiber + " " + rm.GetString("String51"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If

        If FORM_MAIN.LieferscheinVerrechnen = True Then
            CheckBoxGutschrift.Enabled = False
        End If
    End Sub


    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click

        Me.Close()
    End Sub


    Private Sub ButtonYes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonYes.Click

        Me.Cursor = Cursors.WaitCursor
        ' The number is advanced first and then read back, so the status label and the invoice
        ' form's title show the new value, not the old one.
        FORM_MAIN.NextInvoiceNumber()

        FORM_MAIN.prmInvoiceNumber = FORM_MAIN.getInvoiceNumber()
        TextBoxPreviousNumber.Text = FORM_MAIN.prmInvoiceNumber
        FORM_MAIN.StatusLabelInvoiceNumber.Text = FORM_MAIN.prmInvoiceNumber
        FORM_MAIN.StatusLabelInvoiceNumber.Visible = True

        Try
            ' Each assignment is wrapped separately, so a failed date conversion leaves that field
            ' unchanged and does not stop the invoice form from opening.
            FORM_MAIN.prmInvoiceDate = DateTimePickerDate.Value.ToShortDateString
        Catch ex As Exception

        End Try

        Try
            ' Converting the picker's value to a short date string and back drops the time of day.
            ' Parsing uses the current culture, which matches the culture that formatted the
            ' string.
            FORM_MAIN.strTransDate = getDatStr(Convert.ToDateTime(DateTimePickerDate.Value.ToShortDateString))
        Catch ex As Exception

        End Try

        Try
            ' FormWriteInvoice is used through its default instance, so disposing it here makes
            ' the next access create a fresh form without values left from an earlier invoice.
            FormWriteInvoice.Dispose()
        Catch ex As Exception

        End Try

        Try
            FormWriteInvoice.Text = FORM_MAIN.prmInvoiceNumber
            FormWriteInvoice.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default


    End Sub



    Private Sub ButtonNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonNo.Click


        ' The branch uses the saved setting rather than the checkbox, and it only changes which
        ' pair of confirmation strings is shown. Both branches then run the same steps.
        Dim writeGs = My.Settings.GutschriftSchreiben
        If writeGs = False Then
            ' The default button is No, so pressing Enter leaves the dialog open and changes
            ' nothing. Cancel closes the dialog and Yes steps back to the previous number.
            Select Case MessageBox.Show(rm.GetString("String30") + vbLf + rm.GetString("String31"), "BusinessManager", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                Case Windows.Forms.DialogResult.Yes
                    Me.Cursor = Cursors.WaitCursor
                    ' Stepping back and reading the number again means the invoice form reuses the
                    ' previous number instead of taking a new one.
                    FORM_MAIN.PreviousInvoiceNumber()
                    FORM_MAIN.prmInvoiceNumber = FORM_MAIN.getInvoiceNumber()
                    FORM_MAIN.StatusLabelInvoiceNumber.Text = FORM_MAIN.prmInvoiceNumber
                    FORM_MAIN.StatusLabelInvoiceNumber.Visible = True
                    Try
                        FORM_MAIN.prmInvoiceDate = DateTimePickerDate.Value.ToShortDateString
                    Catch ex As Exception
                    End Try
                    Try
                        FORM_MAIN.strTransDate = getDatStr(Convert.ToDateTime(DateTimePickerDate.Value.ToShortDateString))
                    Catch ex As Exception
                    End Try
                    Try
                        FormWriteInvoice.Dispose()
                    Catch ex As Exception
                    End Try
                    Try
                        FormWriteInvoice.Text = FORM_MAIN.prmInvoiceNumber
                        FormWriteInvoice.ShowDialog()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                    Me.Cursor = Cursors.Default
                Case Windows.Forms.DialogResult.No
                    Exit Sub  'siehe Bezweiflung - Antwort Ende!
                Case Windows.Forms.DialogResult.Cancel
                    Me.Close()
            End Select

        ElseIf writeGs = True Then
            ' This branch differs from the one above only in its message keys. A change to the
            ' steps under Yes has to be made in both places.
            Select Case MessageBox.Show(rm.GetString("String103") + vbLf + rm.GetString("String104"), "BusinessManager", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                Case Windows.Forms.DialogResult.Yes
                    Me.Cursor = Cursors.WaitCursor
                    FORM_MAIN.PreviousInvoiceNumber()
                    FORM_MAIN.prmInvoiceNumber = FORM_MAIN.getInvoiceNumber()
                    FORM_MAIN.StatusLabelInvoiceNumber.Text = FORM_MAIN.prmInvoiceNumber
                    FORM_MAIN.StatusLabelInvoiceNumber.Visible = True
                    Try
                        FORM_MAIN.prmInvoiceDate = DateTimePickerDate.Value.ToShortDateString
                    Catch ex As Exception
                    End Try
                    Try
                        FORM_MAIN.strTransDate = getDatStr(Convert.ToDateTime(DateTimePickerDate.Value.ToShortDateString))
                    Catch ex As Exception
                    End Try
                    Try
                        FormWriteInvoice.Dispose()
                    Catch ex As Exception
                    End Try
                    Try
                        FormWriteInvoice.Text = FORM_MAIN.prmInvoiceNumber
                        FormWriteInvoice.ShowDialog()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                    Me.Cursor = Cursors.Default
                Case Windows.Forms.DialogResult.No
                    Exit Sub  'siehe Bezweiflung - Antwort Ende!
                Case Windows.Forms.DialogResult.Cancel
                    Me.Close()
            End Select

        End If


    End Sub

    Private Sub TextBoxPreviousNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPreviousNumber.KeyPress
        ' Swallowing every key press keeps the previous number from being edited by typing, while
        ' it can still be selected and copied.
        e.Handled = True
    End Sub
    '======================================================================================
    'String für Datum in TEMP-Datenbank
    '======================================================================================

    Private Function getDatStr(ByVal dat As DateTime) As String
        ' The en-US short date is wrapped in hash marks to form a date literal. For the fifth of
        ' March the result is #3/5/ followed by the four-digit year and a closing #, whatever the
        ' user's culture.
        Return "#" + dat.ToString("d", New CultureInfo("en-US")) + "#"
    End Function

    Private Sub CheckBoxGutschrift_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxGutschrift.CheckedChanged
        ' Captions follow the checkbox only once the form is shown. Unchecking it switches to the
        ' separate String99 and String100 keys for the normal invoice.
        If Visible = True Then
            If CheckBoxGutschrift.Checked = True Then

                Me.Text = rm.GetString("String98")
                ButtonYes.Text = rm.GetString("String98")
                GroupBox1.Text = rm.GetString("String98")
            Else
                Me.Text = rm.GetString("String99")
                ButtonYes.Text = rm.GetString("String100")
                GroupBox1.Text = rm.GetString("String99")
            End If

        End If

    End Sub

End Class
