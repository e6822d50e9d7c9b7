''' <summary>
''' The address settings that the editors and their reports read. The check boxes show the
''' settings; OK writes them, Cancel leaves them as they were.
''' </summary>
Public Class DialogAddressSettings

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        CheckBoxFirstNameFirst.DataBindings("Checked").WriteValue()
        CheckBoxTitleAndName.DataBindings("Checked").WriteValue()
        CheckBoxShowShippingAddress.DataBindings("Checked").WriteValue()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
