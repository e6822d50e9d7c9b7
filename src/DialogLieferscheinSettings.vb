''' <summary>
''' The delivery-note number system, kept in the DelNoteCompany row of My.Settings.MyCompanyNo that
''' FORM_MAIN.NextLieferscheinNumber counts up and getDeliveryNoteNumber reads, with the document
''' word LSPrefixDE/EN; and the delivery-note display settings. OK saves, Cancel leaves all as it was.
''' </summary>
Public Class DialogLieferscheinSettings

    Private ReadOnly DelNoteCompanyTableAdapter As New DataSet_Store_DelNoteCompanyTableAdapters.DelNoteCompanyTableAdapter
    Private ReadOnly DelNoteCompanyData As New DataSet_Store_DelNoteCompany
    ''' <summary>
    ''' Stays Nothing until Load has found or added the row, so RefreshPreview does nothing while
    ''' InitializeComponent sets the controls.
    ''' </summary>
    Private row As DataSet_Store_DelNoteCompany.DelNoteCompanyRow

    Private Sub DialogLieferscheinSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DelNoteCompanyTableAdapter.Connection.ConnectionString = getConnStore()
        Try
            DelNoteCompanyTableAdapter.Fill(DelNoteCompanyData.DelNoteCompany)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        For Each r As DataSet_Store_DelNoteCompany.DelNoteCompanyRow In DelNoteCompanyData.DelNoteCompany.Rows
            If Not r.IsCompanyIDNull AndAlso r.CompanyID = My.Settings.MyCompanyNo Then row = r
        Next
        If row Is Nothing Then
            row = DelNoteCompanyData.DelNoteCompany.NewDelNoteCompanyRow()
            row.CompanyID = My.Settings.MyCompanyNo
            DelNoteCompanyData.DelNoteCompany.AddDelNoteCompanyRow(row)
        End If

        TextBoxWordDE.Text = My.Settings.LSPrefixDE
        TextBoxWordEN.Text = My.Settings.LSPrefixEN
        DNPrefixTextBox.Text = row("DNPrefix").ToString
        CheckBoxYear.Checked = row("DNYearYN").Equals(True)
        DND1TextBox.Text = row("DND1").ToString
        CheckBoxMonth.Checked = row("DNMonthYN").Equals(True)
        DND2TextBox.Text = row("DND2").ToString
        CheckBoxDay.Checked = row("DNDayYN").Equals(True)
        DND3TextBox.Text = row("DND3").ToString
        DNNumberTextBox.Text = row("DNNumber").ToString
        ' NextLieferscheinNumber takes 3 digits for a value outside 1 to 6.
        If Not row.IsDNDigitsNull AndAlso row.DNDigits >= 1 AndAlso row.DNDigits <= 6 Then
            DNDigitsNumericUpDown.Value = row.DNDigits
        End If
        RefreshPreview(Nothing, Nothing)

        CheckBoxAmounts.Checked = My.Settings.LSAmountsVisible
        CheckBoxWeight.Checked = My.Settings.LSWeightVisible
        CheckBoxCompUser.Checked = My.Settings.LSCompUserVisible
    End Sub

    Private Sub RefreshPreview(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            TextBoxWordDE.TextChanged, TextBoxWordEN.TextChanged, DNPrefixTextBox.TextChanged, _
            CheckBoxYear.CheckedChanged, DND1TextBox.TextChanged, CheckBoxMonth.CheckedChanged, _
            DND2TextBox.TextChanged, CheckBoxDay.CheckedChanged, DND3TextBox.TextChanged, _
            DNNumberTextBox.TextChanged, DNDigitsNumericUpDown.ValueChanged
        If row Is Nothing Then Exit Sub
        Dim word As String = ""
        Select Case My.Settings.Language
            Case "de", "de-DE"
                word = TextBoxWordDE.Text
            Case "en", "en-EN"
                word = TextBoxWordEN.Text
        End Select
        LabelPreview.Text = NumberPreview(word, DNPrefixTextBox.Text, CheckBoxYear.Checked, DND1TextBox.Text, _
            CheckBoxMonth.Checked, DND2TextBox.Text, CheckBoxDay.Checked, DND3TextBox.Text, _
            DNNumberTextBox.Text, CInt(DNDigitsNumericUpDown.Value))
    End Sub

    ''' <summary>
    ''' The number the next document gets, put together as FORM_MAIN.getDeliveryNoteNumber and
    ''' getOffertNumber do for today: word, a space, prefix, [year] separator 1, [month] separator 2,
    ''' [day] separator 3, then the last number plus one with leading zeros to the digits. Separators
    ''' stay when their date part is off; month and day have no leading zero. Empty when the last
    ''' number is no whole number, because the counter cannot go on from it.
    ''' </summary>
    Friend Shared Function NumberPreview(ByVal word As String, ByVal prefix As String, ByVal yearYN As Boolean, ByVal d1 As String, _
            ByVal monthYN As Boolean, ByVal d2 As String, ByVal dayYN As Boolean, ByVal d3 As String, _
            ByVal lastNumber As String, ByVal digits As Integer) As String
        Dim last As Integer
        If Not Integer.TryParse(If(lastNumber.Trim = "", "0", lastNumber.Trim), last) Then Return ""
        Dim number As String = prefix.Trim
        If yearYN Then number &= Today.Year.ToString
        number &= d1.Trim
        If monthYN Then number &= Today.Month.ToString
        number &= d2.Trim
        If dayYN Then number &= Today.Day.ToString
        number &= d3.Trim & Format(last + 1, New String("0"c, digits))
        Return word.Trim & " " & number
    End Function

    ''' <summary>
    ''' The counter is stored as the last number issued, with leading zeros to the digits, as
    ''' NextLieferscheinNumber writes it; an empty box counts as 0.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim last As Integer
        If Not Integer.TryParse(If(DNNumberTextBox.Text.Trim = "", "0", DNNumberTextBox.Text.Trim), last) OrElse last < 0 Then
            MessageBox.Show("The last number issued must be a whole number of 0 or more.", "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
            DNNumberTextBox.Focus()
            Exit Sub
        End If
        row.DNPrefix = DNPrefixTextBox.Text
        row.DNYearYN = CheckBoxYear.Checked
        row.DND1 = DND1TextBox.Text
        row.DNMonthYN = CheckBoxMonth.Checked
        row.DND2 = DND2TextBox.Text
        row.DNDayYN = CheckBoxDay.Checked
        row.DND3 = DND3TextBox.Text
        row.DNDigits = CShort(DNDigitsNumericUpDown.Value)
        row.DNNumber = Format(last, New String("0"c, row.DNDigits))
        Try
            DelNoteCompanyTableAdapter.Update(DelNoteCompanyData)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        My.Settings.LSPrefixDE = TextBoxWordDE.Text.Trim
        My.Settings.LSPrefixEN = TextBoxWordEN.Text.Trim
        My.Settings.LSAmountsVisible = CheckBoxAmounts.Checked
        My.Settings.LSWeightVisible = CheckBoxWeight.Checked
        My.Settings.LSCompUserVisible = CheckBoxCompUser.Checked
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
