' Shows and edits the product-related settings in My.Settings. On load, the stored values are
' copied into three text boxes and several radio-button groups. Each radio button writes its own
' setting as soon as it is clicked. The text boxes are written back only when the form closes,
' however it is closed. Failures while reading or writing the text settings and the search-display
' choice are silently ignored.
Imports System.Windows.Forms

Public Class DialogProductsSettings

    ''' <summary>
    ''' This only sets the result and closes; the text values are saved in FormClosing, not here.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' This runs on every close, not just OK, so text edits are kept even when the dialog is
    ''' dismissed another way.
    ''' </summary>
    Private Sub DialogProductsSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            My.Settings.LabelUserText1 = TextBoxUserText.Text
            My.Settings.LabelUserText2 = TextBoxUserTextWarehouse.Text
            My.Settings.LabelUserDate = TextBoxUserDate.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DialogProductsSettings_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' A typed apostrophe is rejected: a localized message is shown, and setting Handled stops
        ' the character from being entered.
        If e.KeyChar = "'" Then
            MsgBox(FORM_MAIN.rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If
    End Sub

    Private Sub DialogProductsSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            TextBoxUserText.Text = My.Settings.LabelUserText1
            TextBoxUserTextWarehouse.Text = My.Settings.LabelUserText2
            TextBoxUserDate.Text = My.Settings.LabelUserDate
        Catch ex As Exception

        End Try

        Try
            If My.Settings.DisplayProductsSearchFirst = True Then
                Me.RadioButtonSearchList.Checked = True
                Me.RadioButtonArticle.Checked = False
            Else
                Me.RadioButtonSearchList.Checked = False
                Me.RadioButtonArticle.Checked = True
            End If
        Catch ex As Exception

        End Try

        ' Stored as the strings "1" to "3"; any other value, such as "" or "4", leaves all three
        ' buttons unchecked.
        Select Case My.Settings.ReduceStockWhen
            Case "1"
                RadioButton1.Checked = True
            Case "2"
                RadioButton2.Checked = True
            Case "3"
                RadioButton3.Checked = True
        End Select

        ' False selects RadioButton5 and True selects RadioButton4, matching what their Click
        ' handlers store.
        Select Case My.Settings.ReduceStockIndividually
            Case False
                RadioButton5.Checked = True
            Case True
                RadioButton4.Checked = True
            Case Else
                RadioButton4.Checked = True
        End Select

        ' Same string codes as above: "1" checks Saved, "2" Closed, "3" Nothing; anything else
        ' checks none.
        Select Case My.Settings.LSReduceStockWhen
            Case "1"
                RadioButtonLSSaved.Checked = True
            Case "2"
                RadioButtonLSClosed.Checked = True
            Case "3"
                RadioButtonLSNothing.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' These use Click rather than CheckedChanged, so setting Checked in Load does not write the
    ''' settings back.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        My.Settings.ReduceStockWhen = "1"
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        My.Settings.ReduceStockWhen = "2"
    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        My.Settings.ReduceStockWhen = "3"
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        My.Settings.ReduceStockIndividually = True
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        My.Settings.ReduceStockIndividually = False
    End Sub

    ''' <summary>
    ''' These codes must stay in step with the Select Case in Load.
    ''' </summary>
    Private Sub RadioButtonLSSaved_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSSaved.Click
        My.Settings.LSReduceStockWhen = "1"
    End Sub

    Private Sub RadioButtonLSClosed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSClosed.Click
        My.Settings.LSReduceStockWhen = "2"
    End Sub

    Private Sub RadioButtonLSNothing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSNothing.Click
        My.Settings.LSReduceStockWhen = "3"
    End Sub
End Class
