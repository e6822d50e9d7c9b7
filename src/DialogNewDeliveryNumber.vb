' Dialog that shows the current delivery note number and lets the user open a new delivery note
' with the next number (Yes) or the previous one (No). Most of the state lives on FORM_MAIN. On
' load, the dialog claims the writer slot if it is empty; otherwise it tells the user who holds it
' and closes. Both buttons update FORM_MAIN's number, date and status label, then open
' FormWriteDeliveryNote modally. Closing releases the slot only when this computer's user is the
' recorded writer.
Imports System.Resources
Imports System.Reflection
Imports System.Globalization

Public Class DialogNewDeliveryNumber

    ''' <summary>
    ''' Looks up the localized message texts by key, such as String50 and String85.
    ''' </summary>
    Dim rm As New ResourceManager("MyBusiness.WinFormStrings", Assembly.GetExecutingAssembly)

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub


    Private Sub DialogNewDeliveryNumber_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim strThisUser As Object = FORM_MAIN.ComputerUser
        ' The comparison is late-bound because strThisUser is an Object. A dialog that closed
        ' because another user holds the slot therefore leaves that user's claim in place.
        If strThisUser = FORM_MAIN.CurrentLieferscheinWriter Then
            FORM_MAIN.LieferscheinFreigeben()
        End If
    End Sub

    Private Sub DialogNewDeliveryNumber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim vLocation = New System.Drawing.Point(0, 0)
            ' A location of (0,0) is taken to mean the form was never positioned, so it is
            ' centered instead.
            If Me.Location = vLocation Then
                Me.CenterToScreen()
            End If
        Catch ex As Exception
        End Try
        TextBoxPreviousNumber.Text = (FORM_MAIN.getDeliveryNoteNumber).Trim()
        Dim strCurrentLSWriter As String = FORM_MAIN.CurrentLieferscheinWriter
        ' An empty writer means nobody holds the slot, so this user claims it. Any other value
        ' means someone else does, so the dialog informs and closes.
        Select Case strCurrentLSWriter
            Case String.Empty
                FORM_MAIN.DeliveryNoteInProgress()
            Case Is <> String.Empty
                MessageBox.Show(rm.GetString("String50") + " " & FORM_MAIN.Lieferscheinschreiber & " " & rm.GetString("String83"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
        End Select
    End Sub

    Private Sub ButtonYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonYes.Click
        Me.Cursor = Cursors.WaitCursor
        FORM_MAIN.NextLieferscheinNumber()
        FORM_MAIN.prmLieferscheinNumber = FORM_MAIN.getDeliveryNoteNumber()
        FORM_MAIN.StatusLabelInvoiceNumber.Text = FORM_MAIN.prmLieferscheinNumber
        FORM_MAIN.StatusLabelInvoiceNumber.Visible = True
        Try
            ' Turning the value into a short date string and parsing it back drops the time of
            ' day. If parsing fails, the previous value is kept.
            FORM_MAIN.prmLieferscheinDate = CDate(DateTimePickerDate.Value.ToShortDateString)
        Catch ex As Exception
        End Try
        Try
            FORM_MAIN.strLieferscheinTransDate = getDatStr(Convert.ToDateTime(DateTimePickerDate.Value.ToShortDateString))
        Catch ex As Exception
        End Try
        Try
            ' Disposing the default form instance means the next access to FormWriteDeliveryNote
            ' creates a fresh form.
            FormWriteDeliveryNote.Dispose()
        Catch ex As Exception
        End Try
        Try
            FormWriteDeliveryNote.Text = FORM_MAIN.prmLieferscheinNumber
            FormWriteDeliveryNote.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Uses the en-US short date pattern M/d/yyyy whatever the current culture is, wrapped in hash
    ''' signs.
    ''' </summary>
    Private Function getDatStr(ByVal dat As Date) As String
        Return "#" + dat.ToString("d", New System.Globalization.CultureInfo("en-US")) + "#"
    End Function

    Private Sub ButtonNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNo.Click
        ' The default button is Button2 (No). Yes steps the number back and opens the note, No
        ' leaves this dialog open, and Cancel closes it.
        Select Case MessageBox.Show(rm.GetString("String85") + vbLf + rm.GetString("String86"), "BusinessManager", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            Case Windows.Forms.DialogResult.Yes
                Me.Cursor = Cursors.WaitCursor
                FORM_MAIN.PreviousLieferscheinNumber()
                FORM_MAIN.prmLieferscheinNumber = FORM_MAIN.getDeliveryNoteNumber()
                FORM_MAIN.StatusLabelInvoiceNumber.Text = FORM_MAIN.prmLieferscheinNumber
                FORM_MAIN.StatusLabelInvoiceNumber.Visible = True
                Try
                    FORM_MAIN.prmLieferscheinDate = CDate(DateTimePickerDate.Value.ToShortDateString)
                Catch ex As Exception
                End Try
                Try
                    FORM_MAIN.strLieferscheinTransDate = getDatStr(Convert.ToDateTime(DateTimePickerDate.Value.ToShortDateString))
                Catch ex As Exception
                End Try
                Try
                    FormWriteDeliveryNote.Dispose()
                Catch ex As Exception
                End Try
                Try
                    FormWriteDeliveryNote.Text = FORM_MAIN.prmLieferscheinNumber
                    FormWriteDeliveryNote.ShowDialog()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
                Me.Cursor = Cursors.Default
            Case Windows.Forms.DialogResult.No
            Case Windows.Forms.DialogResult.Cancel
                Me.Close()
        End Select
    End Sub

    Private Sub TextBoxPreviousNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPreviousNumber.KeyPress
        ' Marking every key as handled makes the text box read-only to typing.
        e.Handled = True
    End Sub
End Class
