''' <summary>
''' The offer number system, kept in the OffertCompany row of My.Settings.MyCompanyNo that
''' FORM_MAIN.NextOffertNumber counts up and getOffertNumber reads, with the document word
''' OFPrefixDE/EN. OK saves, Cancel leaves all as it was.
''' </summary>
Public Class DialogOffertSettings

    Private ReadOnly OffertCompanyTableAdapter As New DataSet_Store_OffertCompanyTableAdapters.OffertCompanyTableAdapter
    Private ReadOnly OffertCompanyData As New DataSet_Store_OffertCompany
    ''' <summary>
    ''' Stays Nothing until Load has found or added the row, so RefreshPreview does nothing while
    ''' InitializeComponent sets the controls.
    ''' </summary>
    Private row As DataSet_Store_OffertCompany.OffertCompanyRow

    Private Sub DialogOffertSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OffertCompanyTableAdapter.Connection.ConnectionString = getConnStore()
        Try
            OffertCompanyTableAdapter.Fill(OffertCompanyData.OffertCompany)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        For Each r As DataSet_Store_OffertCompany.OffertCompanyRow In OffertCompanyData.OffertCompany.Rows
            If Not r.IsCompanyIDNull AndAlso r.CompanyID = My.Settings.MyCompanyNo Then row = r
        Next
        If row Is Nothing Then
            row = OffertCompanyData.OffertCompany.NewOffertCompanyRow()
            row.CompanyID = My.Settings.MyCompanyNo
            OffertCompanyData.OffertCompany.AddOffertCompanyRow(row)
        End If

        TextBoxWordDE.Text = My.Settings.OFPrefixDE
        TextBoxWordEN.Text = My.Settings.OFPrefixEN
        OFPrefixTextBox.Text = row("OFPrefix").ToString
        CheckBoxYear.Checked = row("OFYearYN").Equals(True)
        OFD1TextBox.Text = row("OFD1").ToString
        CheckBoxMonth.Checked = row("OFMonthYN").Equals(True)
        OFD2TextBox.Text = row("OFD2").ToString
        CheckBoxDay.Checked = row("OFDayYN").Equals(True)
        OFD3TextBox.Text = row("OFD3").ToString
        OFNumberTextBox.Text = row("OFNumber").ToString
        ' NextOffertNumber takes 3 digits for a value outside 1 to 6.
        If Not row.IsOFDigitsNull AndAlso row.OFDigits >= 1 AndAlso row.OFDigits <= 6 Then
            OFDigitsNumericUpDown.Value = row.OFDigits
        End If
        RefreshPreview(Nothing, Nothing)
    End Sub

    Private Sub RefreshPreview(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            TextBoxWordDE.TextChanged, TextBoxWordEN.TextChanged, OFPrefixTextBox.TextChanged, _
            CheckBoxYear.CheckedChanged, OFD1TextBox.TextChanged, CheckBoxMonth.CheckedChanged, _
            OFD2TextBox.TextChanged, CheckBoxDay.CheckedChanged, OFD3TextBox.TextChanged, _
            OFNumberTextBox.TextChanged, OFDigitsNumericUpDown.ValueChanged
        If row Is Nothing Then Exit Sub
        Dim word As String = ""
        Select Case My.Settings.Language
            Case "de", "de-DE"
                word = TextBoxWordDE.Text
            Case "en", "en-EN"
                word = TextBoxWordEN.Text
        End Select
        LabelPreview.Text = DialogLieferscheinSettings.NumberPreview(word, OFPrefixTextBox.Text, CheckBoxYear.Checked, _
            OFD1TextBox.Text, CheckBoxMonth.Checked, OFD2TextBox.Text, CheckBoxDay.Checked, OFD3TextBox.Text, _
            OFNumberTextBox.Text, CInt(OFDigitsNumericUpDown.Value))
    End Sub

    ''' <summary>
    ''' The counter is stored as the last number issued, with leading zeros to the digits, as
    ''' NextOffertNumber writes it; an empty box counts as 0.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim last As Integer
        If Not Integer.TryParse(If(OFNumberTextBox.Text.Trim = "", "0", OFNumberTextBox.Text.Trim), last) OrElse last < 0 Then
            MessageBox.Show("The last number issued must be a whole number of 0 or more.", "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
            OFNumberTextBox.Focus()
            Exit Sub
        End If
        row.OFPrefix = OFPrefixTextBox.Text
        row.OFYearYN = CheckBoxYear.Checked
        row.OFD1 = OFD1TextBox.Text
        row.OFMonthYN = CheckBoxMonth.Checked
        row.OFD2 = OFD2TextBox.Text
        row.OFDayYN = CheckBoxDay.Checked
        row.OFD3 = OFD3TextBox.Text
        row.OFDigits = CShort(OFDigitsNumericUpDown.Value)
        row.OFNumber = Format(last, New String("0"c, row.OFDigits))
        Try
            OffertCompanyTableAdapter.Update(OffertCompanyData)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        My.Settings.OFPrefixDE = TextBoxWordDE.Text.Trim
        My.Settings.OFPrefixEN = TextBoxWordEN.Text.Trim
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
