' Handles the price, tax and supplier inputs of the product dialog. Key filters limit amount boxes
' to digits, backspace, comma and period, and can swap the typed separator for the culture's one.
' CheckBoxEnterNet decides whether the gross or the net price is typed. Leaving that box, or
' changing the tax rate, runs CalcTaxFromGross or CalcTaxFromNet, which write the other price and
' the tax amount back as text. Validated handlers then reformat amounts to two decimals. Other
' handlers check the product number against the grid, check the rate against the VAT table, look
' up the supplier number by name through the shared OleDb connection and command, and move focus
' through the supplier fields on Enter; most steps catch and drop their own errors.
Imports System.Data.OleDb
Imports System.Resources

Partial Public Class DialogProducts
    Inherits System.Windows.Forms.Form

    '*************************************
    ' Numerische Eingabe überprüfen
    '
    Private Sub SalesPriceGrossTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SalesPriceGrossTextBox.KeyPress
        '*** Zulässige Eingabezeichen ***
        Dim KeyAscii As Integer = Convert.ToInt32(e.KeyChar)
        ' Digits pass because Keys.D0 to Keys.D9 have the values 48 to 57, the same as the
        ' characters 0 to 9; 8 is backspace, 44 a comma and 46 a period. Any other character is
        ' swallowed by setting Handled, so letters, minus signs and spaces never reach the box.
        Select Case KeyAscii
            ' Rückschritt (Backspace), Trennzeichen (comma), (period)
            Case 8, 44, 46
            Case Keys.D0 To Keys.D9 ' keine Handled aktion
            Case Else 'Andere Zeichen werden nicht zugelassen
                e.Handled = True
        End Select
        '*************************************

        Select Case My.Settings.ForceAmountSeparator
            Case False 'Eingegebener Betragsseparator wird ignoriert
            Case True 'Eingegebener Betragsseparator wird erzwungen
                Try
                    ' With forcing on, a typed period or comma is replaced by the culture's
                    ' decimal separator before the box receives it. For example, under a culture
                    ' that uses a comma, typing 12.5 shows 12,5, which later parses as twelve and
                    ' a half. A culture with any other separator leaves the character as typed.
                    Dim dt As String = My.Application.Culture.NumberFormat.NumberDecimalSeparator.ToString
                    If dt = "," Then
                        If e.KeyChar = "." Then
                            e.KeyChar = ","
                        End If
                    ElseIf dt = "." Then
                        If e.KeyChar = "," Then
                            e.KeyChar = "."
                        End If
                    End If
                Catch ex2 As Exception

                End Try
        End Select
    End Sub

    '*************************************
    ' Berechnung von Steuer und Nettobetrag aus dem eingegebenen Bruttobetrag
    ' Hinweis: Diese Routine ist dem LostFocus-Ereignis zugewiesen und
    '          fängt die Fehler ab, die durch CalcTaxFromGross() freigesetzt werden.
    Private Sub SalesPriceGrossTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesPriceGrossTextBox.LostFocus
        ' Only the box enabled in the current entry mode drives the calculation; CalcTaxFromGross
        ' fills the net and tax boxes from the gross text.
        If Not CheckBoxEnterNet.Checked Then
            Try
                CalcTaxFromGross()
            Catch ex As Exception

            End Try
        End If
    End Sub

    '*************************************
    ' Numerische Eingabe überprüfen
    '
    Private Sub SalesPriceNetTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SalesPriceNetTextBox.KeyPress
        '*** Zulässige Eingabezeichen ***
        Dim KeyAscii As Integer = Convert.ToInt32(e.KeyChar)
        ' Same character filter as the gross box: digits, backspace, comma and period only.
        Select Case KeyAscii
            ' Rückschritt (Backspace), Trennzeichen (comma), (period)
            Case 8, 44, 46
            Case Keys.D0 To Keys.D9 ' keine Handled aktion
            Case Else 'Andere Zeichen werden nicht zugelassen
                e.Handled = True
        End Select
        '*************************************

        Select Case My.Settings.ForceAmountSeparator
            Case False 'Eingegebener Betragsseparator wird ignoriert
            Case True 'Eingegebener Betragsseparator wird erzwungen
                Try
                    ' Same separator swap as the gross box, controlled by the ForceAmountSeparator
                    ' setting.
                    Dim dt As String = My.Application.Culture.NumberFormat.NumberDecimalSeparator.ToString
                    If dt = "," Then
                        If e.KeyChar = "." Then
                            e.KeyChar = ","
                        End If
                    ElseIf dt = "." Then
                        If e.KeyChar = "," Then
                            e.KeyChar = "."
                        End If
                    End If
                Catch ex2 As Exception

                End Try
        End Select
    End Sub

    ''' <summary>
    ''' In net entry mode, leaving the net box computes tax and gross from the net amount through
    ''' CalcTaxFromNet, and any error there is dropped.
    ''' </summary>
    Private Sub SalesPriceNetTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesPriceNetTextBox.LostFocus
        If CheckBoxEnterNet.Checked Then
            Try
                CalcTaxFromNet()
            Catch ex As Exception

            End Try
        End If
    End Sub

    '*************************************
    ' Besserer Format
    '
    Private Sub RefreshFormat()

        ' Each amount box is reformatted on its own with N2, which gives two decimals and culture
        ' group separators, so 1234.5 becomes 1,234.50 under an English culture. A box whose text
        ' does not convert, such as an empty one, keeps its text, and the next box is still
        ' processed.
        Try
            SalesPriceGrossTextBox.Text = CDbl(SalesPriceGrossTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try

        Try
            TaxAmountTextBox.Text = CDbl(TaxAmountTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try

        Try
            SalesPriceNetTextBox.Text = CDbl(SalesPriceNetTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try

        Try
            ' Purchase, minimum and maximum prices take no part in the tax calculation and are
            ' only reformatted.
            PurchasePriceTextBox.Text = CDbl(PurchasePriceTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try

        Try
            SalesPriceMinTextBox.Text = CDbl(SalesPriceMinTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try

        Try
            SalesPriceMaxTextBox.Text = CDbl(SalesPriceMaxTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try
    End Sub

    '*************************************
    ' Discount Enable/Disable
    '
    Private Sub DiscountYesNoCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountYesNoCheckBox.CheckedChanged
        ' The discount percent box is editable only while discounts are switched on; switching
        ' them off does not clear a value already typed.
        If DiscountYesNoCheckBox.Checked = True Then
            DiscountPercentTextBox.Enabled = True
        Else
            DiscountPercentTextBox.Enabled = False
        End If
    End Sub

    '*************************************
    ' Przycisk przegladajacy wartosc checkboxa  Gross/Net 
    '
    Private Sub CheckBoxEnter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEnterNet.CheckedChanged
        ' Exactly one of the two price boxes is enabled at a time, and the focus moves into it.
        ' The LostFocus handlers test the same checkbox, so only the box being typed in triggers a
        ' recalculation.
        If CheckBoxEnterNet.Checked = True Then
            SalesPriceGrossTextBox.Enabled = False
            SalesPriceNetTextBox.Enabled = True
            SalesPriceNetTextBox.Focus()
        Else
            SalesPriceGrossTextBox.Enabled = True
            SalesPriceNetTextBox.Enabled = False
            SalesPriceGrossTextBox.Focus()
        End If
    End Sub

    '*************************************
    ' Neueingabe der Produkt-Nummer
    '
    Private Sub NoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NoTextBox.Validating
        ' An empty number is not checked for duplicates and passes validation.
        If NoTextBox.Text.ToString = String.Empty Then Exit Sub

        ' The loop does not stop at a match, so every further row holding the same number is
        ' handled in turn.
        For Each r As DataGridViewRow In ProductsDataGridView.Rows
            Try
                ' Each grid row's number cell is compared as exact text with the typed number. The
                ' row being edited (the binding source's, since the grid's current row can be
                ' another one while the grid is not shown) is skipped so it never matches itself.
                ' A row with an empty number cell throws on ToString and is skipped by the catch.
                If NoTextBox.Text.ToString = r.Cells("ArticleNumber").Value.ToString _
                    And Not r.DataBoundItem Is ProductsBindingSource.Current Then
                    ' On a duplicate, a warning built from two resource strings is shown, the
                    ' number cell of the grid's current row is cleared, ShowMaxNumber is called,
                    ' and Cancel keeps the focus in the number box.
                    MessageBox.Show(FORM_MAIN.rm.GetString("String10") + vbLf + _
                        FORM_MAIN.rm.GetString("String11"), "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ProductsDataGridView.CurrentRow.Cells("ArticleNumber").Value = DBNull.Value
                    ShowMaxNumber()
                    e.Cancel = True
                End If
            Catch ex As Exception

            End Try
        Next
    End Sub

    '*************************************
    ' Berechnet die Mehrwertsteuer
    Private Sub CalcTaxFromGross()
        ' calcyes is always True and only serves as the Case label for net entry mode in the
        ' Select below.
        Dim calcyes As Boolean = True
        Try
            ' Because the gross text is converted first, an empty or non-numeric gross throws
            ' here, and the catch ends the routine with no box changed.
            Dim addieren As Double = CDbl(Format(CDbl(SalesPriceGrossTextBox.Text), "F2"))

            If SalesPriceGrossTextBox.Text <> "" Then
                ' The amount is rounded to two places through N2 text and parsed back, so tax is
                ' computed from the amount as displayed.
                addieren = CDbl(Format(CDbl(SalesPriceGrossTextBox.Text), "N2"))
            Else
                addieren = 0.0
            End If

            Dim tax As Double
            Dim taxrate As Decimal

            ' The combo text is converted straight to Decimal; a rate that is not a number throws
            ' and ends the routine through the catch before any box is written.
            If TaxRateComboBox.Text <> "" Then
                taxrate = TaxRateComboBox.Text
            Else
                taxrate = 0.0
            End If


            If TaxRateComboBox.Text.ToString <> "" Then

                ' Tax is taken out of a gross price that already contains it, as gross / (100 +
                ' rate) * rate. For gross 119 and rate 19 this is 119 / 119 * 19 = 19.00, leaving
                ' a net of 100.00.
                tax = addieren / (100 + taxrate) * taxrate

                TaxAmountTextBox.Text = Format(tax, "N2")
                ' Net is computed from the tax text already rounded to two places, so net and tax
                ' add up to the gross at two decimals.
                SalesPriceNetTextBox.Text = Format(CDbl(SalesPriceGrossTextBox.Text) - CDbl(TaxAmountTextBox.Text), "N2")
            Else
                ' With no rate, tax is zero and the price being typed is copied unchanged into the
                ' other price box.
                TaxAmountTextBox.Text = 0
                Select Case CheckBoxEnterNet.Checked
                    Case False
                        SalesPriceNetTextBox.Text = SalesPriceGrossTextBox.Text
                    ' Case calcyes matches True, which is net entry mode; here the net text is
                    ' copied into the gross box.
                    Case calcyes
                        SalesPriceGrossTextBox.Text = SalesPriceNetTextBox.Text
                End Select
            End If

        Catch ex As Exception

        End Try
    End Sub

    '*************************************
    ' Berechnet Brutto
    Private Sub CalcTaxFromNet()
        ' As in CalcTaxFromGross, calcyes is only the True label for the Select below.
        Dim calcyes As Boolean = True
        Try
            Dim addieren As Double

            ' An empty net counts as zero for the tax. The gross step further down converts the
            ' net text again and throws, so an empty net only sets the tax box to 0.00.
            If SalesPriceNetTextBox.Text <> "" Then
                addieren = CDbl(Format(CDbl(SalesPriceNetTextBox.Text), "N2"))
            Else
                addieren = 0.0
            End If

            Dim sa As Double
            Dim taxrate As Decimal

            If TaxRateComboBox.Text <> "" Then
                taxrate = TaxRateComboBox.Text
            Else
                taxrate = 0.0
            End If

            If TaxRateComboBox.Text.ToString <> "" Then

                ' Tax is added on top of the net price, as net / 100 * rate. For net 100 and rate
                ' 19 this is 19.00, giving a gross of 119.00; for net 50 and rate 7 it is 3.50,
                ' giving 53.50.
                sa = addieren / 100 * taxrate

                TaxAmountTextBox.Text = Format(sa, "N2")
                ' Gross is built from the rounded tax text, so gross minus tax matches the net at
                ' two decimals.
                SalesPriceGrossTextBox.Text = Format(CDbl(SalesPriceNetTextBox.Text) + CDbl(TaxAmountTextBox.Text), "N2")
            Else
                ' Without a rate, the same copy rules apply as in CalcTaxFromGross.
                TaxAmountTextBox.Text = 0
                Select Case CheckBoxEnterNet.Checked
                    Case False
                        SalesPriceNetTextBox.Text = SalesPriceGrossTextBox.Text
                    Case calcyes
                        SalesPriceGrossTextBox.Text = SalesPriceNetTextBox.Text
                End Select
            End If
        Catch ex As Exception

        End Try
    End Sub

    '*************************************
    ' Numerische Eingabe überprüfen
    '
    Private Sub TaxRateComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TaxRateComboBox.KeyPress
        '*** Zulässige Eingabezeichen ***
        Dim KeyAscii As Integer = Convert.ToInt32(e.KeyChar)
        ' The rate box uses the same filter and separator swap as the price boxes, so a fractional
        ' rate can be typed with either separator.
        Select Case KeyAscii
            ' Rückschritt (Backspace), Trennzeichen (comma), (period)
            Case 8, 44, 46
            Case Keys.D0 To Keys.D9 ' keine Handled aktion
            Case Else 'Andere Zeichen werden nicht zugelassen
                e.Handled = True
        End Select
        '*************************************
        Select Case My.Settings.ForceAmountSeparator
            Case False 'Eingegebener Betragsseparator wird ignoriert
            Case True 'Eingegebener Betragsseparator wird erzwungen
                Try
                    Dim dt As String = My.Application.Culture.NumberFormat.NumberDecimalSeparator.ToString
                    If dt = "," Then
                        If e.KeyChar = "." Then
                            e.KeyChar = ","
                        End If
                    ElseIf dt = "." Then
                        If e.KeyChar = "," Then
                            e.KeyChar = "."
                        End If
                    End If
                Catch ex2 As Exception

                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Checks on leaving that the typed rate appears in the VAT table. An empty rate, or one equal
    ''' to zero, is accepted without a lookup, while text that does not convert to a number is still
    ''' looked up. The match is a plain string comparison with each row's VATPercent text, so the
    ''' same number written differently, such as with extra decimals, is not found. When no row
    ''' matches, a resource message is shown and the focus is put back on the combo, and the typed
    ''' value is kept.
    ''' </summary>
    Private Sub TaxRateComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxRateComboBox.Leave
        Try
            Dim ST As String = TaxRateComboBox.Text.ToString
            Dim st1 As Boolean = False

            Try
                If ST = "" Then Exit Sub
            Catch ex As Exception

            End Try

            Try
                If CDbl(ST) = 0 Then Exit Sub
            Catch ex As Exception

            End Try

            ' The rows come from the VAT table of StoreDataSetVAT; if that table is empty, no rate
            ' other than an empty or zero one passes.
            Dim MWStDT As DataTable = Me.StoreDataSetVAT.Tables("VAT")

            For Each r As DataRow In MWStDT.Rows
                Try
                    If ST = r("VATPercent").ToString Then
                        st1 = True
                        Exit For
                    End If
                Catch ex As Exception

                End Try
            Next

            If st1 = False Then
                MessageBox.Show(rm.GetString("String23"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                TaxRateComboBox.Focus()
            End If

        Catch ex As Exception

        End Try
    End Sub

    '*************************************
    ' Ereignis für die Berechnung der Mehrwertsteuer bei Änderung des Steuersatzes
    Private Sub TaxRateComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxRateComboBox.TextChanged
        ' Every change of the rate text, including each keystroke, recalculates tax and the other
        ' price for the current entry mode. Both routines catch their own errors, so a text that
        ' does not convert leaves the boxes unchanged.
        If CheckBoxEnterNet.Checked = False Then
            CalcTaxFromGross()
        End If
        If CheckBoxEnterNet.Checked = True Then
            CalcTaxFromNet()
        End If

    End Sub

    '*************************************
    ' Numerische Eingabe überprüfen
    '
    Private Sub PurchasePriceTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PurchasePriceTextBox.KeyPress
        '*** Zulässige Eingabezeichen ***
        Dim KeyAscii As Integer = Convert.ToInt32(e.KeyChar)
        ' Same filter and separator swap as the price boxes.
        Select Case KeyAscii
            ' Rückschritt (Backspace), Trennzeichen (comma), (period)
            Case 8, 44, 46
            Case Keys.D0 To Keys.D9 ' keine Handled aktion
            Case Else 'Andere Zeichen werden nicht zugelassen
                e.Handled = True
        End Select
        '*************************************
        Select Case My.Settings.ForceAmountSeparator
            Case False 'Eingegebener Betragsseparator wird ignoriert
            Case True 'Eingegebener Betragsseparator wird erzwungen
                Try
                    Dim dt As String = My.Application.Culture.NumberFormat.NumberDecimalSeparator.ToString
                    If dt = "," Then
                        If e.KeyChar = "." Then
                            e.KeyChar = ","
                        End If
                    ElseIf dt = "." Then
                        If e.KeyChar = "," Then
                            e.KeyChar = "."
                        End If
                    End If
                Catch ex2 As Exception

                End Try
        End Select
    End Sub

    ''' <summary>
    ''' After validation, the purchase price is shown with two decimals and group separators; text
    ''' that does not convert is kept as typed.
    ''' </summary>
    Private Sub PurchasePriceTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles PurchasePriceTextBox.Validated
        Try
            PurchasePriceTextBox.Text = CDbl(PurchasePriceTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try
    End Sub

    '*************************************
    ' Numerische Eingabe überprüfen
    '
    Private Sub SalesPriceMinTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SalesPriceMinTextBox.KeyPress
        '*** Zulässige Eingabezeichen ***
        Dim KeyAscii As Integer = Convert.ToInt32(e.KeyChar)
        ' The minimum and maximum price boxes use the same key filter and separator swap as the
        ' other amounts.
        Select Case KeyAscii
            ' Rückschritt (Backspace), Trennzeichen (comma), (period)
            Case 8, 44, 46
            Case Keys.D0 To Keys.D9 ' keine Handled aktion
            Case Else 'Andere Zeichen werden nicht zugelassen
                e.Handled = True
        End Select
        '*************************************
        Select Case My.Settings.ForceAmountSeparator
            Case False 'Eingegebener Betragsseparator wird ignoriert
            Case True 'Eingegebener Betragsseparator wird erzwungen
                Try
                    Dim dt As String = My.Application.Culture.NumberFormat.NumberDecimalSeparator.ToString
                    If dt = "," Then
                        If e.KeyChar = "." Then
                            e.KeyChar = ","
                        End If
                    ElseIf dt = "." Then
                        If e.KeyChar = "," Then
                            e.KeyChar = "."
                        End If
                    End If
                Catch ex2 As Exception

                End Try
        End Select
    End Sub

    Private Sub SalesPriceMinTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesPriceMinTextBox.Validated
        Try
            SalesPriceMinTextBox.Text = CDbl(SalesPriceMinTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try
    End Sub

    '*************************************
    ' Numerische Eingabe überprüfen
    '
    Private Sub SalesPriceMaxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SalesPriceMaxTextBox.KeyPress
        '*** Zulässige Eingabezeichen ***
        Dim KeyAscii As Integer = Convert.ToInt32(e.KeyChar)
        ' Same filter as the minimum price box.
        Select Case KeyAscii
            ' Rückschritt (Backspace), Trennzeichen (comma), (period)
            Case 8, 44, 46
            Case Keys.D0 To Keys.D9 ' keine Handled aktion
            Case Else 'Andere Zeichen werden nicht zugelassen
                e.Handled = True
        End Select

        Select Case My.Settings.ForceAmountSeparator
            Case False 'Eingegebener Betragsseparator wird ignoriert
            Case True 'Eingegebener Betragsseparator wird erzwungen
                Try
                    Dim dt As String = My.Application.Culture.NumberFormat.NumberDecimalSeparator.ToString
                    If dt = "," Then
                        If e.KeyChar = "." Then
                            e.KeyChar = ","
                        End If
                    ElseIf dt = "." Then
                        If e.KeyChar = "," Then
                            e.KeyChar = "."
                        End If
                    End If
                Catch ex2 As Exception

                End Try
        End Select
    End Sub

    Private Sub SalesPriceMaxTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesPriceMaxTextBox.Validated
        Try
            SalesPriceMaxTextBox.Text = CDbl(SalesPriceMaxTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try
    End Sub

    '*********************************
    ' Passt Textboxen zu definiertem format an
    Private Sub SalesPriceGrossTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesPriceGrossTextBox.Validated
        ' Both prices are reformatted, since the calculation on LostFocus also wrote the other
        ' box. If the gross text does not convert, the net box is not reformatted either.
        Try
            SalesPriceGrossTextBox.Text = CDbl(SalesPriceGrossTextBox.Text).ToString("N2")
            SalesPriceNetTextBox.Text = CDbl(SalesPriceNetTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the gross box handler, reformatting both prices after the net box validates.
    ''' </summary>
    Private Sub SalesPriceNetTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesPriceNetTextBox.Validated
        Try
            SalesPriceGrossTextBox.Text = CDbl(SalesPriceGrossTextBox.Text).ToString("N2")
            SalesPriceNetTextBox.Text = CDbl(SalesPriceNetTextBox.Text).ToString("N2")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stock limits accept the same characters as amounts, comma and period included, but the
    ''' separator is never swapped here.
    ''' </summary>
    Private Sub StockMaxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StockMaxTextBox.KeyPress
        '*** Zulässige Eingabezeichen ***
        Dim KeyAscii As Integer = Convert.ToInt32(e.KeyChar)
        Select Case KeyAscii
            ' Rückschritt (Backspace), Trennzeichen (comma), (period)
            Case 8, 44, 46
            Case Keys.D0 To Keys.D9 ' keine Handled aktion
            Case Else 'Andere Zeichen werden nicht zugelassen
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Same filter as the maximum stock box.
    ''' </summary>
    Private Sub StockMinTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StockMinTextBox.KeyPress
        '*** Zulässige Eingabezeichen ***
        Dim KeyAscii As Integer = Convert.ToInt32(e.KeyChar)
        Select Case KeyAscii
            ' Rückschritt (Backspace), Trennzeichen (comma), (period)
            Case 8, 44, 46
            Case Keys.D0 To Keys.D9 ' keine Handled aktion
            Case Else 'Andere Zeichen werden nicht zugelassen
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Enter moves through the supplier fields in a ring: number, supplier's article number,
    ''' supplier name, website, e-mail and back to the number.
    ''' </summary>
    Private Sub SupplierNoTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SupplierNoTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SuppliersArticleNoTextBox.Focus()
        End If
    End Sub

    Private Sub SuppliersArticleNoTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SuppliersArticleNoTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SupplierNameComboBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it reacts only once attached with AddHandler; its Enter step
    ''' matches that of the supplier name combo.
    ''' </summary>
    Private Sub SupplierNameTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            WebsiteTextBox.Focus()
        End If
    End Sub

    Private Sub Link1TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles WebsiteTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            EMailTextBox.Focus()
        End If
    End Sub

    Private Sub EMailTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EMailTextBox.KeyDown
        ' Enter in the last supplier field goes back to the supplier number.
        If e.KeyCode = Keys.Enter Then
            SupplierNoTextBox.Focus()
        End If
    End Sub

    Private Sub EMailTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMailTextBox.LostFocus
        ' Surrounding blanks are removed when the focus leaves, before the address is used for the
        ' mail link.
        EMailTextBox.Text = EMailTextBox.Text.Trim
    End Sub

    Private Sub SupplierNameComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SupplierNameComboBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            WebsiteTextBox.Focus()
        End If
    End Sub

    Private Sub SupplierNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierNameComboBox.SelectedIndexChanged
        '*************************************
        ' Ein zugehörigen Supplier-Nummer im Feld einsetzen
        Try
            ' The two steps are guarded separately, so a failed supplier lookup still lets
            ' ShowWarehouseInfo run.
            InsertSupplierNumber()
        Catch ex As Exception

        End Try
        '*************************************
        Try
            ShowWarehouseInfo()
        Catch ex As Exception

        End Try
        '*************************************
    End Sub

    ''' <summary>
    ''' Looks up the supplier number for the name shown in the combo and writes it into the supplier
    ''' number box, or empties the box when nothing is found.
    ''' </summary>
    Private Sub InsertSupplierNumber()
        Dim st0 As String = SupplierNameComboBox.Text.ToString
        Dim SupplierNo As Integer = 0

        Try
            ' The shared connection is opened only if it is closed, but the Finally closes it in
            ' every case, even when it was already open on entry.
            If OleDbConnection1.State = ConnectionState.Closed Then OleDbConnection1.Open()
            Dim strsql As String = "SELECT SupplierNo FROM Supplier WHERE SupplierName = ?"
            OleDbCommand1.CommandText = strsql
            OleDbCommand1.Parameters.Clear()
            ' OleDb binds ? placeholders by position, so the parameter name does not matter; the
            ' supplier name is passed as a value, not pasted into the SQL text.
            OleDbCommand1.Parameters.AddWithValue("@SupplierName", st0)
            ' ExecuteScalar returns the first column of the first row. With no matching row it
            ' returns Nothing, which converts to 0, and a failing query leaves SupplierNo at 0.
            SupplierNo = OleDbCommand1.ExecuteScalar
        Catch ex As Exception

        Finally
            ' Clearing the parameters leaves the shared command empty for its next use.
            OleDbCommand1.Parameters.Clear()
            OleDbConnection1.Close()
        End Try

        ' A number of 0 is treated as not found, so the box is emptied.
        If SupplierNo <> 0 Then
            SupplierNoTextBox.Text = SupplierNo
        Else
            SupplierNoTextBox.Text = String.Empty
        End If
    End Sub

    Private Sub ArtOrServComboBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArtOrServComboBox.LostFocus
        '*************************************
        Dim HideW As Boolean = My.Settings.HideWHforServices
        ' With the HideWHforServices setting on, choosing the combo entry at index 2 unticks the
        ' warehouse display; other entries leave the checkbox as it is.
        If HideW = True AndAlso ArtOrServComboBox.SelectedIndex = 2 Then
            DisplayWarehouseCheckBox.Checked = False
        End If
    End Sub

    '*************************************
    ' Supplier direkt per e-mail kontaktieren
    '
    Private Sub LinkLabelSupplierEMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSupplierEMail.LinkClicked
        ' The trimmed address becomes a mailto link with a blank subject and an empty body, which
        ' Process.Start hands to the system's default mail handler. Any failure to start it is
        ' silently dropped.
        Dim SupplierEMail As String = EMailTextBox.Text.ToString.Trim
        Try
            Dim startmail As String = "mailto:" + SupplierEMail + "?subject= &Body="
            Process.Start(startmail)
        Catch ex As Exception

        End Try
    End Sub

End Class
