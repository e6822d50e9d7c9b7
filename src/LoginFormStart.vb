Imports Microsoft.Win32

''' <summary>
''' Asks for the start-up password stored for this user under HKCU\Software\Pelnorix\SecurityBM,
''' in a value named My.User.Name and encrypted with ModuleLicense.Encrypt as the other values
''' there are. DialogResult is OK only when the typed password matches; FORM_MAIN then goes on,
''' else it closes.
''' </summary>
Public Class LoginFormStart

    Private Sub LoginFormStart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxUser.Text = My.User.Name
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim StoredPassword As String = ""
        Try
            Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Pelnorix\SecurityBM", False)
            StoredPassword = Decrypt(key.GetValue(My.User.Name))
        Catch ex As Exception
        End Try

        If StoredPassword <> "" And TextBoxPassword.Text = StoredPassword Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            MessageBox.Show("The password is not correct.", "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
