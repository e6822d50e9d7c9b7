''' <summary>
''' Edits the showcase appearance settings in My.Settings. Colour and font dialogs, numeric spinners
''' and a defaults button write each choice into the settings as soon as it is made, and mirror the
''' text colours and font onto TextBoxFont as a preview. Load fills that preview from the stored
''' settings and shows the speed spinner's millisecond value as seconds. Because values are written
''' at once, nothing here undoes them when the dialog closes; OK only sets the result and closes.
''' </summary>
Public Class DialogShowcaseSettings
    ''' <summary>
    ''' Resource lookup for localized text; String21 is appended after the seconds figure in
    ''' LabelSeconds.
    ''' </summary>
    Dim rm As New System.Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly)
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub ButtonBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackColor.Click
        If ColorDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Unlike the text colours, nothing on this form mirrors this colour, so only the
            ' setting changes.
            My.Settings.SCPictureBoxBackColor = ColorDialog1.Color
        End If
    End Sub
    Private Sub ButtonTextBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextBack.Click
        If ColorDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            My.Settings.SCTextBackColor = ColorDialog1.Color
            Me.TextBoxFont.BackColor = ColorDialog1.Color
        End If
    End Sub
    Private Sub ButtonTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextColor.Click
        If ColorDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            My.Settings.SCTextForeColor = ColorDialog1.Color
            Me.TextBoxFont.ForeColor = ColorDialog1.Color
        End If
    End Sub
    Private Sub ButtonFontDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFontDialog.Click
        ' Seeding the dialog with the stored font makes it open on the current choice, and
        ' cancelling leaves the setting untouched.
        FontDialog1.Font = My.Settings.SCTextFont
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            My.Settings.SCTextFont = FontDialog1.Font
            Me.TextBoxFont.Font = My.Settings.SCTextFont
        End If
    End Sub
    Private Sub NumericUpDownPadding_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownPadding.ValueChanged
        Try
            ' Padding(n) applies the same value to all four sides. Convert.ToInt32 rounds the
            ' Decimal to nearest with halves to even, so 14.5 gives 14. Any failure is swallowed
            ' and the old setting stays.
            My.Settings.LabelSCTextPadding = New System.Windows.Forms.Padding(Convert.ToInt32(Me.NumericUpDownPadding.Value))
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DialogShowcaseSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono the colour panels follow a newly chosen colour only through this.
        FollowSettings(Me)
        Try
            Me.TextBoxFont.Font = My.Settings.SCTextFont
            Me.TextBoxFont.BackColor = My.Settings.SCTextBackColor
            Me.TextBoxFont.ForeColor = My.Settings.SCTextForeColor
        Catch ex As Exception
        End Try
        Try
            ' Value is in milliseconds, so dividing by 1000 gives seconds: 2500 shows as 2.5 with
            ' the culture's decimal separator, followed by String21.
            Me.LabelSeconds.Text = Me.NumericUpDownSpeed.Value / 1000 & " " & rm.GetString("String21")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub NumericUpDownSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSpeed.ValueChanged
        Try
            ' Same conversion as on load, so the label tracks every change of the spinner.
            Me.LabelSeconds.Text = Me.NumericUpDownSpeed.Value / 1000 & " " & rm.GetString("String21")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ButtonStandard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStandard.Click
        Try
            ' Restores fixed defaults, updating the TextBoxFont preview alongside each text
            ' setting.
            My.Settings.SCPictureBoxBackColor = Color.Black
            My.Settings.SCTextBackColor = Color.SteelBlue
            Me.TextBoxFont.BackColor = Color.SteelBlue
            My.Settings.SCTextForeColor = Color.Lavender
            Me.TextBoxFont.ForeColor = Color.Lavender
            Dim myFont As New System.Drawing.Font("Microsoft Sans Serif", 14.25F, FontStyle.Bold)
            My.Settings.SCTextFont = myFont
            Me.TextBoxFont.Font = myFont
            ' Setting Value fires ValueChanged, which already refreshes the label; the next line
            ' repeats that. A value outside the control's Minimum to Maximum range throws, and the
            ' catch then skips every later default.
            Me.NumericUpDownSpeed.Value = 5000
            Me.LabelSeconds.Text = Me.NumericUpDownSpeed.Value / 1000 & " " & rm.GetString("String21")
            ' This also fires the padding handler, which writes the same Padding(15) that the next
            ' line stores.
            Me.NumericUpDownPadding.Value = 15
            My.Settings.LabelSCTextPadding = New System.Windows.Forms.Padding(15)
            Me.NumericUpDownDistance.Value = 50
            My.Settings.BottomDistance = 50
        Catch ex As Exception
        End Try
    End Sub
End Class
