' Backs the invoice form's text, payment and stock controls. Check boxes switch each optional text
' block's group box and grid together, and the add and delete buttons edit a text table through
' its binding source and write it at once through the matching table adapter manager.
' FillListBoxPayment puts a fixed cash entry at index 0 ahead of the stored payment methods, and
' the payment, deadline and pay-days handlers use that index to switch the due-date controls.
' LagerstandVerringern walks the invoice detail rows, lowers each product's stock through
' OleDbConnectionProducts, and calls SetStockReducedInAllOffertDetails to mark the offer
' positions.
Imports Microsoft.Reporting.WinForms
Imports System.Globalization

Partial Public Class FormWriteInvoice
    Inherits System.Windows.Forms.Form

#Region "CheckBox Changedt"

    ''' <summary>
    ''' The checked state is copied to the group box and the grid, so the block's controls are
    ''' either all usable or all hidden.
    ''' </summary>
    Private Sub CheckBoxText1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxText1.CheckedChanged
        Select Case CheckBoxText1.Checked
            Case False
                GroupBox1.Enabled = False
                Bodytext1DataGridView1.Visible = False
            Case True
                GroupBox1.Enabled = True
                Bodytext1DataGridView1.Visible = True
        End Select
    End Sub

    Private Sub CheckBoxText2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxText2.CheckedChanged
        Select Case CheckBoxText2.Checked
            Case False
                GroupBox2.Enabled = False
                Bodytext2DataGridView.Visible = False
            Case True
                GroupBox2.Enabled = True
                Bodytext2DataGridView.Visible = True
        End Select
    End Sub

    Private Sub CheckBoxText3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxText3.CheckedChanged
        Select Case CheckBoxText3.Checked
            Case False
                GroupBox3.Enabled = False
                Bodytext3DataGridView.Visible = False
            Case True
                GroupBox3.Enabled = True
                Bodytext3DataGridView.Visible = True
        End Select
    End Sub

    Private Sub CheckBoxText4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxText4.CheckedChanged
        Select Case CheckBoxText4.Checked
            Case False
                GroupBox4.Enabled = False
                Bodytext4DataGridView.Visible = False
            Case True
                GroupBox4.Enabled = True
                Bodytext4DataGridView.Visible = True
        End Select
    End Sub

#End Region

#Region "Add/Delete Buttons"

    ''' <summary>
    ''' AddNew sits in its own Try with an empty Catch, so the save below still runs when no row
    ''' could be added.
    ''' </summary>
    Private Sub ButtonAdd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd3.Click
        Try
            Bodytext3BindingSource.AddNew()
        Catch ex As Exception
        End Try

        Try
            ' Validate and EndEdit commit any pending cell edit and the new row to the DataTable
            ' before UpdateAll writes the DataSet's changes to the database.
            Me.Validate()
            Bodytext3BindingSource.EndEdit()
            Me.TableAdapterManager2.UpdateAll(Me.StoreDataSetStandardText)
            ' Refilled, so that the new row has the number the database gave it: with the one the
            ' DataSet made up, the text typed into it later was never saved.
            Me.Bodytext3TableAdapter.Fill(Me.StoreDataSetStandardText.Bodytext3)
            ' MoveLast makes the last row of the refilled table current so the user can start
            ' typing into it.
            Bodytext3BindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonAdd4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd4.Click
        Try
            Bodytext4BindingSource.AddNew()
        Catch ex As Exception
        End Try

        Try
            Me.Validate()
            Bodytext4BindingSource.EndEdit()
            Me.TableAdapterManager2.UpdateAll(Me.StoreDataSetStandardText)
            ' Refilled, so that the new row has the number the database gave it: with the one the
            ' DataSet made up, the text typed into it later was never saved.
            Me.Bodytext4TableAdapter.Fill(Me.StoreDataSetStandardText.Bodytext4)
            Bodytext4BindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On an empty list RemoveCurrent throws and the error is ignored. The save below then has no
    ''' deleted row to write.
    ''' </summary>
    Private Sub ButtonDelete3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete3.Click
        Try
            Bodytext3BindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try

        Try
            Me.Validate()
            Bodytext3BindingSource.EndEdit()
            ' UpdateAll sends the row marked deleted by RemoveCurrent to the database, so the
            ' delete is permanent as soon as the button is pressed.
            Me.TableAdapterManager2.UpdateAll(Me.StoreDataSetStandardText)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonDelete4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete4.Click
        Try
            Bodytext4BindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try

        Try
            Me.Validate()
            Bodytext4BindingSource.EndEdit()
            Me.TableAdapterManager2.UpdateAll(Me.StoreDataSetStandardText)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same add, save, refill and move-last steps as ButtonAdd3_Click, but uses the
    ''' introduction table and TableAdapterManager3.
    ''' </summary>
    Private Sub ButtonAddIntro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddIntro.Click
        Try
            IntroductionBindingSource.AddNew()
        Catch ex As Exception
        End Try

        Try
            Me.Validate()
            IntroductionBindingSource.EndEdit()
            Me.TableAdapterManager3.UpdateAll(Me.StoreDataSetIntroduction)
            ' Refilled, so that the new row has the number the database gave it: with the one the
            ' DataSet made up, the text typed into it later was never saved.
            Me.IntroductionTableAdapter.Fill(Me.StoreDataSetIntroduction.Introduction)
            IntroductionBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonDeleteIntro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteIntro.Click
        Try
            IntroductionBindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try

        Try
            Me.Validate()
            IntroductionBindingSource.EndEdit()
            Me.TableAdapterManager3.UpdateAll(Me.StoreDataSetIntroduction)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps for the extra text table, which is written through
    ''' TableAdapterManager4.
    ''' </summary>
    Private Sub ButtonAddExtra1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddExtra1.Click
        Try
            Extratext1BindingSource.AddNew()
        Catch ex As Exception
        End Try

        Try
            Me.Validate()
            Extratext1BindingSource.EndEdit()
            Me.TableAdapterManager4.UpdateAll(Me.StoreDataSetExtratext)
            ' Refilled, so that the new row has the number the database gave it: with the one the
            ' DataSet made up, the text typed into it later was never saved.
            Me.Extratext1TableAdapter.Fill(Me.StoreDataSetExtratext.Extratext1)
            Extratext1BindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonDeleteExtra1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteExtra1.Click
        Try
            Extratext1BindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try

        Try
            Me.Validate()
            Extratext1BindingSource.EndEdit()
            Me.TableAdapterManager4.UpdateAll(Me.StoreDataSetExtratext)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Sonstiges"

    Private Sub CheckBoxTotalAmount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTotalAmount.CheckedChanged
        Select Case CheckBoxTotalAmount.Checked
            Case False
                GroupBoxTotal.Enabled = False
                Extratext1DataGridView.Visible = False
            Case True
                GroupBoxTotal.Enabled = True
                Extratext1DataGridView.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Index 0 is the cash entry that FillListBoxPayment always adds first, so cash needs no pay
    ''' days or reminder. Any other index, including -1 when nothing is selected, enables them.
    ''' </summary>
    Private Sub ListBoxPayment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxPayment.SelectedIndexChanged
        Select Case ListBoxPayment.SelectedIndex
            Case 0
                PayDaysNumericUpDown.Enabled = False
                LabelPayable.Enabled = False
                LabelDaysPayable.Enabled = False
                GroupBoxReminder.Visible = False
            Case Else
                PayDaysNumericUpDown.Enabled = True
                LabelPayable.Enabled = True
                LabelDaysPayable.Enabled = True
                GroupBoxReminder.Visible = True
        End Select
    End Sub

    Private Sub ButtonInvoicePreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonInvoicePreview.Click

        ' The order matters: FinalGutschriftCheck runs first, then the wait cursor and status text
        ' are shown, and customer details are set before the preview is built. Any error from
        ' ShowInvoicePreview is ignored here.
        FinalGutschriftCheck()
        Me.Cursor = Cursors.WaitCursor
        FORM_MAIN.StatusLabelWait.Text = rm.GetString("String20")
        FORM_MAIN.StatusLabelWait.Visible = True
        SetCustomerDetails()
        Try
            ShowInvoicePreview()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The cash entry at index 0 uses the language setting, and any language other than German gets
    ''' the English text. The remaining entries follow the PayMethods row order.
    ''' </summary>
    Private Sub FillListBoxPayment()
        Dim dtPayMethods As DataTable = Me.StoreDataSetPayMethods.PayMethods
        Dim PaymentMethod As String = ""

        ListBoxPayment.Items.Clear()
        Select Case My.Settings.Language
            Case "en"
                ListBoxPayment.Items.Add("CASH PAYMENT")
            Case "de"
                ListBoxPayment.Items.Add("BARZAHLUNG")
            Case Else
                ListBoxPayment.Items.Add("CASH PAYMENT")
        End Select
        For Each dtrowPay As DataRow In dtPayMethods.Rows
            PaymentMethod = dtrowPay("MethodL1").ToString
            ' A null MethodL1 also gives an empty string through ToString, so rows without a name
            ' are skipped. This means list positions after 0 do not have to line up with row
            ' positions.
            If Not PaymentMethod = "" Then ListBoxPayment.Items.Add(PaymentMethod)
        Next
    End Sub

    ''' <summary>
    ''' A fixed deadline replaces the payment method choice, so the list is put into a no-selection
    ''' mode while the pay-days and deadline controls are enabled.
    ''' </summary>
    Private Sub CheckBoxDeadline_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDeadline.Click
        ListBoxPayment.SelectionMode = SelectionMode.None
        PayDaysEnable()
        TextBoxDeadline.Enabled = True
        LabelDueDate.Enabled = True
        LabelDeadline.Enabled = True
    End Sub

    ''' <summary>
    ''' Clicking the list ends deadline mode by clearing the check box and restoring single
    ''' selection. The index then decides the pay-days controls: -1 (no selection) and 0 (cash)
    ''' disable them, and every index from 1 up enables them.
    ''' </summary>
    Private Sub ListBoxPayment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxPayment.Click
        CheckBoxDeadline.Checked = False
        TextBoxDeadline.Enabled = False
        LabelDueDate.Enabled = False
        LabelDeadline.Enabled = False
        ListBoxPayment.SelectionMode = SelectionMode.One
        Select Case ListBoxPayment.SelectedIndex
            Case -1
                PayDayDisable()

            Case 0
                PayDayDisable()

            Case 1
                PayDaysEnable()

            Case Is > 1
                PayDaysEnable()

            Case Else
                PayDaysEnable()
        End Select
    End Sub

    Private Sub PayDayDisable()
        PayDaysNumericUpDown.Enabled = False
        LabelPayable.Enabled = False
        LabelDaysPayable.Enabled = False
    End Sub

    Private Sub PayDaysEnable()
        PayDaysNumericUpDown.Enabled = True
        LabelPayable.Enabled = True
        LabelDaysPayable.Enabled = True
    End Sub

    Private Sub PayDaysNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayDaysNumericUpDown.ValueChanged
        Dim PayDays As Integer
        Try
            ' Convert.ToInt32 rounds the decimal value to a whole number of days.
            PayDays = Convert.ToInt32(PayDaysNumericUpDown.Value)
            ' The due date is the invoice date plus the chosen days, stored and shown as a short
            ' date string in the current culture. For example, 14 days after an invoice dated the
            ' 10th of a month gives the 24th. Any failure leaves the previous due date in place.
            FORM_MAIN.prmDueDate = FORM_MAIN.prmInvoiceDate.AddDays(PayDays).ToShortDateString
            LabelDueDate.Text = FORM_MAIN.prmDueDate
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Marking every key press as handled stops typed characters from reaching the box, so it
        ' cannot be edited from the keyboard.
        e.Handled = True
    End Sub

#End Region

#Region "Lagerstand verringern"

    ''' <summary>
    ''' Reduces stock for each invoice line that carries a product number. Lines with an empty
    ''' ProductNo are left untouched. Each product is read and updated separately, with the
    ''' connection opened and closed for each line.
    ''' </summary>
    Public Sub LagerstandVerringern()
        Dim ProduktNo As String = ""
        Dim Anzahl As String = ""
        Dim Anzahl_DB As Double = 0
        Dim ProduktNo_DB As Integer = 0
        Dim Bezeichnung As String = ""
        Dim StockReduced As Boolean = False
        Dim StockReducedDate As Date
        Dim StockReducedString As String = String.Empty
        Dim buttonNo As MessageBoxDefaultButton

        Dim dttable As DataTable = Me.StoreDataSetInvoiceDetails.Tables("InvoiceDetails")
        For Each rowCurRow As DataRow In dttable.Rows
            ProduktNo = ""
            Anzahl = ""
            Bezeichnung = ""
            If Not rowCurRow("ProductNo").ToString = "" Then
                ProduktNo = rowCurRow("ProductNo").ToString
                Anzahl = rowCurRow("Quantity").ToString
                Bezeichnung = rowCurRow("Description").ToString

                ' CInt and CDbl are outside any Try, so a product number or quantity that cannot
                ' be converted ends the whole loop with an exception passed to the caller. CDbl
                ' reads the quantity in the current culture.
                ProduktNo_DB = CInt(ProduktNo)
                Anzahl_DB = CDbl(Anzahl)
                Try
                    ' StockReduced and StockReducedDate are not reset for each row, so when the
                    ' conversion fails (for example on a null field) they keep the value from the
                    ' previous row.
                    StockReduced = CBool(rowCurRow("StockReduced"))
                Catch ex As Exception

                End Try
                Try
                    StockReducedDate = CDate(rowCurRow("StockReducedDate"))
                Catch ex As Exception

                End Try
                Try
                    ' These cases choose the prompt text and its default button. A line whose
                    ' stock was not yet reduced defaults to the first button (Yes). A line already
                    ' reduced names the earlier date and defaults to No, so pressing Enter will
                    ' not reduce the stock twice.
                    Select Case StockReduced
                        Case False 'false
                            StockReducedString = rm.GetString("String115")
                            buttonNo = MessageBoxDefaultButton.Button1
                        Case Else 'true
                            Try
                                StockReducedString = rm.GetString("String113") & " " & StockReducedDate & " " & rm.GetString("String114")
                            Catch ex As Exception
                            End Try
                            buttonNo = MessageBoxDefaultButton.Button2
                    End Select
                Catch ex As Exception
                End Try

                ' The connection string is set again for each line, because the Finally below
                ' closes the connection at the end of every line.
                OleDbConnectionProducts.ConnectionString = getConnStore()
                Dim boolDisplayWarehous As Boolean = False
                Dim AnzahlInStock As Double = 0.0
                Dim Mindestbestand As Double = 0.0
                Dim InStock As Double = 0.0

                Try
                    If OleDbConnectionProducts.State = ConnectionState.Closed Then OleDbConnectionProducts.Open()
                    Dim SQL As String = "SELECT DisplayWarehouse FROM Products WHERE [No] = " & ProduktNo_DB
                    OleDbCommandProducts.CommandText = SQL
                    Try
                        ' The scalar is converted to Boolean without a check. An unknown product
                        ' returns Nothing, which becomes False, and a null or failing value is
                        ' caught and also becomes False. Either way, the line is skipped without
                        ' any stock change.
                        boolDisplayWarehous = OleDbCommandProducts.ExecuteScalar
                    Catch ex As Exception
                        boolDisplayWarehous = False
                    End Try
                    If Not boolDisplayWarehous Then
                        AnzahlInStock = 0.0
                    Else
                        'aktuellen Lagerbestand auslesen
                        Select Case boolDisplayWarehous
                            Case True
                                Try
                                    Dim sqlGetAmount As String = "SELECT Stock FROM Products WHERE [No] = " & ProduktNo_DB
                                    OleDbCommandProducts.CommandText = sqlGetAmount
                                    ' A failed or null read of Stock or StockMin counts as 0.
                                    AnzahlInStock = OleDbCommandProducts.ExecuteScalar
                                Catch ex As Exception
                                    AnzahlInStock = 0.0
                                End Try
                                Try
                                    Dim sqlGetMinAmount As String = "SELECT StockMin FROM Products WHERE [No] = " & ProduktNo_DB
                                    OleDbCommandProducts.CommandText = sqlGetMinAmount
                                    Mindestbestand = OleDbCommandProducts.ExecuteScalar
                                Catch ex As Exception
                                    Mindestbestand = 0.0
                                End Try

                                Try
                                    'lagerbestand verringern
                                    InStock = AnzahlInStock - Anzahl_DB
                                    ' Stock never goes below zero. For example, a stock of 5 minus
                                    ' a quantity of 8 gives -3, which is stored as 0.
                                    If InStock <= 0.0 Then InStock = 0.0
                                Catch ex As Exception
                                    InStock = 0.0
                                End Try

                                ' getBetragStr takes a Decimal, so InStock is converted and then
                                ' written with two decimals and a point separator. For example,
                                ' 2.5 becomes "2.50", which works as an SQL number literal
                                ' whatever the user's culture.
                                Dim TransStock As String = getBetragStr(InStock)

                                ' When ReduceStockIndividually is False, stock is lowered without
                                ' asking. When it is True, each line first shows a Yes/No prompt.
                                Select Case My.Settings.ReduceStockIndividually
                                    Case False
                                        Try
                                            Dim sqlUpdateStock As String = "UPDATE Products SET Stock = " & TransStock & " WHERE [No] = " & ProduktNo_DB
                                            OleDbCommandProducts.CommandText = sqlUpdateStock
                                            OleDbCommandProducts.ExecuteNonQuery()

                                        Catch ex As Exception
                                        End Try
                                        Try
                                            'in allen Angebotsposition Produkte Lagerbestand Verrungert Kennzeichnen
                                            SetStockReducedInAllOffertDetails(ProduktNo_DB, FORM_MAIN.OffertVerrOffertID)
                                        Catch ex As Exception

                                        End Try

                                        'überprüfen ob unterhalb oder gleich Mindestbestand damit eine Meldung
                                        Select Case InStock
                                            ' The cases are checked in this order, so a value
                                            ' equal to the minimum gives the first message even
                                            ' when it is 0. With a minimum of 3, a stock of 3
                                            ' matches the first case, 0 the second and 2 the
                                            ' third, while 4 shows no message.
                                            Case Is = Mindestbestand
                                                MessageBox.Show(FORM_MAIN.rm.GetString("String60") & " " & ProduktNo_DB & " - " & Bezeichnung & ": " & vbLf & vbLf & FORM_MAIN.rm.GetString("String61"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                            Case Is <= 0.0
                                                MessageBox.Show(FORM_MAIN.rm.GetString("String60") & " " & ProduktNo_DB & " - " & Bezeichnung & ": " & vbLf & vbLf & FORM_MAIN.rm.GetString("String59"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                            Case Is < Mindestbestand
                                                MessageBox.Show(FORM_MAIN.rm.GetString("String60") & " " & ProduktNo_DB & " - " & Bezeichnung & ": " & vbLf & vbLf & FORM_MAIN.rm.GetString("String58"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                        End Select

                                    Case True
                                        ' The prompt combines the product, the reduced or
                                        ' already-reduced text from above, and the question.
                                        ' buttonNo sets which answer Enter selects.
                                        Select Case MessageBox.Show(rm.GetString("String60") & " " & ProduktNo_DB & " - " & Bezeichnung & ": " & vbLf & vbLf & StockReducedString & vbLf & vbLf & rm.GetString("String62"), "BusinessManager", MessageBoxButtons.YesNo, MessageBoxIcon.Question, buttonNo)
                                            Case Global.System.Windows.Forms.DialogResult.Yes
                                                Try
                                                    Dim sqlUpdateStock As String = "UPDATE Products SET Stock = " & TransStock & " WHERE [No] = " & ProduktNo_DB
                                                    OleDbCommandProducts.CommandText = sqlUpdateStock
                                                    OleDbCommandProducts.ExecuteNonQuery()

                                                Catch ex As Exception
                                                End Try
                                                Try
                                                    'in allen Angebotsposition Produkte Lagerbestand Verrungert Kennzeichnen
                                                    SetStockReducedInAllOffertDetails(ProduktNo_DB, FORM_MAIN.OffertVerrOffertID)
                                                Catch ex As Exception

                                                End Try

                                                'überprüfen ob unterhalb oder gleich Mindestbestand damit eine Meldung
                                                Select Case InStock
                                                    Case Is = Mindestbestand
                                                        MessageBox.Show(FORM_MAIN.rm.GetString("String60") & " " & ProduktNo_DB & " - " & Bezeichnung & ": " & vbLf & vbLf & FORM_MAIN.rm.GetString("String61"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                    Case Is <= 0.0
                                                        MessageBox.Show(FORM_MAIN.rm.GetString("String60") & " " & ProduktNo_DB & " - " & Bezeichnung & ": " & vbLf & vbLf & FORM_MAIN.rm.GetString("String59"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                                    Case Is < Mindestbestand
                                                        MessageBox.Show(FORM_MAIN.rm.GetString("String60") & " " & ProduktNo_DB & " - " & Bezeichnung & ": " & vbLf & vbLf & FORM_MAIN.rm.GetString("String58"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                End Select

                                            Case Global.System.Windows.Forms.DialogResult.No
                                                ' Continue For skips the update, the offer marking
                                                ' and the stock messages for this line. The Finally
                                                ' still runs and closes the connection.
                                                Continue For
                                        End Select
                                End Select
                        End Select
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    OleDbConnectionProducts.Close()
                End Try
            End If
        Next
        Try
            ' The connection is closed once more after the loop, which also covers an empty table
            ' where the loop body never ran.
            OleDbConnectionProducts.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Marks every offer position for the given product and offer ID as invoiced and stock-reduced,
    ''' with today's date. The offer ID is passed as an OLE DB positional parameter, and a Nothing
    ''' ID is sent as an empty string.
    ''' </summary>
    Private Sub SetStockReducedInAllOffertDetails(ByVal intProductNo As Integer, ByVal PDFOffertID As String)
        Try
            Dim SQLString As String
            Try
                OleDbConnectionBusiness.ConnectionString = getConnInvoices()
                If OleDbConnectionBusiness.State = ConnectionState.Closed Then OleDbConnectionBusiness.Open()
                Try
                    ' Today's date goes through a short date string and back to Date when it is
                    ' passed to getDatStr. getDatStr then gives an Access date literal that does
                    ' not depend on the culture.
                    Dim strDatum As String = getDatStr(Today.ToShortDateString)
                    SQLString = "UPDATE AllOffertDetails SET Invoiced = TRUE, StockReduced = TRUE, StockReducedDate = " & strDatum & " WHERE (PDFOffertID = ?) AND (ProductNo = " & intProductNo & ")"
                    OleDbCommandBusiness.CommandText = SQLString
                    ' Parameters are cleared before the command is built and again after it runs,
                    ' so the shared OleDbCommandBusiness does not carry a stale "?" value into its
                    ' next use.
                    OleDbCommandBusiness.Parameters.Clear()
                    OleDbCommandBusiness.Parameters.AddWithValue("PDFOffertID", If(PDFOffertID, String.Empty))
                    Try
                        OleDbCommandBusiness.ExecuteNonQuery()
                    Finally
                        OleDbCommandBusiness.Parameters.Clear()
                    End Try
                Catch ex As Exception
                    ' Errors from the update are shown with a "1 " prefix. Errors from setting or
                    ' opening the connection are ignored, and the Finally closes the connection in
                    ' both cases.
                    MsgBox("1 " & ex.Message)
                End Try

            Catch ex As Exception

            End Try
        Finally
            OleDbConnectionBusiness.Close()
        End Try
    End Sub

    Private Function getDatStr(ByVal dat As Date) As String
        ' Formats the date as US month/day/year between hash signs, the form Access SQL reads as a
        ' date literal whatever the local culture is.
        Return "#" & dat.ToString("d", New System.Globalization.CultureInfo("en-US")) & "#"
    End Function

    Public Function getBetragStr(ByVal Betrag As Decimal) As String
        ' "F2" with en-US always gives two decimals and a point separator. For example, 1234.5
        ' becomes "1234.50", with no thousands separator, so the result can be placed directly
        ' into SQL.
        Return Betrag.ToString("F2", New CultureInfo("en-US"))
    End Function
#End Region

End Class
