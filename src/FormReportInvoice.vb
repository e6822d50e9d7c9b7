Imports System.IO
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Preview of the invoice or credit note written in FormWriteInvoice, built from FORM_MAIN's prm*
''' fields, the open FormWriteInvoice and settings. Saving writes PDFInvoicePath\&lt;PDFInvoiceID&gt;.pdf and
''' the Invoices row of the period database, marks a billed delivery note or offer as invoiced,
''' reduces stock when ReduceStockWhen is "1" and hands the PDF to the chosen signing program.
''' </summary>
Public Class FormReportInvoice

    ' Rate, tax amount and net total of the invoice lines for each of the first four VAT rows.
    Private tax(3) As Single
    Private TaxAmount(3) As Double
    Private TotalPriceNet(3) As Double
    Private PDFInvoiceID As String
    Private Saved As Boolean

    Private Sub FormReportInvoice_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            FormWriteInvoice.Cursor = Cursors.Default
        Catch ex As Exception
        End Try
        FORM_MAIN.StatusLabelWait.Visible = False
        FORM_MAIN.StatusLabelWait.Text = ""
    End Sub

    Private Sub FormReportInvoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Saved Then Exit Sub
        Select Case MessageBox.Show("The invoice has not been saved yet. Do you want to save it now?", "BusinessManager", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case DialogResult.Yes
                SavePDFInvoice()
                e.Cancel = Not Saved
            Case DialogResult.Cancel
                e.Cancel = True
        End Select
    End Sub

    ''' <summary>
    ''' Disposing makes the next use of the default instance a new form, which loads afresh. The
    ''' wait status and cursor are reset here too, as the other report forms do: where the form is
    ''' never activated (no window manager), they stayed.
    ''' </summary>
    Private Sub FormReportInvoice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormReportInvoice_Activated(sender, e)
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormReportInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            InvoiceDetailsTableAdapter.Connection.ConnectionString = getConnStore()
            CompanyTableAdapter.Connection.ConnectionString = getConnStore()
            OleDbConnection1.ConnectionString = getConnStore()
            OleDbConnectionInvoices.ConnectionString = getConnInvoices()
        Catch ex As Exception
        End Try

        If Not My.Settings.A4Format Then
            ReportViewerInvoice.LocalReport.ReportPath = My.Settings.ReportPath & "\Invoice_LtEN.rdlc"
        ElseIf LCase(My.Settings.Language) = "de" Then
            ReportViewerInvoice.LocalReport.ReportPath = My.Settings.ReportPath & "\Invoice_A4DE.rdlc"
        Else
            ReportViewerInvoice.LocalReport.ReportPath = My.Settings.ReportPath & "\Invoice_A4EN.rdlc"
        End If

        ' Column 1 of the first four VAT rows; a missing row leaves its rate at 0.
        Dim i As Integer = 0
        For Each rowVAT As DataRow In FormWriteInvoice.StoreDataSetVAT.Tables("VAT").Rows
            If i > 3 Then Exit For
            Try
                tax(i) = rowVAT(1)
            Catch ex As Exception
            End Try
            i += 1
        Next
        Try
            OleDbConnection1.Open()
            For i = 0 To 3
                TaxAmount(i) = SumByRate("TaxAmount", tax(i))
                TotalPriceNet(i) = SumByRate("TotalPriceNet", tax(i))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            OleDbConnection1.Close()
        End Try

        Try
            Me.InvoiceDetailsTableAdapter.Fill(Me.StoreDataSetInvoiceDetails.InvoiceDetails)
            Me.CompanyTableAdapter.Fill(Me.StoreDataSetCompany.Company)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim strSender As String = "", strFooter1 As String = "", strFooter2 As String = "", strLogo As String = ""
        For Each rowCompany As DataRow In StoreDataSetCompany.Company.Select("CompanyID = " & My.Settings.MyCompanyNo)
            strSender = rowCompany("Sender").ToString.Trim
            strFooter1 = rowCompany("Footer1").ToString.Trim
            strFooter2 = rowCompany("Footer2").ToString.Trim
            strLogo = rowCompany("Logo1").ToString.Trim
        Next
        ' The report loads the logo as an external image, hence the "file:" address.
        strLogo = "file:" & My.Settings.ImagePath & "\" & If(strLogo = "", "NoLogo.png", strLogo)

        FORM_MAIN.prmIntroduction = CurrentText(My.Settings.Introduction, FormWriteInvoice.IntroductionDataGridView, "Introduction")
        FORM_MAIN.prmTotalAmountLine = CurrentText(My.Settings.TotalAmountLine, FormWriteInvoice.Extratext1DataGridView, "Extratext1")
        FORM_MAIN.prmBodytext1 = CurrentText(My.Settings.UseSText1, FormWriteInvoice.Bodytext1DataGridView1, "Text1Zeile1")
        FORM_MAIN.prmBodytext2 = CurrentText(My.Settings.UseSText2, FormWriteInvoice.Bodytext2DataGridView, "Text1Zeile2")
        FORM_MAIN.prmBodytext3 = CurrentText(My.Settings.UseSText3, FormWriteInvoice.Bodytext3DataGridView, "Text1Zeile3")
        FORM_MAIN.prmBodytext4 = CurrentText(My.Settings.UseSText4, FormWriteInvoice.Bodytext4DataGridView, "Text1Zeile4")

        ' A deadline prints its text and the due date; else the chosen pay method, where item 0 is
        ' cash, which counts as paid on the invoice date.
        FORM_MAIN.PaidYN = False
        If FormWriteInvoice.CheckBoxDeadline.Checked Then
            FORM_MAIN.prmTermsOfPayment = My.Settings.DeadlineText & " " & FORM_MAIN.prmDueDate.ToShortDateString
        ElseIf FormWriteInvoice.ListBoxPayment.SelectedIndex = 0 Then
            FORM_MAIN.PaidYN = True
            FORM_MAIN.prmTermsOfPayment = If(LCase(My.Settings.Language) = "de", My.Settings.CashPaymentTextDE, My.Settings.CashPaymentTextEN)
        ElseIf FormWriteInvoice.ListBoxPayment.SelectedIndex > 0 Then
            FORM_MAIN.prmTermsOfPayment = FormWriteInvoice.ListBoxPayment.SelectedItem.ToString
        Else
            FORM_MAIN.prmTermsOfPayment = ""
        End If

        Dim firstName As String = FORM_MAIN.prmFirstName, lastName As String = FORM_MAIN.prmLastName
        If Not My.Settings.FirstNameFirst Then
            firstName = FORM_MAIN.prmLastName
            lastName = FORM_MAIN.prmFirstName
        End If
        If Not FormWriteInvoice.CheckBoxCompany.Checked AndAlso My.Settings.TitleAndName Then
            firstName = FormWriteInvoice.TextBoxTitle.Text.Trim & " " & firstName
        End If

        Dim parameters As New List(Of ReportParameter)
        For i = 0 To 3
            parameters.Add(New ReportParameter("prmTax" & i, CStr(tax(i))))
            parameters.Add(New ReportParameter("prmTaxAmount" & i, CStr(TaxAmount(i))))
            parameters.Add(New ReportParameter("prmTotalPriceNet" & i, CStr(TotalPriceNet(i))))
        Next
        parameters.AddRange({New ReportParameter("prmCustomerNumber", FORM_MAIN.prmCustomerNumber.Trim),
            New ReportParameter("prmCustomerAnrede", FORM_MAIN.prmCustomerAnrede.Trim),
            New ReportParameter("prmCompanyName", FORM_MAIN.prmCompanyName.Trim),
            New ReportParameter("prmFirstName", firstName.Trim),
            New ReportParameter("prmLastName", lastName.Trim),
            New ReportParameter("prmCustomerAddress", FORM_MAIN.prmCustomerAddress.Trim),
            New ReportParameter("prmCustomerCity", FORM_MAIN.prmCustomerCity.Trim),
            New ReportParameter("prmCustomerCountry", FORM_MAIN.prmCustomerCountry.Trim),
            New ReportParameter("prmCustomerUID", FORM_MAIN.prmCustomerUID.Trim),
            New ReportParameter("prmCustomerTaxID", FORM_MAIN.prmCustomerTaxID.Trim),
            New ReportParameter("prmInvoiceSender", strSender),
            New ReportParameter("prmInvoiceDate", FORM_MAIN.prmInvoiceDate.ToShortDateString),
            New ReportParameter("prmDueDate", FORM_MAIN.prmDueDate.ToShortDateString),
            New ReportParameter("prmTermsOfPayment", FORM_MAIN.prmTermsOfPayment),
            New ReportParameter("prmTaxLine", FORM_MAIN.prmTotalAmountLine),
            New ReportParameter("prmFooter1", strFooter1),
            New ReportParameter("prmFooter2", strFooter2),
            New ReportParameter("prmInvoiceNumber", FORM_MAIN.prmInvoiceNumber.Trim),
            New ReportParameter("prmIntroduction", FORM_MAIN.prmIntroduction),
            New ReportParameter("prmBodytext1", FORM_MAIN.prmBodytext1),
            New ReportParameter("prmBodytext2", FORM_MAIN.prmBodytext2),
            New ReportParameter("prmBodytext3", FORM_MAIN.prmBodytext3),
            New ReportParameter("prmBodytext4", FORM_MAIN.prmBodytext4),
            New ReportParameter("prmLogoImageValue", strLogo)})
        Try
            ReportViewerInvoice.LocalReport.SetParameters(parameters)
        Catch ex As Exception
            MsgBox("Parameter" & vbLf & ex.Message)
        End Try

        ButtonPrintLayout.Checked = My.Settings.ButtonInvoiceLayout
        ReportViewerInvoice.SetDisplayMode(If(My.Settings.ButtonInvoiceLayout, DisplayMode.PrintLayout, DisplayMode.Normal))
        ReportViewerInvoice.ZoomMode = My.Settings.InvoiceZoomMode
        If ReportViewerInvoice.ZoomMode = ZoomMode.Percent Then ReportViewerInvoice.ZoomPercent = My.Settings.InvoiceZoomPercent
        Me.Text = FORM_MAIN.prmInvoiceNumber
        Try
            ReportViewerInvoice.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The sum of a column over the InvoiceDetails lines of one rate, 0 where no line has it. The
    ''' rate is rounded to TaxFormat decimals, as the lines hold it.
    ''' </summary>
    Private Function SumByRate(ByVal column As String, ByVal rate As Single) As Double
        OleDbCommand1.CommandText = "SELECT SUM(" & column & ") FROM InvoiceDetails WHERE TaxRate = ?"
        OleDbCommand1.Parameters.Clear()
        OleDbCommand1.Parameters.AddWithValue("?", Math.Round(CDbl(rate), CInt(My.Settings.TaxFormat)))
        Dim sum As Object = OleDbCommand1.ExecuteScalar()
        Return If(IsDBNull(sum), 0, Math.Round(CDbl(sum), 2))
    End Function

    ''' <summary>
    ''' The text of the row chosen in one of FormWriteInvoice's text grids, or "" when its check box
    ''' setting is off or no row is chosen.
    ''' </summary>
    Private Function CurrentText(ByVal use As Boolean, ByVal grid As DataGridView, ByVal column As String) As String
        If Not use Then Return ""
        Try
            Return grid.CurrentRow.Cells(column).Value.ToString.Trim
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub ButtonPrintLayout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintLayout.Click
        My.Settings.ButtonInvoiceLayout = ButtonPrintLayout.Checked
        ReportViewerInvoice.SetDisplayMode(If(ButtonPrintLayout.Checked, DisplayMode.PrintLayout, DisplayMode.Normal))
    End Sub

    Private Sub ButtonPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPDF.Click
        If Saved Then
            MessageBox.Show(FORM_MAIN.rm.GetString("String1"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            SavePDFInvoice()
        End If
    End Sub

    Private Sub ButtonPrintInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintInvoice.Click
        ReportViewerInvoice.PrintDialog()
        If Not Saved Then SavePDFInvoice()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the PDF and the database rows; only when both succeed does the invoice count as saved
    ''' and the counts, stock and signing follow.
    ''' </summary>
    Private Sub SavePDFInvoice()
        PDFInvoiceID = My.Settings.SelectedInvoiceDBName.Trim & FormWriteInvoice.DatumPrefix & "_" & FORM_MAIN.strINumber
        Dim pdfPath As String = My.Settings.PDFInvoicePath & "\" & PDFInvoiceID & ".pdf"
        Dim deviceInfo As String = "<DeviceInfo><OutputFormat>PDF</OutputFormat>" &
            If(My.Settings.A4Format, "<PageWidth>210mm</PageWidth><PageHeight>297mm</PageHeight>", "<PageWidth>8.5in</PageWidth><PageHeight>11in</PageHeight>") &
            "<MarginTop>10mm</MarginTop><MarginLeft>10mm</MarginLeft><MarginRight>10mm</MarginRight><MarginBottom>10mm</MarginBottom></DeviceInfo>"
        Try
            Dim warnings As Warning() = Nothing
            Using pdf As New FileStream(pdfPath, FileMode.Create)
                ReportViewerInvoice.LocalReport.Render("PDF", deviceInfo, Function(name, extension, encoding, mimeType, willSeek) pdf, warnings)
            End Using
            SaveInvoiceInDatabase()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Saved = True
        LabelSaved.Visible = True
        Try
            FORM_MAIN.CountInvoices()
            FORM_MAIN.GetInvoicesPeriod()
        Catch ex As Exception
        End Try
        ' The customer's list shows the billed delivery note or offer as invoiced at once, as
        ' FormReportDeliveryNote does for an offer turned into a delivery note; left as it was, it
        ' let the same note be billed again.
        If DialogCustomers.TabControlCustomerDetails.Visible Then
            Try
                If FORM_MAIN.LieferscheinVerrechnen Then DialogCustomers.RefreshLieferscheinList()
                If FORM_MAIN.OffertVerrechnen Then DialogCustomers.RefreshAngeboteList()
            Catch ex As Exception
            End Try
        End If
        If My.Settings.ReduceStockWhen = "1" Then
            Try
                FormWriteInvoice.LagerstandVerringern()
            Catch ex As Exception
            End Try
        End If
        SignPDF(pdfPath)
    End Sub

    ''' <summary>
    ''' Writes the Invoices row (UPDATE where PDFInvoiceID exists, else INSERT), then marks the
    ''' delivery note or offer that this invoice bills.
    ''' </summary>
    Private Sub SaveInvoiceInDatabase()
        Dim user As String = My.User.Name
        Dim customerNo As Integer
        Integer.TryParse(FORM_MAIN.prmCustomerNumber.Trim, customerNo)
        Dim customerName As String = If(FORM_MAIN.prmCompanyName = "", FORM_MAIN.prmLastName, FORM_MAIN.prmCompanyName)
        Dim memo As String = If(FormWriteInvoice.InvoiceMemoText, "").Trim
        FormWriteInvoice.CalcTotalPriceNet()
        Dim net As Double = Math.Round(FormWriteInvoice.TotalAmountNet, 2), gross As Double = Math.Round(FormWriteInvoice.TotalAmount, 2)
        ' Reminders fall due the reminder days after the due date; a cash invoice or a customer
        ' without reminders gets none.
        Dim reminders As Boolean = Not (FORM_MAIN.PaidYN OrElse FormWriteInvoice.NoReminderCheckBox.Checked)
        FORM_MAIN.OverdueDate1 = FORM_MAIN.prmDueDate.AddDays(FormWriteInvoice.NumericUpDownReminder.Value)
        FORM_MAIN.OverdueDate2 = FORM_MAIN.prmDueDate.AddDays(My.Settings.ReminderDays2)
        FORM_MAIN.OverdueDate3 = FORM_MAIN.prmDueDate.AddDays(My.Settings.ReminderDays3)

        ' PDFInvoiceID, the key, is the last value of both statements.
        Dim columns As String() = {"strInvoiceNo", "InvoiceDate", "CustomerName", "CustomerNo", "InvoiceTotalNet", "TaxAmount",
            "InvoiceReceivableDebit", "tax0", "TaxAmount0", "tax1", "TaxAmount1", "tax2", "TaxAmount2", "tax3", "TaxAmount3",
            "PaidYN", "PaymentReceivedDate", "IssuedByCompUser", "DueDate", "OverdueDate1", "OverdueDate2", "OverdueDate3",
            "strMemoM", "strMemoText", "strDocType"}
        Dim values As Object() = {FORM_MAIN.ShortInvoiceNumber, FORM_MAIN.prmInvoiceDate, customerName, customerNo, net, Math.Round(gross - net, 2),
            gross, tax(0), TaxAmount(0), tax(1), TaxAmount(1), tax(2), TaxAmount(2), tax(3), TaxAmount(3),
            FORM_MAIN.PaidYN, If(FORM_MAIN.PaidYN, CObj(FORM_MAIN.prmInvoiceDate), DBNull.Value), user, FORM_MAIN.prmDueDate,
            If(reminders, CObj(FORM_MAIN.OverdueDate1), DBNull.Value), If(reminders, CObj(FORM_MAIN.OverdueDate2), DBNull.Value), If(reminders, CObj(FORM_MAIN.OverdueDate3), DBNull.Value),
            If(memo = "", "", "M"), memo, If(My.Settings.GutschriftSchreiben, "G", "R"), PDFInvoiceID}

        OleDbConnectionInvoices.Open()
        Try
            If ExecuteInvoices("UPDATE Invoices SET " & String.Join(" = ?, ", columns) & " = ? WHERE PDFInvoiceID = ?", values) = 0 Then
                ExecuteInvoices("INSERT INTO Invoices (" & String.Join(", ", columns) & ", PDFInvoiceID) VALUES (" & String.Join(", ", Enumerable.Repeat("?", values.Length)) & ")", values)
            End If
            If FORM_MAIN.LieferscheinVerrechnen Then
                ExecuteInvoices("UPDATE DeliveryNotes SET Invoiced = ?, strInvoiceNo = ?, PDFInvoiceID = ?, InvoiceDate = ?, InvoicedByCompUser = ? WHERE PDFDeliveryNoteID = ?",
                    {"Y", FORM_MAIN.ShortInvoiceNumber, PDFInvoiceID, FORM_MAIN.prmInvoiceDate, user, FORM_MAIN.LSVerrDeliveryNote})
            End If
            If FORM_MAIN.OffertVerrechnen Then
                ExecuteInvoices("UPDATE Offerte SET InvoicedYN = ?, strInvoiceNo = ?, PDFInvoiceID = ?, InvoiceDate = ?, InvoicedByCompUser = ? WHERE PDFOffertID = ?",
                    {"Y", FORM_MAIN.ShortInvoiceNumber, PDFInvoiceID, FORM_MAIN.prmInvoiceDate, user, FORM_MAIN.OffertVerrOffertID})
            End If
        Finally
            OleDbConnectionInvoices.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs one statement on the period database with the values bound in order; returns the rows
    ''' it changed.
    ''' </summary>
    Private Function ExecuteInvoices(ByVal sql As String, ByVal values As Object()) As Integer
        OleDbCommandInvoices.CommandText = sql
        OleDbCommandInvoices.Parameters.Clear()
        For Each value As Object In values
            OleDbCommandInvoices.Parameters.AddWithValue("?", value)
        Next
        Return OleDbCommandInvoices.ExecuteNonQuery()
    End Function

    ''' <summary>
    ''' Starts the signing program of the settings with the PDF's path in quotes, as
    ''' DialogSignDocument does; "None" signs nothing.
    ''' </summary>
    Private Sub SignPDF(ByVal pdfPath As String)
        Dim signer As String
        Select Case My.Settings.SigningSoftware
            Case "DigiSigner"
                signer = My.Settings.DigiSignerStartPath
            Case "Aloaha"
                signer = My.Settings.AloahaSignerStartPath
            Case "asignPDF"
                signer = My.Settings.asignPDFStartPath
            Case "Other"
                signer = My.Settings.OtherSigningSoftwareStartPath
            Case Else
                Exit Sub
        End Select
        Try
            Process.Start(signer, """" & pdfPath & """")
        Catch ex As Exception
            MessageBox.Show(FORM_MAIN.rm.GetString("String70"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
