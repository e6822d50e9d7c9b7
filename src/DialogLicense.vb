''' <summary>
''' Takes the company name and the product key as typed; ModuleLicense.EnterProductKey judges them
''' and closes this dialog when they are valid.
''' </summary>
Public Class DialogLicense

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            EnterProductKey()
        Catch ex As Exception
            ' A last part shorter than four characters cannot be read and is no valid key.
            NoValidKeyMessage()
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
