' Manages the delivery-note form's body-text blocks, its item count and net total, the optional
' shipping address and keyboard navigation. Each delete button removes the current row from one
' body-text binding source and then saves the whole body-text DataSet through the shared
' TableAdapterManagerDelNoteBodyText. Each block's checkbox switches its group box and grid on or
' off together. ListChanged on DelNoteDetailsBindingSource keeps the item-count label and the
' gross-price display current, and CalcTotalPriceNet sums the detail table into the form-level
' TotalAmountNet. Enter moves focus around two closed loops of fields, one for customer data and
' one for shipping data, and an apostrophe typed into the tab control is refused.
Partial Public Class FormWriteDeliveryNote
    Inherits System.Windows.Forms.Form

#Region "Details / Positionen"
    ''' <summary>
    ''' Button 2 acts on DelNoteBodytext1BindingSource. RemoveCurrent throws when the list has no
    ''' current item, for example when it is empty. The empty Catch swallows that, so the save below
    ''' still runs and writes any other pending edits.
    ''' </summary>
    Private Sub ButtonDeleteText2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteText2.Click
        Try
            DelNoteBodytext1BindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try
        'Das Update auf die Datenbank
        Try
            ' Validate pushes the focused control's edit into its binding. EndEdit then commits
            ' the current row to the DataTable. Without both calls, an edit still in progress
            ' would not yet be a row change, and UpdateAll would not send it.
            Me.Validate()
            Me.DelNoteBodytext1BindingSource.EndEdit()
            ' UpdateAll writes every table of the body-text DataSet, so pending changes in the
            ' other blocks are saved here too; a failing save is reported and leaves the changes
            ' pending.
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
        Catch ex As Exception
            ' On failure the removal stays in the DataSet as a pending deletion. The next
            ' successful UpdateAll from any of these buttons will send it.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "BusinessManager")
        End Try
    End Sub

    ''' <summary>
    ''' Same remove-then-save sequence as ButtonDeleteText2_Click, applied to
    ''' DelNoteBodytext2BindingSource.
    ''' </summary>
    Private Sub ButtonDeleteText3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteText3.Click
        Try
            DelNoteBodytext2BindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try
        'Das Update auf die Datenbank
        Try
            Me.Validate()
            Me.DelNoteBodytext2BindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "BusinessManager")
        End Try
    End Sub

    ''' <summary>
    ''' Same remove-then-save sequence, applied to DelNoteBodytext3BindingSource.
    ''' </summary>
    Private Sub ButtonDeleteText4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteText4.Click
        Try
            DelNoteBodytext3BindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try
        'Das Update auf die Datenbank
        Try
            Me.Validate()
            Me.DelNoteBodytext3BindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "BusinessManager")
        End Try
    End Sub

    ''' <summary>
    ''' Same remove-then-save sequence, applied to DelNoteBodytext4BindingSource.
    ''' </summary>
    Private Sub ButtonDeleteText5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteText5.Click
        Try
            DelNoteBodytext4BindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try
        'Das Update auf die Datenbank
        Try
            Me.Validate()
            Me.DelNoteBodytext4BindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "BusinessManager")
        End Try
    End Sub

    ''' <summary>
    ''' Same remove-then-save sequence, applied to DelNoteBodytext5BindingSource.
    ''' </summary>
    Private Sub ButtonDeleteText6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteText6.Click
        Try
            DelNoteBodytext5BindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try
        'Das Update auf die Datenbank
        Try
            Me.Validate()
            Me.DelNoteBodytext5BindingSource.EndEdit()
            Me.TableAdapterManagerDelNoteBodyText.UpdateAll(Me.DataSet_Store_DelNoteBodyText)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "BusinessManager")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps GroupBox6's enabled state and DataGridView2's visibility equal to the checkbox.
    ''' Unchecking only hides the grid; its rows remain in the DataSet and are still saved.
    ''' </summary>
    Private Sub CheckBoxT2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxT2.CheckedChanged
        Dim cbchangetext2 As Boolean
        cbchangetext2 = CheckBoxT2.Checked
        Select Case cbchangetext2
            Case Is = False
                GroupBox6.Enabled = False
                DataGridView2.Visible = False
            Case Is = True
                GroupBox6.Enabled = True
                DataGridView2.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same pairing for CheckBoxT3, with GroupBox7 and DataGridView3.
    ''' </summary>
    Private Sub CheckBoxT3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxT3.CheckedChanged
        Dim cbchangetext3 As Boolean
        cbchangetext3 = CheckBoxT3.Checked
        Select Case cbchangetext3
            Case Is = False
                GroupBox7.Enabled = False
                DataGridView3.Visible = False
            Case Is = True
                GroupBox7.Enabled = True
                DataGridView3.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same pairing for CheckBoxT4, with GroupBox8 and DataGridView4.
    ''' </summary>
    Private Sub CheckBoxT4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxT4.CheckedChanged
        Dim cbchangetext4 As Boolean
        cbchangetext4 = CheckBoxT4.Checked
        Select Case cbchangetext4
            Case Is = False
                GroupBox8.Enabled = False
                DataGridView4.Visible = False
            Case Is = True
                GroupBox8.Enabled = True
                DataGridView4.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same pairing for CheckBoxAT1, with GroupBox9 and DataGridView5.
    ''' </summary>
    Private Sub CheckBoxAT1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAT1.CheckedChanged
        Dim cbchangetext1 As Boolean
        cbchangetext1 = CheckBoxAT1.Checked
        Select Case cbchangetext1
            Case Is = False
                GroupBox9.Enabled = False
                DataGridView5.Visible = False
            Case Is = True
                GroupBox9.Enabled = True
                DataGridView5.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same pairing for CheckBoxAT2, with GroupBox10 and DataGridView6.
    ''' </summary>
    Private Sub CheckBoxAT2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAT2.CheckedChanged
        Dim cbchangetext1 As Boolean
        cbchangetext1 = CheckBoxAT2.Checked
        Select Case cbchangetext1
            Case Is = False
                GroupBox10.Enabled = False
                DataGridView6.Visible = False
            Case Is = True
                GroupBox10.Enabled = True
                DataGridView6.Visible = True
        End Select
    End Sub
#End Region

#Region "Listenanzahl eintragen"
    ''' <summary>
    ''' Writes the number of detail rows into LabelPositionen, using the result of
    ''' BindingSource.Count, which counts only the items the binding source currently exposes.
    ''' Exactly 1 uses the String24 text. Every other count, including 0, uses String25. For
    ''' example, 3 rows gives "3 " followed by the String25 text.
    ''' </summary>
    Private Sub LabelPositionenRefresh()
        anzahl = 0
        Try
            anzahl = Me.DelNoteDetailsBindingSource.Count
        Catch ex As Exception
            ' A failed count is treated as 0, so the label then shows the String25 wording.
            anzahl = 0
        End Try
        Try
            Select Case anzahl
                Case Is = 1
                    LabelPositionen.Text = anzahl & " " & rm.GetString("String24")
                Case Else
                    LabelPositionen.Text = anzahl & " " & rm.GetString("String25")
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ListChanged fires on adds, deletes, item edits and resets, so the label and the total follow
    ''' every change to the detail list. Each call has its own Try, so a failure in the label does
    ''' not stop the total from being refreshed.
    ''' </summary>
    Private Sub DelNoteDetailsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DelNoteDetailsBindingSource.ListChanged
        Try
            LabelPositionenRefresh()
        Catch ex As Exception
        End Try
        Try
            DisplayTotalPriceGross()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sums the TotalPriceNet column over every row of the DelNoteDetails table, reading the table
    ''' directly rather than the binding source. TotalAmountNet is left holding the sum as a side
    ''' effect. The result is returned as a string formatted with "N2" in the current culture.
    ''' </summary>
    Public Function CalcTotalPriceNet()
        TotalAmountNet = 0.0
        Dim dt As DataTable
        Dim dr As DataRow
        Dim Value1 As Double
        dt = Me.DataSet_Store_DelNoteDetails.Tables("DelNoteDetails")
        dr = dt.NewRow()
        Value1 = 0
        ' A DBNull value fails the conversion to Double, and so does reading a row marked as
        ' deleted. Both cases fall into the Catch and add 0. For example, rows holding 10.5,
        ' DBNull and 2.25 give 12.75, which is returned as "12.75" under an English culture.
        For Each dr In dt.Rows
            Try
                Value1 = dr("TotalPriceNet")
            Catch ex As Exception
                Value1 = 0
            End Try
            Try
                TotalAmountNet = TotalAmountNet + Value1
            Catch ex As Exception
            End Try
        Next
        Return (Format(TotalAmountNet, "N2"))
    End Function
#End Region 'DelNoteDetailsBindingSource / Positionen

#Region "Lieferanschrift"
    ''' <summary>
    ''' Unchecking clears and disables the four shipping fields. TextBoxHeaderline is only disabled,
    ''' so its text is kept.
    ''' </summary>
    Private Sub CheckBoxShipAddress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxShipAddress.CheckedChanged
        Dim cb1 As Boolean
        cb1 = CheckBoxShipAddress.Checked
        Select Case cb1
            Case Is = False
                TextBoxHeaderline.Enabled = False
                TextBoxShippingStreet.Text = ""
                TextBoxShippingStreet.Enabled = False
                TextBoxShippingCity.Text = ""
                TextBoxShippingCity.Enabled = False
                TextBoxShippingPhone.Text = ""
                TextBoxShippingPhone.Enabled = False
                TextBoxShippingComments.Text = ""
                TextBoxShippingComments.Enabled = False
            Case Is = True
                ' The reload runs only while the checkbox is visible. When it is hidden, checking
                ' it just re-enables the fields with whatever they currently contain. The two
                ' calls run in this order and each in its own Try, so a failure in the delete step
                ' does not stop the reload.
                If Me.CheckBoxShipAddress.Visible Then
                    ' ggf. vorherige Lieferadresse immer erst löschen
                    Try
                        DeleteCustomerDetails()
                    Catch ex As Exception
                    End Try
                    ' ggf. vorherige Lieferadresse immer aus DataGridView zurücklesen
                    Try
                        TakeOverCustomerFromDGV()
                    Catch ex As Exception
                    End Try
                End If
                ' anschließend Feldinhalt Lieferadresse freigeben
                TextBoxHeaderline.Enabled = True
                TextBoxShippingStreet.Enabled = True
                TextBoxShippingCity.Enabled = True
                TextBoxShippingPhone.Enabled = True
                TextBoxShippingComments.Enabled = True

        End Select
    End Sub

#End Region 'Lieferadresse

    ''' <summary>
    ''' Any exception from opening the memo dialog is swallowed, so a failure shows nothing to the
    ''' user.
    ''' </summary>
    Private Sub ButtonMemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMemo.Click
        Try
            DialogLSMemo.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

#Region "Return-Key"
    ''' <summary>
    ''' Enter steps through the customer fields in a fixed ring: customer number, company,
    ''' salutation, title, family name, given name, street, postcode, city, country, tax ID, and
    ''' back to customer number. e.Handled is not set, so the key is still passed on to the control.
    ''' </summary>
    Private Sub TextBoxCustomerNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCustomerNo.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxCompany.Focus()
        End If
    End Sub
    Private Sub TextBoxCompany_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCompany.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            ComboBoxAnrede.Focus()
        End If
    End Sub
    Private Sub ComboBoxAnrede_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxAnrede.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxTitle.Focus()
        End If
    End Sub
    Private Sub TextBoxTitle_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxTitle.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            FamilyNameTextBox.Focus()
        End If
    End Sub
    Private Sub FamilyNameTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FamilyNameTextBox.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            GivenNameTextBox.Focus()
        End If
    End Sub
    Private Sub GivenNameTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GivenNameTextBox.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxStreet.Focus()
        End If
    End Sub
    Private Sub TextBoxStreet_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxStreet.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxPostcode.Focus()
        End If
    End Sub
    Private Sub TextBoxPostcode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPostcode.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxCity.Focus()
        End If
    End Sub
    Private Sub TextBoxCity_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCity.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxCountry.Focus()
        End If
    End Sub
    Private Sub TextBoxCountry_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCountry.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxTaxID.Focus()
        End If
    End Sub
    Private Sub TextBoxTaxID_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxTaxID.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            ' Closes the customer ring by returning focus to the first field.
            TextBoxCustomerNo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Shipping fields form their own ring: headerline, street, city, phone, comments, and back to
    ''' headerline. It never leads into the customer ring.
    ''' </summary>
    Private Sub TextBoxHeaderline_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxHeaderline.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxShippingStreet.Focus()
        End If
    End Sub
    Private Sub TextBoxShippingStreet_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxShippingStreet.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxShippingCity.Focus()
        End If
    End Sub

    Private Sub TextBoxShippingCity_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxShippingCity.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxShippingPhone.Focus()
        End If
    End Sub

    Private Sub TextBoxShippingPhone_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxShippingPhone.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TextBoxShippingComments.Focus()
        End If
    End Sub

    Private Sub TextBoxShippingComments_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxShippingComments.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            ' Closes the shipping ring by returning focus to the headerline.
            TextBoxHeaderline.Focus()
        End If
    End Sub
#End Region

    Private Sub TabControlMain_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TabControlMain.KeyPress
        ' An apostrophe shows the String142 message. Setting e.Handled stops the character from
        ' being processed any further.
        If e.KeyChar = "'" Then
            MsgBox(rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If
    End Sub

End Class
