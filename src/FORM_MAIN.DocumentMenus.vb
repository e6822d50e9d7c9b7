' Menu and link-label handlers on the main form that open the customer, supplier, offer, invoice,
' credit note and database dialogs. Most handlers follow one order: repaint parts of the header,
' sometimes show a wait message and wait cursor, write any shared value the next dialog uses,
' dispose the previous dialog instance, then show it. Exceptions from disposing and showing are
' caught and ignored. Some dialogs open modelessly with Show, and others modally with ShowDialog,
' which blocks the handler until the dialog closes.
Imports System.Data.OleDb
Imports System.Text
Imports Microsoft.VisualBasic

Partial Public Class FORM_MAIN
    Inherits System.Windows.Forms.Form

    Private Sub LinkLabelCustomers_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelCustomers.LinkClicked
        ' The status text and wait cursor are set before the dialog is built, so the user sees
        ' feedback during a slow load; the status strip is refreshed at once because the UI thread
        ' stays busy until Show returns.
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Disposing the existing dialog first means the next reference to the default form
            ' instance creates a fresh one, so the dialog opens without leftover state; if
            ' disposal throws, the empty Catch lets the handler go on to show it.
            DialogCustomers.Dispose()
        Catch ex As Exception
        End Try
        Try
            ' This is written before Show, so the value is already set when the customer dialog
            ' starts; Show is modeless, so this handler returns while the dialog stays open.
            CustomerRequestor = "ButtonCustomers"
            DialogCustomers.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DeliveryNotesByCustomerToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeliveryNotesByCustomerToolStripMenuItem1.Click
        ' Forces the toolbar and header controls to repaint before the modal dialog takes over the
        ' message loop.
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        Try
            DialogSelectLSCustomer.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogSelectLSCustomer.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub NewCreditNoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewCreditNoteToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        Try
            DialogNewInvoiceNumber.Dispose()
        Catch ex As Exception
        End Try
        Try
            ' This flag is set before ShowDialog so the new-number dialog opens with it True; it
            ' is a user setting, so the value outlasts this dialog.
            My.Settings.GutschriftSchreiben = True
            DialogNewInvoiceNumber.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreditNotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditNotesToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor
        ' The requestor string and the two resource-string parameters are set before the list
        ' dialog opens; InvoicesToolStripMenuItem_Click sets the same fields but uses
        ' "InvoicesOnly", so this string is the only difference between the two list requests.
        InvoiceListRequestor = "AllCreditNotes"
        prmPeriod = rm.GetString("String46")
        prmStatus = rm.GetString("String48")
        Try
            DialogInvoiceList.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogInvoiceList.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub InvoicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoicesToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor
        ' This is the same sequence as the credit-note list and differs only in this requestor
        ' value.
        InvoiceListRequestor = "InvoicesOnly"
        prmPeriod = rm.GetString("String46")
        prmStatus = rm.GetString("String48")
        Try
            DialogInvoiceList.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogInvoiceList.ShowDialog()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub NewBusinessDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBusinessDatabaseToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        ' This is set ahead of ShowDialog, so it holds 1 for the whole time the modal database
        ' dialog is open.
        SelectedDialogInvoicesDatabaseTab = 1
        Try
            DialogInvoicesDatabase.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogInvoicesDatabase.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub NewOfferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewOfferToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        Try
            DialogNewOffertNumber.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogNewOffertNumber.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SettingsToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfferSettingsToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        Try
            DialogOffertSettings.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogOffertSettings.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CurrencyCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrencyCalculatorToolStripMenuItem.Click
        ToolStrip1.Refresh()
        Dim WebLink As String = ""
        Dim ex As System.Exception
        ' Picks the currency-calculator link by language: "de" gets the DE setting, while "en" and
        ' every other value, for example "fr", fall back to the EN setting.
        Select Case My.Settings.Language
            Case "en"
                WebLink = My.Settings.WaehrungsrechnerEN
            Case "de"
                WebLink = My.Settings.WaehrungsrechnerDE
            Case Else
                WebLink = My.Settings.WaehrungsrechnerEN
        End Select
        Try
            ' Any exception from opening the link is caught into the ex declared above and
            ' discarded, so a failed launch shows no message.
            Call StartInternet(WebLink)
        Catch ex
        End Try
    End Sub

    Private Sub AllOffersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllOffersToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        Try
            DialogOffertList.Dispose()
        Catch ex As Exception
        End Try
        Try
            ' Opens the offer list modelessly, whereas LinkLabelOfferte_LinkClicked opens the same
            ' dialog with ShowDialog.
            DialogOffertList.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LinkLabelOfferte_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelOfferte.LinkClicked
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor
        Try
            DialogOffertList.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogOffertList.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LinkLabelNewOffer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelNewOffer.LinkClicked
        Try
            ' Same dispose-and-show steps as NewOfferToolStripMenuItem_Click, but without the
            ' header repaint.
            DialogNewOffertNumber.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogNewOffertNumber.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LinkLabelSuppliers_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSuppliers.LinkClicked
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        Me.Cursor = Cursors.WaitCursor
        Try
            DialogSupplier.Dispose()
        Catch ex As Exception
        End Try
        Try
            ' Modeless, like the customer dialog, so the handler returns right after Show while
            ' the wait status is still set.
            DialogSupplier.Show()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub OffersByCustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffersByCustomerToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        Try
            DialogSelectOfferte.Dispose()
        Catch ex As Exception
        End Try
        Try
            ' Modal; while this selection dialog is visible, FormReportAngebotsListe loads only
            ' the offers of its SelectedCustomer instead of all offers.
            DialogSelectOfferte.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

End Class
