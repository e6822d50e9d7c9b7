''' <summary>
''' Opened modal by FormWriteOffert to write the offer's memo, which OK hands on to
''' FormWriteOffert.OffertMemoText; opened modeless by DialogCustomers to show a stored memo, where OK
''' only closes.
''' </summary>
Public Class DialogOffertMemo

    Private Sub DialogOffertMemo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible And Me.Modal Then
            RichTextBox1.Text = FormWriteOffert.OffertMemoText
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If Me.Modal Then
            FormWriteOffert.OffertMemoText = RichTextBox1.Text
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
