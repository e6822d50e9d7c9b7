' Runs a dialog that opens the offer editor under a neighbouring offer number and guards it with a
' single offer-writer reservation kept in FORM_MAIN. On load it shows the current number
' read-only. If FORM_MAIN.CurrentOffertWriter is empty it calls OffertInProgress; otherwise it
' shows a message naming Offertschreiber and closes. Yes calls NextOffertNumber, and No, after a
' confirmation, calls PreviousOffertNumber. Both then copy the number and the picked date into
' FORM_MAIN and open FormWriteOffert modally. On close, OffertFreigeben runs only when
' ComputerUser equals CurrentOffertWriter.
Imports System.Resources
Imports System.Globalization

Public Class DialogNewOffertNumber
    ''' <summary>
    ''' Supplies the localized message texts from MyBusiness.WinFormStrings in the running assembly.
    ''' </summary>
    Dim rm As New ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly())

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles ButtonCancel.Click

        Me.Close()
    End Sub

    Private Sub ButtonYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles ButtonYes.Click

        Me.Cursor = Cursors.WaitCursor
        ' The number is read back through getOffertNumber after the step instead of being computed
        ' here, so the status label and the editor title show the same value.
        FORM_MAIN.NextOffertNumber()

        FORM_MAIN.prmOffertNumber = FORM_MAIN.getOffertNumber()
        FORM_MAIN.StatusLabelInvoiceNumber.Text = FORM_MAIN.prmOffertNumber
        FORM_MAIN.StatusLabelInvoiceNumber.Visible = True
        Try
            FORM_MAIN.prmOffertDate = DateTimePickerDate.Value.ToShortDateString
        Catch ex As Exception

        End Try

        Try
            ' Converting through the short date string drops the time of day before getDatStr
            ' formats the date.
            FORM_MAIN.strOffertTransDate = Me.getDatStr(Convert.ToDateTime(DateTimePickerDate.Value.ToShortDateString))
        Catch ex As Exception

        End Try


        Try
            ' Disposing first makes ShowDialog open a fresh editor. Exceptions here are swallowed;
            ' those from ShowDialog are shown.
            FormWriteOffert.Dispose()
        Catch ex As Exception

        End Try

        Try
            FormWriteOffert.Text = FORM_MAIN.prmOffertNumber
            ' ShowDialog blocks until the editor closes, so the wait cursor stays on the dialog
            ' for the whole editing session.
            FormWriteOffert.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DialogNewOffertNumber_FormClosed(ByVal sender As System.Object, _
     ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Dim OffertUser As Object
        OffertUser = FORM_MAIN.ComputerUser()
        ' OffertUser is an Object, so this comparison is late-bound. The reservation is released
        ' only when this user holds it, which leaves another user's reservation intact after a
        ' refused load.
        If OffertUser = FORM_MAIN.CurrentOffertWriter() Then
            FORM_MAIN.OffertFreigeben()
        End If

    End Sub

    Private Sub DialogNewOffertNumber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles Me.Load

        Try
            Dim DialogLocation As New System.Drawing.Point(0, 0)
            ' Centers only when nothing has moved the dialog from the origin before it loads.
            If Me.Location = DialogLocation Then
                Me.CenterToScreen()
            End If
        Catch ex As Exception

        End Try

        Me.TextBoxPreviousNumber.Text = FORM_MAIN.getOffertNumber().Trim
        Dim strResult As String = FORM_MAIN.CurrentOffertWriter()
        ' An empty writer means nobody holds the reservation, so this dialog takes it. Any other
        ' value shows the message and closes the dialog.
        Select Case strResult
            Case String.Empty   ' Der Angebotschreiber ist frei
                FORM_MAIN.OffertInProgress()

            Case Is <> String.Empty
                MessageBox.Show(rm.GetString("String50") & " " _
                 & FORM_MAIN.Offertschreiber & " " & rm.GetString("String124"), "BusinessManager", _
                  MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
        End Select
    End Sub
    Private Function getDatStr(ByVal dat As DateTime) As String
        'Datumsformat umwandeln - Das ist für die Access-Datenbank gedacht, weil dort
        'das US-Format erforderlich ist
        getDatStr = "#" & dat.ToString("d", New CultureInfo("en-US")) & "#"
        Return getDatStr
    End Function

    Private Sub ButtonNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles ButtonNo.Click

        ' The second button (No) is the default, so pressing Enter changes nothing and keeps the
        ' dialog open.
        Dim DialogResult As DialogResult = MessageBox.Show(rm.GetString("String125") & vbLf _
         & rm.GetString("String126"), "BusinessManager", _
          MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, _
           MessageBoxDefaultButton.Button2)
        Select Case DialogResult
            ' Yes repeats the ButtonYes sequence, but it steps the number back with
            ' PreviousOffertNumber.
            Case Windows.Forms.DialogResult.Yes
                Me.Cursor = Cursors.WaitCursor
                FORM_MAIN.PreviousOffertNumber()

                FORM_MAIN.prmOffertNumber = FORM_MAIN.getOffertNumber()
                FORM_MAIN.StatusLabelInvoiceNumber.Text = FORM_MAIN.prmOffertNumber
                FORM_MAIN.StatusLabelInvoiceNumber.Visible = True
                Try
                    FORM_MAIN.prmOffertDate = DateTimePickerDate.Value.ToShortDateString
                Catch ex As Exception

                End Try

                Try
                    FORM_MAIN.strOffertTransDate = Me.getDatStr(Convert.ToDateTime(DateTimePickerDate.Value.ToShortDateString))
                Catch ex As Exception

                End Try
                Try
                    FormWriteOffert.Dispose()
                Catch ex As Exception

                End Try
                Try
                    FormWriteOffert.Text = FORM_MAIN.prmOffertNumber
                    FormWriteOffert.ShowDialog()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
                Me.Cursor = Cursors.Default
            ' No leaves the dialog open with the number unchanged. Cancel closes it, which runs
            ' the release check in FormClosed.
            Case Windows.Forms.DialogResult.No
                Exit Sub
            Case Windows.Forms.DialogResult.Cancel
                Me.Close()
        End Select

    End Sub

    Private Sub TextBoxPreviousNumber_KeyPress(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPreviousNumber.KeyPress
        ' es soll verhindert werden, dass irgendwelche
        ' Zeichen hier eingegeben werden können
        e.Handled = True
    End Sub

End Class
