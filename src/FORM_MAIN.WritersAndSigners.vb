' The form reads two "in progress" writer names from a Settings table and shows row counts from
' the invoices and store databases in labels. It also opens settings dialogs and web pages from
' menu and link clicks, and stores the chosen signing software in My.Settings. Each database
' method opens its connection only if it is closed, and closes it again in a Finally block. The
' count methods assign a connection string before opening; the writer lookups do not. The writer
' lookups therefore use whatever store connection string an earlier call, such as CountArticles,
' left on OleDbConnectionStore. Check marks in the two signing menus are rebuilt from
' My.Settings.SigningSoftware each time those menus drop down.
Imports System.Data.OleDb

Partial Public Class FORM_MAIN
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Returns the WertTextA value of the DeliveryNoteInProgress setting and also keeps it in the
    ''' Lieferscheinschreiber field. A failed query gives an empty string, while a failed Open is
    ''' rethrown. Either way the Finally block leaves the store connection closed.
    ''' </summary>
    Public Function CurrentLieferscheinWriter() As String
        Try
            ' This uses whatever connection string OleDbConnectionStore already has; the method
            ' does not assign one. If opening fails, the outer Catch passes the error on to the
            ' caller.
            If OleDbConnectionStore.State = ConnectionState.Closed Then OleDbConnectionStore.Open()

            Try
                Dim SQLStr As String = "SELECT WertTextA FROM Settings WHERE SettingName = 'DeliveryNoteInProgress'"
                OleDbCommandStore.CommandText = SQLStr
                ' ExecuteScalar returns the first column of the first row, or Nothing when no
                ' Settings row has this SettingName.
                Lieferscheinschreiber = OleDbCommandStore.ExecuteScalar
            Catch ex As Exception
                ' A failure while running the query becomes an empty string, so callers get a
                ' value instead of an exception.
                Lieferscheinschreiber = String.Empty
            End Try

        Catch ex As Exception
            ' The bare Throw keeps the original stack trace, and the Finally block still runs
            ' before the exception leaves the method.
            Throw
        Finally
            ' This closes the connection even if it was already open when the method was called.
            OleDbConnectionStore.Close()
        End Try

        Return Lieferscheinschreiber
    End Function
    ''' <summary>
    ''' Works like CurrentLieferscheinWriter but reads the OffertInProgress setting into
    ''' Offertschreiber, with the same empty-string fallback and the same rethrow on a failed Open.
    ''' </summary>
    Public Function CurrentOffertWriter() As String
        Try
            If OleDbConnectionStore.State = ConnectionState.Closed Then OleDbConnectionStore.Open()

            Try
                Dim SQLStr As String = "SELECT WertTextA FROM Settings WHERE SettingName = 'OffertInProgress'"
                OleDbCommandStore.CommandText = SQLStr
                Offertschreiber = OleDbCommandStore.ExecuteScalar
            Catch ex As Exception
                Offertschreiber = String.Empty
            End Try

        Catch ex As Exception
            Throw
        Finally
            OleDbConnectionStore.Close()
        End Try

        Return Offertschreiber
    End Function

    ''' <summary>
    ''' Repaints the toolbar and labels, disposes any earlier DialogProductsSettings, then shows it
    ''' without blocking and switches to its second tab.
    ''' </summary>
    Private Sub WarehouseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WarehouseToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        Try
            DialogProductsSettings.Dispose()
        Catch ex As Exception
        End Try

        Try
            DialogProductsSettings.Show()
        Catch ex As Exception
        End Try

        ' Index 1 is the second tab page. It is set after Show so that it applies to the dialog
        ' instance just shown, and it sits outside any Try block.
        DialogProductsSettings.TabControl1.SelectedIndex = 1

    End Sub

    ''' <summary>
    ''' Disposes any earlier DialogInvoiceListFilter, then shows it modally; ShowDialog blocks this
    ''' handler until the dialog closes. Errors from either step are ignored.
    ''' </summary>
    Private Sub InvoicesByPeriodAndStatusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InvoicesByPeriodAndStatusToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        Try
            DialogInvoiceListFilter.Dispose()
        Catch ex As Exception
        End Try

        Try
            DialogInvoiceListFilter.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub BankCodesIBANToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BankCodesIBANToolStripMenuItem.Click
        ToolStrip1.Refresh()

        Dim url As String = ""
        ' Only "de" selects the German URL. "en", an empty value and any other language code all
        ' use IBANen.
        Select Case My.Settings.Language
            Case "en"
                url = My.Settings.IBANen
            Case "de"
                url = My.Settings.IBANde
            Case Else
                url = My.Settings.IBANen
        End Select

        Try
            ' Any exception from opening the URL is swallowed, so a failed launch gives the user
            ' no message.
            StartInternet(url)

        Catch ex As Exception

        End Try


    End Sub

    Private Sub VATNumberValidationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VATNumberValidationToolStripMenuItem.Click
        ToolStrip1.Refresh()

        Dim url As String = ""
        ' Here "de" picks VATValidationDE and every other language value falls through to the
        ' English URL.
        Select Case My.Settings.Language
            Case "de"
                url = My.Settings.VATValidationDE
            Case Else
                url = My.Settings.VATValidationEN
        End Select

        Try
            StartInternet(url)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub InternetToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InternetToolStripMenuItem1.Click
        ToolStrip1.Refresh()
        Try
            ' This opens MyDefaultHomepage, while the link label below opens the separate
            ' MyHomepage setting.
            StartInternet(My.Settings.MyDefaultHomepage)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabelWWW_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelWWW.LinkClicked
        Try
            StartInternet(My.Settings.MyHomepage)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stores "DigiSigner" as the signing software and clears the other two items of this menu
    ''' group. The item's own check is left to InvoiceToolStripMenuItem_DropDownOpening, which sets
    ''' it from the stored value.
    ''' </summary>
    Private Sub MenuItemDigiSigner_Click(sender As Object, e As EventArgs) Handles MenuItemDigiSigner.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        ' The setting is stored first so that UpdateLinkLabelSigner and
        ' SignerSoftwareInstalledCheck run after the new choice is in place.
        My.Settings.SigningSoftware = "DigiSigner"
        MenuItemOther.Checked = False
        MenuItemNone.Checked = False

        Try
            UpdateLinkLabelSigner()
        Catch ex As Exception
        End Try

        Try
            SignerSoftwareInstalledCheck()
        Catch ex As Exception
        End Try

        Try
            DialogDigiSignerSettings.Dispose()
        Catch ex As Exception
        End Try

        ' The settings dialog opens modally, after the label and install check have been updated.
        Try
            DialogDigiSignerSettings.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same sequence as MenuItemDigiSigner_Click, but it stores "Other" and opens
    ''' DialogOtherSignerSettings.
    ''' </summary>
    Private Sub MenuItemOther_Click(sender As Object, e As EventArgs) Handles MenuItemOther.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()

        My.Settings.SigningSoftware = "Other"
        MenuItemDigiSigner.Checked = False
        MenuItemNone.Checked = False

        Try
            UpdateLinkLabelSigner()
        Catch ex As Exception
        End Try

        Try
            SignerSoftwareInstalledCheck()
        Catch ex As Exception
        End Try

        Try
            DialogOtherSignerSettings.Dispose()
        Catch ex As Exception
        End Try

        Try
            DialogOtherSignerSettings.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores "None" and updates the label and install check. Unlike the other choices, it opens no
    ''' dialog and repaints nothing first.
    ''' </summary>
    Private Sub MenuItemNone_Click(sender As Object, e As EventArgs) Handles MenuItemNone.Click
        My.Settings.SigningSoftware = "None"
        MenuItemDigiSigner.Checked = False
        MenuItemOther.Checked = False

        Try
            UpdateLinkLabelSigner()
        Catch ex As Exception
        End Try

        Try
            SignerSoftwareInstalledCheck()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the three check marks from the stored setting each time the menu opens. Any other
    ''' stored value, such as "Aloaha" or "asignPDF", matches no Case, so the marks keep their
    ''' previous state.
    ''' </summary>
    Private Sub InvoiceToolStripMenuItem_DropDownOpening(sender As Object, e As EventArgs) Handles InvoiceToolStripMenuItem.DropDownOpening
        Select Case My.Settings.SigningSoftware
            Case "DigiSigner"
                MenuItemDigiSigner.Checked = True
                MenuItemOther.Checked = False
                MenuItemNone.Checked = False
            Case "Other"
                MenuItemDigiSigner.Checked = False
                MenuItemOther.Checked = True
                MenuItemNone.Checked = False
            Case "None"
                MenuItemDigiSigner.Checked = False
                MenuItemOther.Checked = False
                MenuItemNone.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Click handler for the Signature menu's DigiSigner item. It clears Aloaha, asign,
    ''' MenuItemOther and MenuItemNone, and leaves OtherSoftwareToolStripMenuItem and
    ''' NoneToolStripMenuItem as they are until SignatureToolStripMenuItem_DropDownOpening resets
    ''' all five.
    ''' </summary>
    Private Sub DigiSignerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DigiSignerToolStripMenuItem.Click
        My.Settings.SigningSoftware = "DigiSigner"
        AloahaPDFSignatorToolStripMenuItem.Checked = False
        MenuItemOther.Checked = False
        MenuItemNone.Checked = False
        AsignPDFATrustToolStripMenuItem.Checked = False


        Try
            UpdateLinkLabelSigner()
        Catch ex As Exception
        End Try

        Try
            SignerSoftwareInstalledCheck()
        Catch ex As Exception
        End Try

        Try
            DialogDigiSignerSettings.Dispose()
        Catch ex As Exception
        End Try


        Try
            DialogDigiSignerSettings.ShowDialog()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Stores "Other", clears four items, then runs the same update, check and modal-dialog steps
    ''' as the DigiSigner choice.
    ''' </summary>
    Private Sub OtherSoftwareToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OtherSoftwareToolStripMenuItem.Click
        My.Settings.SigningSoftware = "Other"
        DigiSignerToolStripMenuItem.Checked = False
        AloahaPDFSignatorToolStripMenuItem.Checked = False
        MenuItemNone.Checked = False
        AsignPDFATrustToolStripMenuItem.Checked = False

        Try
            UpdateLinkLabelSigner()
        Catch ex As Exception
        End Try

        Try
            SignerSoftwareInstalledCheck()
        Catch ex As Exception
        End Try

        Try
            DialogOtherSignerSettings.Dispose()
        Catch ex As Exception
        End Try

        Try
            DialogOtherSignerSettings.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Stores "None" and refreshes the signer label and install check. No settings dialog follows.
    ''' </summary>
    Private Sub NoneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NoneToolStripMenuItem.Click

        My.Settings.SigningSoftware = "None"
        DigiSignerToolStripMenuItem.Checked = False
        AloahaPDFSignatorToolStripMenuItem.Checked = False
        MenuItemOther.Checked = False
        AsignPDFATrustToolStripMenuItem.Checked = False

        Try
            UpdateLinkLabelSigner()
        Catch ex As Exception
        End Try


        Try
            SignerSoftwareInstalledCheck()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Sets exactly one of the five items from the stored value. For example, a stored "asignPDF"
    ''' checks only AsignPDFATrustToolStripMenuItem. An unrecognized value leaves all five check
    ''' marks unchanged.
    ''' </summary>
    Private Sub SignatureToolStripMenuItem_DropDownOpening(sender As Object, e As EventArgs) Handles SignatureToolStripMenuItem.DropDownOpening

        Select Case My.Settings.SigningSoftware
            Case "DigiSigner"
                AloahaPDFSignatorToolStripMenuItem.Checked = False
                AsignPDFATrustToolStripMenuItem.Checked = False
                DigiSignerToolStripMenuItem.Checked = True
                OtherSoftwareToolStripMenuItem.Checked = False
                NoneToolStripMenuItem.Checked = False
            Case "Aloaha"
                AloahaPDFSignatorToolStripMenuItem.Checked = True
                AsignPDFATrustToolStripMenuItem.Checked = False
                DigiSignerToolStripMenuItem.Checked = False
                OtherSoftwareToolStripMenuItem.Checked = False
                NoneToolStripMenuItem.Checked = False
            Case "asignPDF"
                AloahaPDFSignatorToolStripMenuItem.Checked = False
                AsignPDFATrustToolStripMenuItem.Checked = True
                DigiSignerToolStripMenuItem.Checked = False
                OtherSoftwareToolStripMenuItem.Checked = False
                NoneToolStripMenuItem.Checked = False
            Case "Other"
                AloahaPDFSignatorToolStripMenuItem.Checked = False
                AsignPDFATrustToolStripMenuItem.Checked = False
                DigiSignerToolStripMenuItem.Checked = False
                OtherSoftwareToolStripMenuItem.Checked = True
                NoneToolStripMenuItem.Checked = False
            Case "None"
                AloahaPDFSignatorToolStripMenuItem.Checked = False
                AsignPDFATrustToolStripMenuItem.Checked = False
                DigiSignerToolStripMenuItem.Checked = False
                OtherSoftwareToolStripMenuItem.Checked = False
                NoneToolStripMenuItem.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Stores "Aloaha", clears four items, updates the label and install check, and then shows the
    ''' Aloaha settings dialog modally.
    ''' </summary>
    Private Sub AloahaPDFSignatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AloahaPDFSignatorToolStripMenuItem.Click

        My.Settings.SigningSoftware = "Aloaha"
        DigiSignerToolStripMenuItem.Checked = False
        MenuItemOther.Checked = False
        MenuItemNone.Checked = False
        AsignPDFATrustToolStripMenuItem.Checked = False

        Try
            UpdateLinkLabelSigner()
        Catch ex As Exception
        End Try

        Try
            SignerSoftwareInstalledCheck()
        Catch ex As Exception
        End Try

        Try
            DialogAloahaSignerSettings.Dispose()
        Catch ex As Exception
        End Try

        Try
                DialogAloahaSignerSettings.ShowDialog()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Disposes any earlier DialogInvoicesDatabase and reopens it modally. Exceptions from either
    ''' step are ignored.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelDB.LinkClicked

        Try
            DialogInvoicesDatabase.Dispose()
        Catch ex As Exception
        End Try

        Try
            DialogInvoicesDatabase.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LinkLabelInvDB_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

        Try
            DialogInvoicesDatabase.Dispose()
        Catch ex As Exception
        End Try

        Try
            DialogInvoicesDatabase.ShowDialog()
        Catch ex As Exception
        End Try
        
    End Sub

    ''' <summary>
    ''' Opens the Signature drop-down first and then its nested e-signature submenu, so the submenu
    ''' appears beneath an open parent. Opening the parent also raises its DropDownOpening handler,
    ''' which refreshes the check marks.
    ''' </summary>
    Private Sub LinkLabelSigner_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelSigner.LinkClicked
        Try
            SignatureToolStripMenuItem.ShowDropDown()

            ESignatureSoftwareToolStripMenuItem1.ShowDropDown()
        Catch ex As Exception

        End Try

    End Sub

#Region "TotalStats"

    ''' <summary>
    ''' Reloads the invoices connection string on every call, counts the rows and writes the result
    ''' to LabelTotalInvoices. A failed query shows 0, while a failed Open is reported in a message
    ''' box.
    ''' </summary>
    Public Sub CountInvoices()
        Try

            ' ADO.NET allows ConnectionString to be assigned only while the connection is closed.
            ' The Close calls in both Finally blocks keep this assignment valid on the next call.
            OleDbConnectionInvoices.ConnectionString = ModuleDBConn.getConnInvoices()
            If OleDbConnectionInvoices.State = ConnectionState.Closed Then
                OleDbConnectionInvoices.Open()
            End If

            Try

                ' COUNT over a column skips NULLs. For example, a table with three rows, one of
                ' them having a NULL PDFInvoiceID, yields 2.
                Dim SQLStr As String = "SELECT COUNT(PDFInvoiceID) FROM Invoices"
                OleDbCommandInvoices.CommandText = SQLStr
                TotalInvoices = OleDbCommandInvoices.ExecuteScalar

            Catch ex As Exception
                TotalInvoices = 0

            Finally
                ' The connection is closed here before the label is written. The outer Finally
                ' closes it again, which has no effect on an already closed connection.
                OleDbConnectionInvoices.Close()
            End Try

            ' The numeric total is converted implicitly to text, so a failed query displays "0".
            LabelTotalInvoices.Text = TotalInvoices

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            OleDbConnectionInvoices.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as CountInvoices, counting DeliveryNotes rows into LabelTotalLieferscheine over
    ''' the same invoices connection and command.
    ''' </summary>
    Public Sub CountLieferscheine()
        Try

            OleDbConnectionInvoices.ConnectionString = ModuleDBConn.getConnInvoices()
            If OleDbConnectionInvoices.State = ConnectionState.Closed Then
                OleDbConnectionInvoices.Open()
            End If

            Try

                Dim SQLStr As String = "SELECT COUNT(PDFDeliveryNoteID) FROM DeliveryNotes"
                OleDbCommandInvoices.CommandText = SQLStr
                TotalLieferscheine = OleDbCommandInvoices.ExecuteScalar

            Catch ex As Exception
                TotalLieferscheine = 0

            Finally
                OleDbConnectionInvoices.Close()
            End Try

            LabelTotalLieferscheine.Text = TotalLieferscheine

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            OleDbConnectionInvoices.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern again, counting Offerte rows into LabelTotalOfferte over the invoices
    ''' connection.
    ''' </summary>
    Public Sub CountOfferte()
        Try

            OleDbConnectionInvoices.ConnectionString = ModuleDBConn.getConnInvoices()
            If OleDbConnectionInvoices.State = ConnectionState.Closed Then
                OleDbConnectionInvoices.Open()
            End If

            Try

                Dim SQLStr As String = "SELECT COUNT(PDFOffertID) FROM Offerte"
                OleDbCommandInvoices.CommandText = SQLStr
                TotalOfferte = OleDbCommandInvoices.ExecuteScalar

            Catch ex As Exception
                TotalOfferte = 0

            Finally
                OleDbConnectionInvoices.Close()
            End Try

            LabelTotalOfferte.Text = TotalOfferte

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            OleDbConnectionInvoices.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Counts Products rows into LabelTotalArticles over the store connection. Assigning the
    ''' connection string here is also what gives CurrentLieferscheinWriter and CurrentOffertWriter
    ''' a configured connection.
    ''' </summary>
    Public Sub CountArticles()
        Try

            OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If

            Try

                Dim SQLStr As String = "SELECT COUNT(AutoID) FROM Products"
                OleDbCommandStore.CommandText = SQLStr
                TotalArticles = OleDbCommandStore.ExecuteScalar

            Catch ex As Exception
                TotalArticles = 0

            Finally
                OleDbConnectionStore.Close()
            End Try

            LabelTotalArticles.Text = TotalArticles

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            OleDbConnectionStore.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Counts Customers rows over the store connection and command. A query failure shows 0, and a
    ''' failed Open shows a message box.
    ''' </summary>
    Public Sub CountCustomers()
        Try

            OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If

            Try

                Dim SQLStr As String = "SELECT COUNT(AutoID) FROM Customers"
                OleDbCommandStore.CommandText = SQLStr
                TotalCustomers = OleDbCommandStore.ExecuteScalar

            Catch ex As Exception
                TotalCustomers = 0

            Finally
                OleDbConnectionStore.Close()
            End Try

            LabelTotalCust.Text = TotalCustomers

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            OleDbConnectionStore.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Counts Supplier rows into LabelTotalSuppliers over the store connection, with the same
    ''' fallback to 0 and the same message box on a failed Open.
    ''' </summary>
    Public Sub CountSuppliers()
        Try

            OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If

            Try

                Dim SQLStr As String = "SELECT COUNT(AutoID) FROM Supplier"
                OleDbCommandStore.CommandText = SQLStr
                TotalSuppliers = OleDbCommandStore.ExecuteScalar

            Catch ex As Exception
                TotalSuppliers = 0

            Finally
                OleDbConnectionStore.Close()
            End Try

            LabelTotalSuppliers.Text = TotalSuppliers

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            OleDbConnectionStore.Close()
        End Try
    End Sub
#End Region

End Class
