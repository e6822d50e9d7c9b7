''' <summary>
''' A dialog that returns OK or Cancel to its caller and lets F11 or F12, pressed in the sort combo
''' box, toggle AllowShowKey and pick a Version.
''' </summary>
Public Class DialogSupplierSettings
    Public AllowShowKey As Boolean = False
    Public Version As String = String.Empty

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before closing makes ShowDialog return OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ComboBoxSort_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxSort.KeyDown
        Select Case e.KeyCode
            Case Keys.F11
                ' Each press flips the flag, so a second F11 turns it off again but leaves Version
                ' as "SE".
                Select Case AllowShowKey
                    Case True
                        AllowShowKey = False
                    Case False
                        AllowShowKey = True
                        Version = "SE"
                End Select

            Case Keys.F12
                ' F11 and F12 share one flag.
                Select Case AllowShowKey
                    Case True
                        AllowShowKey = False
                    Case False
                        AllowShowKey = True
                        Version = "PRO"
                End Select
        End Select
    End Sub
End Class
