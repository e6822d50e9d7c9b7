Imports System
Imports System.Drawing.Printing
Imports System.ComponentModel 'für ListChangedEventArgs

Partial Public Class FormWriteOffert
    Inherits System.Windows.Forms.Form

    ' für die Anzeige des gesamt Preises

    ''' <summary>
    ''' Recalculates only the current row, in the fixed order net, tax, gross, then the grand total.
    ''' </summary>
    Public Sub CalculateValues()
        ' #### adapted to Offert #### 03.04.2014

        ' Wird die Zelle "DiscountRate" (Rabatt) nicht ausgefüllt, 
        ' dann wird der TotalPriceNet wie normal berechnet

        '### OffertDetailsDataGridView ####
        With OffertDetailsDataGridView
            ' A DBNull discount gives an empty string, so such rows take the branch without
            ' discount. The CurrentRow access is outside any Try, so an exception here reaches the
            ' caller.
            Dim strDiscountRate As String = .CurrentRow.Cells("DiscountRate").Value.ToString

            Dim sngDiscountRate As Single

            If strDiscountRate = String.Empty Then
                ' Der "Preis" wird multipliziert mit "Menge"
                Try
                    ' If a cell cannot be multiplied, for example a DBNull quantity, the error is
                    ' swallowed and the net cell keeps its old value.
                    .CurrentRow.Cells("TotalPriceNet").Value = Math.Round((.CurrentRow.Cells("Quantity").Value * .CurrentRow.Cells("Price").Value), 2)
                Catch exp As Exception
                End Try
            Else
                ' Wird die Zelle "DiscountRate" (Rabatt) ausgefüllt, dann kann sich der TotalPriceNet ändern
                Try
                    'hier Umrechnung, dass Rabatt aufgeschlagen wird
                    sngDiscountRate = 0

                    Try
                        ' If the discount text does not convert to Single, the rate stays 0.
                        sngDiscountRate = .CurrentRow.Cells("DiscountRate").Value
                    Catch ex As Exception
                    End Try

                    ' Net is quantity times price less the discount percent, rounded to cents: 3 ×
                    ' (20.00 / 100) × (100 − 10) = 54.00. A discount of 0 gives quantity × price.
                    .CurrentRow.Cells("TotalPriceNet").Value = Math.Round((.CurrentRow.Cells("Quantity").Value * ((.CurrentRow.Cells("Price").Value / 100) * (100 - sngDiscountRate))), 2)

                Catch exp As Exception
                End Try
            End If

            Try
                ' Tax reads the net just written, so net must be set first: 54.00 / 100 × 19 =
                ' 10.26.
                .CurrentRow.Cells("TaxAmount").Value = Math.Round((.CurrentRow.Cells("TotalPriceNet").Value / 100 * .CurrentRow.Cells("TaxPercent").Value), 2)
            Catch exp As Exception
            End Try

            ' Der Bruttobetrag berechnet sich aus Nettobetrag + Steuerbetrag
            Try
                ' Gross adds the two already rounded cells, 54.00 + 10.26 = 64.26, so it always
                ' equals the shown net plus the shown tax.
                .CurrentRow.Cells("TotalPriceGross").Value = Math.Round((.CurrentRow.Cells("TotalPriceNet").Value + .CurrentRow.Cells("TaxAmount").Value), 2)
            Catch exp As Exception
            End Try


            Try
                DisplayTotalPriceGross()

            Catch exp As Exception
            End Try
        End With

    End Sub

    ''' <summary>
    ''' The same calculation as CalculateValues, for every row of the grid.
    ''' </summary>
    Public Sub CalculateAllDGVValues()
        ' #### adapted to Offert #### 03.04.2014

        ' Wird die Zelle "DiscountRate" (Rabatt) nicht ausgefüllt, 
        ' dann wird der TotalPriceNet wie normal berechnet

        '### OffertDetailsDataGridView ####
        With OffertDetailsDataGridView
            ' This loop variable hides the field zeile, so the row saved for the VAT combo is not
            ' changed here.
            For Each zeile As DataGridViewRow In .Rows
                Try
                    Dim strDiscountRate As String = zeile.Cells("DiscountRate").Value.ToString

                    Dim sngDiscountRate As Single

                    If strDiscountRate = String.Empty Then
                        ' Der "Preis" wird multipliziert mit "Menge"
                        Try
                            zeile.Cells("TotalPriceNet").Value = Math.Round((zeile.Cells("Quantity").Value * zeile.Cells("Price").Value), 2)
                        Catch exp As Exception
                        End Try
                    Else
                        ' Wird die Zelle "DiscountRate" (Rabatt) ausgefüllt, dann kann sich der TotalPriceNet ändern
                        Try
                            'hier Umrechnung, dass Rabatt aufgeschlagen wird
                            sngDiscountRate = 0

                            Try
                                sngDiscountRate = zeile.Cells("DiscountRate").Value
                            Catch ex As Exception
                            End Try

                            zeile.Cells("TotalPriceNet").Value = Math.Round((zeile.Cells("Quantity").Value * ((zeile.Cells("Price").Value / 100) * (100 - sngDiscountRate))), 2)

                        Catch exp As Exception
                        End Try
                    End If

                    Try
                        zeile.Cells("TaxAmount").Value = Math.Round((zeile.Cells("TotalPriceNet").Value / 100 * zeile.Cells("TaxPercent").Value), 2)
                    Catch exp As Exception
                    End Try

                    ' Der Bruttobetrag berechnet sich aus Nettobetrag + Steuerbetrag
                    Try
                        zeile.Cells("TotalPriceGross").Value = Math.Round((zeile.Cells("TotalPriceNet").Value + zeile.Cells("TaxAmount").Value), 2)
                    Catch exp As Exception
                    End Try


                    Try
                        ' The grand total is rebuilt from the whole table after each row, so it is
                        ' only final after the last row.
                        DisplayTotalPriceGross()

                    Catch exp As Exception
                    End Try

                Catch ex As Exception
                    ' A failure in one row shows a message and the loop goes on with the next row.
                    MsgBox(ex.Message & vbLf & "Public Sub CalculateAllDGVValues()")
                End Try
            Next

        End With

    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, _
                                                                 ByVal e As System.EventArgs) _
                                                            Handles ButtonDelete.Click
        ' bei einem Leerzeilen Artikel
        ' Stornierungsartikel wird gelöscht
        ' --------------------------------

        ' aus der DatenbindungsQuelle wird der aktuelle Datensatz entfernt
        Try
            ' Nothing is saved here; the removal reaches the database only with a later UpdateAll.
            OffertDetailsBindingSource.RemoveCurrent()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonNewEmptyLine_Click(ByVal sender As System.Object, _
                                                                 ByVal e As System.EventArgs) _
                                                            Handles ButtonNewEmptyLine.Click
        'neuen Artikel erstellen

        ' Neue Zeile wird eingefügt
        Try
            OffertDetailsBindingSource.AddNew()
            OffertDetailsDataGridView.Refresh()
        Catch ex As Exception
        End Try

        ' Neue Zeile ist unvollständig. Erst das 'Ende', dann sichern, dann Datenmenge auslesen.
        Try
            ' EndEdit must come before UpdateAll so the new row is in the DataTable when it is
            ' saved. Fill then reloads the table from the database.
            OffertDetailsBindingSource.EndEdit()
            OffertTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertDetails)
        Catch ex As Exception
            MsgBox(ex.Message & vbLf & "Private Sub ButtonNewEmptyLine_Click()")
            Exit Sub
        End Try
        ' Each step has its own Try; a failed save shows its message and skips Fill and MoveLast.
        Try
            OffertDetailsTableAdapter.Fill(Me.DataSet_Store_OffertDetails.OffertDetails)
        Catch ex As Exception
        End Try

        ' Letzte Zeile aktiv machen (CurrentCell)
        Try
            ' The last row in binding order is taken as the new line.
            OffertDetailsBindingSource.MoveLast()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonNewArticle_Click(ByVal sender As System.Object, _
                                                                 ByVal e As System.EventArgs) _
                                                            Handles ButtonNewArticle.Click
        'neuen Artikel aus CustomerProducts erstellen

        Me.Cursor = Cursors.WaitCursor

        ' Neue Zeile wird eingefügt
        Try
            OffertDetailsBindingSource.AddNew()
            OffertDetailsDataGridView.Refresh()
        Catch ex As Exception
        End Try

        ' Neue Zeile ist unvollständig. Erst das 'Ende', dann sichern, dann Datenmenge auslesen.
        Try
            OffertDetailsBindingSource.EndEdit()
            OffertTableAdapterManager.UpdateAll(Me.DataSet_Store_OffertDetails)
        Catch ex As Exception
        End Try
        Try
            OffertDetailsTableAdapter.Fill(Me.DataSet_Store_OffertDetails.OffertDetails)
        Catch ex As Exception
        End Try

        ' Letzte Zeile aktiv machen (CurrentCell)
        Try
            OffertDetailsBindingSource.MoveLast()
        Catch ex As Exception
        End Try

        Try
            ' das Form < Artikel > aufrufen
            DialogProducts.Show()
            ' The first tab is chosen after Show, so the picker always opens on it.
            DialogProducts.TabControlItems.SelectedIndex = 0
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The result always has a dot and two decimals and no group separator: 1234.5 gives "1234.50".
    ''' </summary>
    Public Function getBetragStr(ByVal Betrag As Decimal) As String
        ' gibt für die Umwandlung von Betrag in string  amerikanisches Decimalformat zurück
        Return (Betrag.ToString("F2", New Globalization.CultureInfo("en-US")))
    End Function

    ''' <summary>
    ''' ListChanged also fires on Fill, add and delete, so the count label and the total follow
    ''' every change of the list.
    ''' </summary>
    Private Sub OffertDetailsBindingSource_ListChanged(ByVal sender As System.Object, _
                                    ByVal e As System.ComponentModel.ListChangedEventArgs) _
                                    Handles OffertDetailsBindingSource.ListChanged
        ' die DBS "OffertDetailsBindingSource" enthält alle Datensätze des Angebots
        ' die Anzahl ist jetzt die Anzahl von Positionen

        ' bei jeder Veränderung der Sourc, egal welcher, Positionen-Label anpassen
        Try
            LabelPositionenRefresh()

        Catch ex As Exception
        End Try


        Try
            DisplayTotalPriceGross()

        Catch ex As Exception
        End Try


    End Sub

    Private Sub LabelPositionenRefresh()
        'Positionen-Label aktualisieren
        ' --------------------------------

        anzahl = 0
        Try
            anzahl = OffertDetailsBindingSource.Count
        Catch ex As Exception
            anzahl = 0
        End Try


        Try
            ' Only a count of exactly 1 uses String24; 0 and all other counts use String25.
            Select Case anzahl
                Case 1
                    LabelPositionen.Text = anzahl & Chr(32) & _
                              rm.GetString("String24")
                Case Else
                    LabelPositionen.Text = anzahl & Chr(32) & _
                              rm.GetString("String25")
            End Select
        Catch ex As Exception
        End Try

    End Sub

    Private Sub DisplayTotalPriceGross()
        ' Ausgabe des aktuellen Gesamt-Brutto-Betrags
        ' -------------------------------------------

        Dim dt As DataTable = DataSet_Store_OffertDetails.Tables("OffertDetails")
        Dim newRow As DataRow = dt.NewRow()

        TotalAmount = 0
        Dim TempGross As Double = 0

        For Each dr As DataRow In dt.Rows
            Try
                ' A DBNull or non-numeric gross throws on conversion and counts as 0.
                TempGross = dr("TotalPriceGross")
            Catch ex As Exception
                TempGross = 0
            End Try
            Try
                TotalAmount = TotalAmount + TempGross
            Catch ex As Exception
            End Try

        Next
        ' damit auch auf alle Fälle ein "sauberer" Betrag rauskommt
        Try
            ' Going through the two-decimal text leaves TotalAmount with at most two decimals.
            TotalAmount = Format(TotalAmount, "N2")

            LabelTotal.Text = rm.GetString("String26") & " " & Format(TotalAmount, "N2")
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' This also sets TotalAmountNet unrounded as a side effect. The return value is the text with
    ''' two decimals and group separators.
    ''' </summary>
    Public Function CalcTotalPriceNet()
        ' Ausgabe des aktuellen Gesamt-Netto-Betrags
        ' -------------------------------------------

        ' Berechnung des Gesamt-Netto-Betrag
        TotalAmountNet = 0
        Dim dt As DataTable = DataSet_Store_OffertDetails.Tables("OffertDetails")
        Dim newRow As DataRow = dt.NewRow()
        Dim TempNet As Double = 0

        For Each dr As DataRow In dt.Rows
            Try
                TempNet = dr("TotalPriceNet")
            Catch ex As Exception
                TempNet = 0
            End Try
            Try
                TotalAmountNet = TotalAmountNet + TempNet
            Catch ex As Exception
            End Try
        Next
        Return Format(TotalAmountNet, "N2")

    End Function

    Private Sub OffertDetailsDataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OffertDetailsDataGridView.CellEndEdit
        ' Werte werden jedesmal ausgerechnet, wenn die Spalte "Stk" verlassen wird und eine neue Spalte angesprungen wird
        Try
            ' The trigger is the column's position in the grid, not its name, so reordering the
            ' columns changes which edits recalculate the row.
            If OffertDetailsDataGridView.CurrentCell.ColumnIndex = 0 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try
        ' Werte werden jedesmal ausgerechnet, wenn die Spalte "Stk" verlassen wird und eine neue Spalte angesprungen wird
        Try
            If OffertDetailsDataGridView.CurrentCell.ColumnIndex = 11 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try

        Try
            If OffertDetailsDataGridView.CurrentCell.ColumnIndex = 12 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try

        ' Werte werden jedesmal ausgerechnet, wenn die Spalte "Netto" verlassen wird und eine neue Spalte angesprungen wird
        Try
            If OffertDetailsDataGridView.CurrentCell.ColumnIndex = 17 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub OffertDetailsDataGridView_CellEnter(ByVal sender As Object, _
                    ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                                                  Handles OffertDetailsDataGridView.CellEnter

        'Combo Box Visible und Label Visible False / True

        Dim zelle As DataGridViewCell
        zelle = Me.OffertDetailsDataGridView.Rows(e.RowIndex) _
                                                .Cells(e.ColumnIndex)
        ' The combo is shown only while the TaxPercent cell is entered. Its row and column are
        ' kept for SelectedIndexChanged.
        If zelle.OwningColumn.Name = "TaxPercent" Then
            ComboBoxVATPercent.Visible = True
            LabelTaxRate.Visible = True

            zeile = OffertDetailsDataGridView.CurrentCellAddress.Y
            spalte = OffertDetailsDataGridView.CurrentCellAddress.X

        End If
    End Sub

    Private Sub OffertDetailsDataGridView_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OffertDetailsDataGridView.CellLeave
        Try
            ' Leaving the net column also recalculates, so tax and gross follow a typed net value.
            If OffertDetailsDataGridView.CurrentCell.ColumnIndex = 17 Then
                CalculateValues()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ComboBoxVATPercent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxVATPercent.Leave

        Try
            Dim dtVAT As DataTable
            Dim strVATPercent As String = ComboBoxVATPercent.Text.ToString
            Dim boolBingo As Boolean = False

            ' wenn nichts im combo steht dann raus
            Try
                If strVATPercent = "" Then
                    Exit Sub
                End If
            Catch ex As Exception
            End Try

            ' wenn 0 eingegeben wurde dann raus
            Try
                ' Zero is accepted without a lookup. Non-numeric text throws in CDbl, is caught,
                ' and goes on to the lookup, where it normally finds no match.
                If CDbl(strVATPercent) = 0 Then
                    Exit Sub
                End If
            Catch ex As Exception
            End Try

            ' jetzt prüfen, ob tatsächlich 7 19 oder 0 in die Combobox eingegeben wurden
            dtVAT = StoreDataSetVAT.Tables("VAT")
            For Each dr As DataRow In dtVAT.Rows
                Try
                    ' The match is on text, so "19,0" or " 19" does not match a stored 19 and
                    ' brings up the message.
                    If strVATPercent = dr.Item("VATPercent").ToString Then
                        boolBingo = True
                        Exit For
                    End If
                Catch ex As Exception
                End Try
            Next
            ' wenns nicht klappte dann Meldung
            If Not boolBingo Then
                MessageBox.Show(rm.GetString("String23"), "BusinessManager", _
                                  MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                ' The entered text is left as it is; only focus goes back to the combo.
                ComboBoxVATPercent.Focus()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ComboBoxVATPercent_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxVATPercent.SelectedIndexChanged
        ' die Combobox taucht erst auf, wenn die Zelle ausgewählt wurde.
        ' also muss die zelle jetzt wieder ausgefüllt werden
        Try
            ' Focus is on the combo now, so the row and column saved on entering the TaxPercent
            ' cell are selected again before the text is written into it.
            OffertDetailsDataGridView.CurrentCell = OffertDetailsDataGridView.Rows(zeile).Cells(spalte)
            OffertDetailsDataGridView.CurrentRow.Cells("TaxPercent").Value = ComboBoxVATPercent.Text

            ' Nun muss man die Position von TPercent wieder richtig zurücksetzen.
            ' Die alte Position wird nun um eine Nummer erhöht.
            OffertDetailsDataGridView.CurrentCell = OffertDetailsDataGridView.Rows(zeile).Cells(spalte + 1)  ' in nächste Spalte
            ' Stepping to the next column and back makes the grid leave the cell, so the written
            ' rate is taken over. If TaxPercent is the last column, Cells(spalte + 1) throws and
            ' the catch skips the step back.
            OffertDetailsDataGridView.CurrentCell = OffertDetailsDataGridView.Rows(zeile).Cells(spalte)      ' und wieder zurück
        Catch ex As Exception

        End Try

    End Sub

    Private Sub OffertDetailsDataGridView_CellValidated(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                                                      Handles OffertDetailsDataGridView.CellValidated
        'Nach Übernahme neuen Wertes der Zelle
        'wenn Zelle TaxPercent ist, dann Kombobox VATPercent unsichtbar
        ' ---------------------------------------------------------------------------------------
        Dim zelle As DataGridViewCell
        zelle = Me.OffertDetailsDataGridView.Rows(e.RowIndex) _
                                                .Cells(e.ColumnIndex)
        ' The combo is hidden again once the TaxPercent cell is validated.
        If zelle.OwningColumn.Name = "TaxPercent" Then
            ComboBoxVATPercent.Visible = False
            LabelTaxRate.Visible = False
        End If
    End Sub

    Private Sub ButtonTakeOver_Click(ByVal sender As System.Object, _
                                                                ByVal e As System.EventArgs) _
                                                           Handles ButtonTakeOver.Click

        ' zuerst Customerdaten löschen
        DeleteCustomerDetails()

        ' dann neu beschreiben
        Try
            ' The customer fields were cleared just before, outside any Try, so an error there
            ' stops the handler before the takeover runs.
            TakeOverCustomerFromDGV()
        Catch ex As Exception
        End Try

    End Sub

End Class
