' Shows a delivery note in a local report viewer and saves it as a PDF file and as database rows.
' Load collects the report's inputs from several places: VAT rates from FormWriteDeliveryNote,
' per-rate sums and company texts from the store database, and text fields from FORM_MAIN,
' FormWriteDeliveryNote and FormWriteInvoice. It passes them as report parameters. Saving runs in
' a fixed order: SavePDFLieferschein renders through CreateStream, SaveLieferscheinInDatabase
' writes the note header, SaveAllDelNoteDetails copies every detail row, and SetOffertIntoLSDone
' may then mark the source offer. The class fields PDFLieferscheinID, strLieferscheinNo,
' CustomerNumber and CustomerName are filled by the header save and read by the two later steps.
' LabelSaved.Visible acts as the shared saved flag for closing, saving and printing.
Imports System.Text
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Globalization


''' <summary>
''' The form reads other form instances (FORM_MAIN, FormWriteDeliveryNote, FormWriteInvoice) as they
''' stand when it loads, so those must already hold the note, customer and payment data.
''' </summary>
Public Class FormReportDeliveryNote

    ''' <summary>
    ''' Looks up message and label texts by key at run time. ResourceManager.GetString returns
    ''' Nothing for a key that is not in the set.
    ''' </summary>
    Dim rm As System.Resources.ResourceManager = New System.Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly())

#Region "DECLARATIONS"

    ''' <summary>
    ''' Rates of the first four rows of the VAT table, in row order. Unused slots stay 0, so with
    ''' only two VAT rows, slots 2 and 3 both query lines whose TaxRate is 0.
    ''' </summary>
    Private tax0 As Single = 0
    Private strtax0 As String = ""
    Private tax1 As Single = 0
    Private strtax1 As String = ""
    Private tax2 As Single = 0
    Private strtax2 As String = ""
    Private tax3 As Single = 0
    Private strtax3 As String = ""

    ''' <summary>
    ''' Sum of the TaxAmount column in DelNoteDetails for the rate in the same slot. It is 0 when
    ''' the rate has no lines or the query fails.
    ''' </summary>
    Private TaxAmount0 As Double = 0
    Private strTaxAmount0 As String = ""
    Private TaxAmount1 As Double = 0
    Private strTaxAmount1 As String = ""
    Private TaxAmount2 As Double = 0
    Private strTaxAmount2 As String = ""
    Private TaxAmount3 As Double = 0
    Private strTaxAmount3 As String = ""

    ''' <summary>
    ''' Sum of the TotalPriceNet column in DelNoteDetails for the rate in the same slot, filled the
    ''' same way as the TaxAmount sums.
    ''' </summary>
    Private TotalPriceNet0 As Double = 0
    Private strTotalPriceNet0 As String = ""
    Private TotalPriceNet1 As Double = 0
    Private strTotalPriceNet1 As String = ""
    Private TotalPriceNet2 As Double = 0
    Private strTotalPriceNet2 As String = ""
    Private TotalPriceNet3 As Double = 0
    Private strTotalPriceNet3 As String = ""

    ''' <summary>
    ''' Holds the file stream that CreateStream opens during Render. SavePDFLieferschein closes it
    ''' and sets the field back to Nothing once rendering ends.
    ''' </summary>
    Private m_streams As IList(Of System.IO.Stream)

    ''' <summary>
    ''' Key of this note in DeliveryNotes, AllDelNoteDetails and the Offerte link. It is set in
    ''' SaveLieferscheinInDatabase before the detail and offer updates read it.
    ''' </summary>
    Private PDFLieferscheinID As String
    ''' <summary>
    ''' Short note number from FORM_MAIN.ShortLieferscheinNumber, written to the strDeliveryNoteNo
    ''' and strDelNoteNo columns.
    ''' </summary>
    Private strLieferscheinNo As String
    ''' <summary>
    ''' Spliced into the SQL text as a bare number, so it must stay an Integer. It is 0 when the
    ''' customer number text cannot be converted.
    ''' </summary>
    Private CustomerNumber As Integer
    ''' <summary>
    ''' Company name, or the last name when FORM_MAIN.prmCompanyName is an empty string.
    ''' </summary>
    Private CustomerName As String

#End Region

    'define status on activated
    Private Sub FormReportDeliveryNote_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        ' The writing form may be closed or disposed already, so a failure while resetting its
        ' cursor is ignored.
        Try
            FormWriteDeliveryNote.Cursor = Cursors.Default
        Catch ex As Exception
        End Try

        ' Hides the wait indicator that the main form shows while the report opens.
        FORM_MAIN.StatusLabelWait.Visible = False
        'clear status text
        FORM_MAIN.StatusLabelWait.Text = ""
    End Sub
    'before form closes
    Private Sub FormReportDeliveryNote_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the wait indicator again in case the form closes before it was ever activated.
        FORM_MAIN.StatusLabelWait.Visible = False
        FORM_MAIN.StatusLabelWait.Text = ""
        Try
            ' Disposes the form and its report viewer once closed, so the next open starts from a
            ' fresh Load.
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    'choose if to save pdf before form closes
    Private Sub FormReportDeliveryNote_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The save prompt appears only while the note is unsaved. Once LabelSaved is visible, the
        ' form closes without asking.
        If LabelSaved.Visible = False Then
            ' Yes saves, No closes without saving, and Cancel keeps the form open.
            Select Case MessageBox.Show(rm.GetString("String111"), "BusinessManager", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                Case DialogResult.Yes
                    ' PerformClick runs the same path as the PDF button. Cancelling the close
                    ' keeps the form on screen, so the user sees the result and closes again;
                    ' after a successful save there is no further prompt.
                    ButtonPDF.PerformClick()
                    e.Cancel = True
                Case DialogResult.No
                    Try
                        ' Window size and zoom are stored only on this branch. Closing an already
                        ' saved note, or choosing Yes, keeps the previously stored values.
                        My.Settings.RepLieferscheinHeight = Me.Height
                        My.Settings.RepLieferscheinWidth = Me.Width
                    Catch ex As Exception
                    End Try
                    Try
                        My.Settings.LieferscheinZoomMode = ReportViewerLieferschein.ZoomMode
                    Catch ex As Exception
                    End Try
                    Try
                        'save zoom percentage
                        If (ReportViewerLieferschein.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent) Then
                            ' A percentage is worth storing only in Percent mode; the other zoom
                            ' modes size the page themselves.
                            My.Settings.LieferscheinZoomPercent = ReportViewerLieferschein.ZoomPercent.ToString()
                        End If
                    Catch ex As Exception
                    End Try
                ' Cancel stops the close and leaves the note unsaved.
                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Builds all report inputs in order: window, connections, report file, VAT rates, sums,
    ''' company texts, logo, text parameters, names, then SetParameters, dataset fills and view
    ''' mode. Each step has its own Try, so a failing step leaves its defaults and the later steps
    ''' still run.
    ''' </summary>
    Private Sub FormReportDeliveryNote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim status1 As String

        Dim MyPoint As System.Drawing.Point
        ' A location of (0,0) is taken to mean the form was not positioned, so it is centred on
        ' screen.
        Try
            MyPoint = New System.Drawing.Point(0, 0)
            If Me.Location = MyPoint Then Me.CenterToScreen()
        Catch ex As Exception
        End Try
        Try
            ' Restores the size stored by FormClosing. A failing setting is ignored and the
            ' designer size remains.
            Me.Height = My.Settings.RepLieferscheinHeight
            Me.Width = My.Settings.RepLieferscheinWidth
        Catch ex As Exception
        End Try

        Try
            ' The adapters and OleDbConnection1 read from the store database.
            ' OleDbConnectionInvoices is the invoices database, which the save methods later write
            ' to.
            DelNoteDetailsTableAdapter.Connection.ConnectionString = getConnStore()
            CompanyTableAdapter.Connection.ConnectionString = getConnStore()
            OleDbConnection1.ConnectionString = getConnStore()
        Catch ex As Exception
        End Try
        Try
            OleDbConnectionInvoices.ConnectionString = getConnInvoices()
        Catch ex As Exception
        End Try

        Try
            ' For A4, "de"/"DE" picks the German report file and every other language picks the
            ' English one. Any other format always uses Delivery_LtEN.rdlc, whatever the language.
            ' The file is looked up under My.Settings.ReportPath.
            If My.Settings.A4Format = True Then
                Select Case My.Settings.Language
                    Case "de", "DE"
                        ReportViewerLieferschein.LocalReport.ReportPath = My.Settings.ReportPath & "\" & My.Settings.LieferscheinReportDE
                    Case "en", "EN"
                        ReportViewerLieferschein.LocalReport.ReportPath = My.Settings.ReportPath & "\" & My.Settings.LieferscheinReportEN
                    Case Else
                        ReportViewerLieferschein.LocalReport.ReportPath = My.Settings.ReportPath & "\" & My.Settings.LieferscheinReportEN
                End Select
            Else
                ReportViewerLieferschein.LocalReport.ReportPath = My.Settings.ReportPath & "\" & "Delivery_LtEN.rdlc"
            End If

        Catch ex As Exception
        End Try

        'get tax rates from VAT table 
        status1 = ""
        ' Starting at -1 lets the first increment give index 0 for the first row.
        i = -1
        Try
            Dim tableVAT As DataTable
            Dim rowVAT As DataRow
            tableVAT = FormWriteDeliveryNote.StoreDataSetVAT.Tables("VAT")
            ' Only the first four rows fill a slot, and later rows are passed over. Column 1 is
            ' read as text and converted implicitly to Single. If that conversion fails, the slot
            ' keeps 0.
            For Each rowVAT In tableVAT.Rows
                i = i + 1
                Select Case i
                    Case 0
                        Try
                            tax0 = rowVAT.Item(1).ToString()
                        Catch ex As Exception
                        End Try
                    Case 1
                        Try
                            tax1 = rowVAT.Item(1).ToString()
                        Catch ex As Exception
                        End Try
                    Case 2
                        Try
                            tax2 = rowVAT.Item(1).ToString()
                        Catch ex As Exception
                        End Try
                    Case 3
                        Try
                            tax3 = rowVAT.Item(1).ToString()
                        Catch ex As Exception
                        End Try
                End Select
            Next rowVAT
        Catch ex As Exception
        End Try

        'calculate tax and total amounts per tax rate
        Dim strAmount0 As String = String.Empty
        Dim strAmount1 As String = String.Empty
        Dim strAmount2 As String = String.Empty

        Try
            ' False converts to 0, which is ConnectionState.Closed, so the connection is opened
            ' only when it is closed.
            If OleDbConnection1.State = False Then
                OleDbConnection1.Open()
            End If
            Dim strSQLTaxAmount0 As String
            Try
                ' The rate is formatted with en-US so the SQL literal always has a point as
                ' decimal separator, with TaxFormat deciding the number of decimals. For example,
                ' a rate of 7.7 with TaxFormat 1 gives format F1 and the query ends in "TaxRate =
                ' 7.7". The formatted rate must equal the stored value exactly, or the line is not
                ' matched.
                strSQLTaxAmount0 = "SELECT SUM(TaxAmount) FROM DelNoteDetails WHERE TaxRate = " & tax0.ToString("F" & My.Settings.TaxFormat, New CultureInfo("en-US"))
                OleDbCommand1.CommandText = strSQLTaxAmount0
                ' SUM over no matching rows returns DBNull. Converting it to Double throws, and
                ' the Catch sets the sum to 0.
                TaxAmount0 = OleDbCommand1.ExecuteScalar
            Catch ex As Exception
                TaxAmount0 = 0
            End Try
            Dim strSQLTotalPriceNet0 As String
            Try
                ' Uses the same formatted rate as the tax sum, so the net and tax sums of a slot
                ' describe the same lines. Two slots with equal rates get equal sums.
                strSQLTotalPriceNet0 = "SELECT SUM(TotalPriceNet) FROM DelNoteDetails WHERE TaxRate = " & tax0.ToString("F" & My.Settings.TaxFormat, New CultureInfo("en-US"))
                OleDbCommand1.CommandText = strSQLTotalPriceNet0
                TotalPriceNet0 = OleDbCommand1.ExecuteScalar
            Catch ex As Exception
                TotalPriceNet0 = 0
            End Try
            Dim strSQLTaxAmount1 As String
            Try
                strSQLTaxAmount1 = "SELECT SUM(TaxAmount) FROM DelNoteDetails WHERE TaxRate = " & tax1.ToString("F" & My.Settings.TaxFormat, New CultureInfo("en-US"))
                OleDbCommand1.CommandText = strSQLTaxAmount1
                TaxAmount1 = OleDbCommand1.ExecuteScalar
            Catch ex As Exception
                TaxAmount1 = 0
            End Try
            Dim strSQLTotalPriceNet1 As String
            Try
                strSQLTotalPriceNet1 = "SELECT SUM(TotalPriceNet) FROM DelNoteDetails WHERE TaxRate = " & tax1.ToString("F" & My.Settings.TaxFormat, New CultureInfo("en-US"))
                OleDbCommand1.CommandText = strSQLTotalPriceNet1
                TotalPriceNet1 = OleDbCommand1.ExecuteScalar
            Catch ex As Exception
                TotalPriceNet1 = 0
            End Try

            Dim strSQLTotalTaxAmount2 As String
            Try
                strSQLTotalTaxAmount2 = "SELECT SUM(TaxAmount) FROM DelNoteDetails WHERE TaxRate = " & tax2.ToString("F" & My.Settings.TaxFormat, New CultureInfo("en-US"))
                OleDbCommand1.CommandText = strSQLTotalTaxAmount2
                TaxAmount2 = OleDbCommand1.ExecuteScalar
            Catch ex As Exception
                TaxAmount2 = 0
            End Try
            Dim strSQLTotalPriceNet2 As String
            Try
                strSQLTotalPriceNet2 = "SELECT SUM(TotalPriceNet) FROM DelNoteDetails WHERE TaxRate = " & tax2.ToString("F" & My.Settings.TaxFormat, New CultureInfo("en-US"))
                OleDbCommand1.CommandText = strSQLTotalPriceNet2
                TotalPriceNet2 = OleDbCommand1.ExecuteScalar
            Catch ex As Exception
                TotalPriceNet2 = 0
            End Try
            Dim strSQLTotalTaxAmount3 As String
            Try
                strSQLTotalTaxAmount3 = "SELECT SUM(TaxAmount) FROM DelNoteDetails WHERE TaxRate = " & tax3.ToString("F" & My.Settings.TaxFormat, New CultureInfo("en-US"))
                OleDbCommand1.CommandText = strSQLTotalTaxAmount3
                TaxAmount3 = OleDbCommand1.ExecuteScalar
            Catch ex As Exception
                TaxAmount3 = 0
            End Try

            Dim strSQLTotalPriceNet3 As String
            Try
                strSQLTotalPriceNet3 = "SELECT SUM(TotalPriceNet) FROM DelNoteDetails WHERE TaxRate = " & tax3.ToString("F" & My.Settings.TaxFormat, New CultureInfo("en-US"))
                OleDbCommand1.CommandText = strSQLTotalPriceNet3
                TotalPriceNet3 = OleDbCommand1.ExecuteScalar
            Catch ex As Exception
                TotalPriceNet3 = 0
            End Try
            'get company data
            Dim strSQLfooter1 As String
            Try
                ' The company row is chosen by My.Settings.MyCompanyNo. Its Footer1 text goes to
                ' prmFooter1 through strAmount0.
                strSQLfooter1 = "SELECT Footer1 FROM Company WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommand1.CommandText = strSQLfooter1
                strAmount0 = OleDbCommand1.ExecuteScalar
            Catch ex As Exception
                strAmount0 = ""
            End Try
            Dim strSQLSender As String
            Try
                ' The Sender text of the same company row goes to prmInvoiceSender through
                ' strAmount2.
                strSQLSender = "SELECT Sender FROM Company WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommand1.CommandText = strSQLSender
                strAmount2 = OleDbCommand1.ExecuteScalar
            Catch ex As Exception
                strAmount2 = ""
            End Try

        Catch ex As Exception
        Finally
            ' Closing here lets getLogoImagePath open the same connection again right after.
            OleDbConnection1.Close()
        End Try

        'get logo image path
        Dim imgPath As String = ""
        Try
            ' getLogoImagePath returns Nothing for a missing logo. VB compares Nothing equal to
            ' "", so that case also selects NoLogo.png. The "file:" prefix makes the path a file
            ' URI; for example, ImagePath C:\img with Logo1 a.png gives file:C:\img\a.png.
            imgPath = getLogoImagePath()
            Select Case imgPath
                Case ""
                    imgPath = "file:" & My.Settings.ImagePath & "\" & "NoLogo.png"
                Case Else
                    imgPath = "file:" & imgPath
            End Select
        Catch ex As Exception
        End Try

        'Introduction
        If My.Settings.IntroductionLS = False Then
            ' Each optional text is empty when its setting is off. Otherwise it is taken from the
            ' current row of the matching grid on FormWriteDeliveryNote. A grid without a current
            ' row, or a null cell, throws, and the text stays empty.
            FORM_MAIN.prmLSIntroduction = ""
        Else
            Try
                FORM_MAIN.prmLSIntroduction = ""
                FORM_MAIN.prmLSIntroduction = FormWriteDeliveryNote.DataGridViewIntroduction.CurrentRow.Cells("ColumnIntroduction").Value.ToString.Trim
            Catch ex As Exception
                FORM_MAIN.prmLSIntroduction = ""
            End Try
        End If
        '2st bodytext
        If My.Settings.CheckBoxT2 = False Then
            ' Same pattern for the second text block: setting CheckBoxT2, grid DataGridView2,
            ' column Text1Column.
            FORM_MAIN.prmLSBodytext1 = ""
        Else
            Try
                FORM_MAIN.prmLSBodytext1 = ""
                FORM_MAIN.prmLSBodytext1 = FormWriteDeliveryNote.DataGridView2.CurrentRow.Cells("Text1Column").Value.ToString.Trim
            Catch ex As Exception
                FORM_MAIN.prmLSBodytext1 = ""
            End Try
        End If
        '3st bodytext
        If My.Settings.CheckBoxT3 = False Then
            FORM_MAIN.prmLSBodytext2 = ""
        Else
            Try
                FORM_MAIN.prmLSBodytext2 = ""
                FORM_MAIN.prmLSBodytext2 = FormWriteDeliveryNote.DataGridView3.CurrentRow.Cells("Text2Column").Value.ToString.Trim
            Catch ex As Exception
                FORM_MAIN.prmLSBodytext2 = ""
            End Try
        End If
        '4st bodytext
        If My.Settings.CheckBoxT4 = False Then
            FORM_MAIN.prmLSBodytext3 = ""
        Else
            Try
                FORM_MAIN.prmLSBodytext3 = ""
                FORM_MAIN.prmLSBodytext3 = FormWriteDeliveryNote.DataGridView4.CurrentRow.Cells("Text3Column").Value.ToString.Trim
            Catch ex As Exception
                FORM_MAIN.prmLSBodytext3 = ""
            End Try
        End If
        '1st additional bodytext
        If My.Settings.CheckBoxAT1 = False Then
            FORM_MAIN.prmLSBodytext4 = ""
        Else
            Try
                FORM_MAIN.prmLSBodytext4 = ""
                FORM_MAIN.prmLSBodytext4 = FormWriteDeliveryNote.DataGridView5.CurrentRow.Cells("AddText1Column").Value.ToString.Trim
            Catch ex As Exception
                FORM_MAIN.prmLSBodytext4 = ""
            End Try
        End If
        '2st additional bodytext
        If My.Settings.CheckBoxAT2 = False Then
            FORM_MAIN.prmLSBodytext5 = ""
        Else
            Try
                FORM_MAIN.prmLSBodytext5 = ""
                FORM_MAIN.prmLSBodytext5 = FormWriteDeliveryNote.DataGridView6.CurrentRow.Cells("AddText2Column").Value.ToString.Trim
            Catch ex As Exception
                FORM_MAIN.prmLSBodytext5 = ""
            End Try
        End If
        FORM_MAIN.prmLSDeliveryHeaderline = String.Empty
        ' The shipping fields come straight from the writing form's text boxes, trimmed.
        FORM_MAIN.prmLSDeliveryHeaderline = FormWriteDeliveryNote.TextBoxHeaderline.Text.ToString.Trim
        FORM_MAIN.prmLSDeliveryStreet = String.Empty
        FORM_MAIN.prmLSDeliveryStreet = FormWriteDeliveryNote.TextBoxShippingStreet.Text.ToString.Trim
        FORM_MAIN.prmLSDeliveryCity = String.Empty
        FORM_MAIN.prmLSDeliveryCity = FormWriteDeliveryNote.TextBoxShippingCity.Text.ToString.Trim
        FORM_MAIN.prmLSDeliveryPhone = String.Empty
        ' The phone gets the resource label prefix only when a separate shipping address is
        ' checked and a phone was entered. Otherwise the raw, possibly empty, text is used.
        If FormWriteDeliveryNote.CheckBoxShipAddress.Checked = True And FormWriteDeliveryNote.TextBoxShippingPhone.Text <> String.Empty Then
            FORM_MAIN.prmLSDeliveryPhone = rm.GetString("String90") & " " & FormWriteDeliveryNote.TextBoxShippingPhone.Text.ToString.Trim
        Else
            FORM_MAIN.prmLSDeliveryPhone = FormWriteDeliveryNote.TextBoxShippingPhone.Text.ToString.Trim
        End If
        FORM_MAIN.prmLSDeliveryComments = String.Empty
        FORM_MAIN.prmLSDeliveryComments = FormWriteDeliveryNote.TextBoxShippingComments.Text.ToString.Trim
        FORM_MAIN.prmLSCustomerNumber = String.Empty
        ' The customer number shown on the note is the resource label, a space, then the trimmed
        ' number from FORM_MAIN.
        FORM_MAIN.prmLSCustomerNumber = rm.GetString("String89") & " " & FORM_MAIN.prmCustomerNumber.Trim

        'payment and duedate
        If FormWriteInvoice.CheckBoxDeadline.Checked = True Then
            'n days after the invoice date
            FORM_MAIN.prmTermsOfPayment = My.Settings.DeadlineText & " " & FORM_MAIN.prmDueDate
        Else
            'cash, direct debit, otherwise
            Try
                ' Index 0 of the invoice form's payment list selects the cash text for the
                ' language, English for any language but "de". Any other index uses the list text
                ' itself. With no selection the index is -1, SelectedItem is Nothing and the
                ' exception leaves the previous terms unchanged.
                Dim paymentItemSelected As Integer = FormWriteInvoice.ListBoxPayment.SelectedIndex
                If paymentItemSelected = 0 Then
                    Select Case My.Settings.Language
                        Case "en"
                            FORM_MAIN.prmTermsOfPayment = My.Settings.CashPaymentTextEN
                        Case "de"
                            FORM_MAIN.prmTermsOfPayment = My.Settings.CashPaymentTextDE
                        Case Else
                            FORM_MAIN.prmTermsOfPayment = My.Settings.CashPaymentTextEN
                    End Select
                Else
                    FORM_MAIN.prmTermsOfPayment = FormWriteInvoice.ListBoxPayment.SelectedItem.ToString
                End If
            Catch ex As Exception
            End Try
        End If

        'change names (local copies: FORM_MAIN's keep the family name that is stored)
        Dim firstName As String = FORM_MAIN.prmFirstName, lastName As String = FORM_MAIN.prmLastName
        ' When the last name goes first, the two local slots are swapped. For example, first name
        ' A and last name B give prmFirstName "B" and prmLastName "A". FORM_MAIN's own fields are
        ' not changed.
        If My.Settings.FirstNameFirst = False Then
            firstName = FORM_MAIN.prmLastName
            lastName = FORM_MAIN.prmFirstName
        End If
        ' The title is added only for private customers (company box unchecked) when TitleAndName
        ' is on. In both name orders it is put before whatever the first slot holds, so title T
        ' with the swapped example gives "T B".
        If FormWriteDeliveryNote.CheckBoxCompany.Checked = False Then
            If My.Settings.TitleAndName = True Then
                If My.Settings.FirstNameFirst = True Then
                    firstName = FormWriteDeliveryNote.TextBoxTitle.Text.Trim & " " & firstName
                Else
                    firstName = FormWriteDeliveryNote.TextBoxTitle.Text.Trim & " " & firstName
                End If
            End If
        End If
        '========================================
        If My.Settings.ShowShippingAddress = False Then
            ' This replaces the header line read from TextBoxHeaderline above. Hidden shipping
            ' address means empty; shown means the settings text for the language, English for
            ' anything but de/DE.
            FORM_MAIN.prmLSDeliveryHeaderline = ""
        ElseIf My.Settings.ShowShippingAddress = True Then
            Dim strLang As String = My.Settings.Language
            If strLang = "en" Or strLang = "EN" Then
                FORM_MAIN.prmLSDeliveryHeaderline = My.Settings.LieferanschriftHeaderlineEN
            ElseIf strLang = "de" Or strLang = "DE" Then
                FORM_MAIN.prmLSDeliveryHeaderline = My.Settings.LieferanschriftHeaderlineDE
            Else
                FORM_MAIN.prmLSDeliveryHeaderline = My.Settings.LieferanschriftHeaderlineEN
            End If
        End If

        Try
            ' Each name must match a parameter defined in the report file, or SetParameters throws
            ' and the exception is swallowed. Numbers are passed as text made by implicit
            ' conversion in the current culture. Several names are shared with the invoice report;
            ' for example, prmInvoiceNumber carries the delivery note number.
            Dim reportParameters As Microsoft.Reporting.WinForms.ReportParameter() = {
            New Microsoft.Reporting.WinForms.ReportParameter("prmTax0", tax0), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTax1", tax1), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTax2", tax2), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTax3", tax3), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTaxAmount0", TaxAmount0), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTaxAmount1", TaxAmount1), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTaxAmount2", TaxAmount2), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTaxAmount3", TaxAmount3), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTotalPriceNet0", TotalPriceNet0), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTotalPriceNet1", TotalPriceNet1), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTotalPriceNet2", TotalPriceNet2), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTotalPriceNet3", TotalPriceNet3), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSCustomerNumber", FORM_MAIN.prmLSCustomerNumber.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmCustomerAnrede", FORM_MAIN.prmCustomerAnrede.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmCompanyName", FORM_MAIN.prmCompanyName.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmFirstName", firstName.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLastName", lastName.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmCustomerAddress", FORM_MAIN.prmCustomerAddress.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmCustomerCity", FORM_MAIN.prmCustomerCity.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmCustomerCountry", FORM_MAIN.prmCustomerCountry.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmCustomerUID", FORM_MAIN.prmCustomerUID.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmCustomerTaxID", FORM_MAIN.prmCustomerTaxID.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmInvoiceSender", strAmount2.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmInvoiceDate", FORM_MAIN.prmLieferscheinDate), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmDueDate", FORM_MAIN.prmDueDate), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmTaxLine", FORM_MAIN.prmTotalAmountLine.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmFooter1", strAmount0.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmFooter2", strAmount1.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmInvoiceNumber", FORM_MAIN.prmLieferscheinNumber.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSIntroduction", FORM_MAIN.prmLSIntroduction.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSBodytext1", FORM_MAIN.prmLSBodytext1.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSBodytext2", FORM_MAIN.prmLSBodytext2.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSBodytext3", FORM_MAIN.prmLSBodytext3.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSBodytext4", FORM_MAIN.prmLSBodytext4.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSBodytext5", FORM_MAIN.prmLSBodytext5.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSDeliveryHeaderline", FORM_MAIN.prmLSDeliveryHeaderline.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSDeliveryStreet", FORM_MAIN.prmLSDeliveryStreet.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSDeliveryCity", FORM_MAIN.prmLSDeliveryCity.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSDeliveryPhone", FORM_MAIN.prmLSDeliveryPhone.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLSDeliveryComments", FORM_MAIN.prmLSDeliveryComments.Trim), _
            New Microsoft.Reporting.WinForms.ReportParameter("prmLogoImageValue", imgPath)}
            ' Parameters must be set before RefreshReport below renders the report.
            Me.ReportViewerLieferschein.LocalReport.SetParameters(reportParameters)
        Catch ex As Exception
        End Try
        Try
            ' This table feeds the report body. SaveAllDelNoteDetails later copies the same
            ' in-memory rows, so what is shown is what gets stored.
            Me.DelNoteDetailsTableAdapter.Fill(Me.DataSet_Store_DelNoteDetails.DelNoteDetails)
        Catch ex As Exception
        End Try
        Try
            ' Fills the company dataset that the report can bind to, from the store connection set
            ' above.
            Me.CompanyTableAdapter.Fill(Me.StoreDataSetCompany.Company)
        Catch ex As Exception
        End Try
        Try
            ' Sets a starting mode and zoom. The settings read below override them when they load.
            Me.ReportViewerLieferschein.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)
            Me.ReportViewerLieferschein.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Catch ex As Exception
        End Try
        Try
            ' The layout toggle stored by ButtonPrintLayout_Click is applied to the checked state
            ' of the button and to the viewer mode.
            Select Case My.Settings.ButtonInvoiceLayout
                Case False
                    ButtonPrintLayout.Checked = False
                    Me.ReportViewerLieferschein.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)
                Case True
                    ButtonPrintLayout.Checked = True
                    Me.ReportViewerLieferschein.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                Case Else
            End Select
        Catch ex As Exception
        End Try

        Try
            ' Zoom is restored from the InvoiceZoomMode setting. The percentage is applied only in
            ' Percent mode, because other modes compute their own size.
            Me.ReportViewerLieferschein.ZoomMode = My.Settings.InvoiceZoomMode
        Catch ex As Exception
        End Try
        Try
            If (ReportViewerLieferschein.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent) Then
                Me.ReportViewerLieferschein.ZoomPercent = My.Settings.InvoiceZoomPercent
            End If
        Catch ex As Exception
        End Try
        Try
            ' The window title shows the note number.
            Me.Text = FORM_MAIN.prmLieferscheinNumber
        Catch ex As Exception
        End Try

        Try
            ' Renders the report with the parameters and data set above.
            Me.ReportViewerLieferschein.RefreshReport()
        Catch ex As Exception
        End Try

        ' A hidden LabelSaved marks the note as unsaved for FormClosing, ButtonPDF_Click and
        ' printing.
        LabelSaved.Visible = False
        LabelSaved.Text = rm.GetString("String88")

        Try
            Me.ReportViewerLieferschein.RefreshReport()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Reads Logo1 of the company My.Settings.MyCompanyNo and joins it to ImagePath. Returns
    ''' Nothing when the value is empty, DBNull or the query fails.
    ''' </summary>
    Private Function getLogoImagePath()
        ' Declared without a return type, the function returns Object, and Load treats the result
        ' as a string.
        Dim strImagePath As String
        Dim sLogo1Path As String = String.Empty
        Try
            If OleDbConnection1.State = False Then
                OleDbConnection1.Open()
            End If
            ' The company id is passed as a positional parameter. The Finally clears it, so the
            ' string-built queries that reuse OleDbCommand1 start with no parameters.
            Dim strSQLLogo1 As String = "SELECT Logo1 FROM Company WHERE CompanyID = ?"
            OleDbCommand1.CommandText = strSQLLogo1
            OleDbCommand1.Parameters.AddWithValue("CompanyID", My.Settings.MyCompanyNo)
            sLogo1Path = OleDbCommand1.ExecuteScalar
        Catch ex As Exception
        Finally
            OleDbCommand1.Parameters.Clear()
            OleDbConnection1.Close()
        End Try
        ' A missing company row makes ExecuteScalar return Nothing, which also compares equal to
        ' String.Empty, so that case also returns Nothing.
        If sLogo1Path = String.Empty Then
            Return Nothing
        End If
        ' For example, ImagePath C:\img and Logo1 a.png give C:\img\a.png.
        strImagePath = My.Settings.ImagePath & "\" & sLogo1Path
        Return strImagePath
    End Function
    ''' <summary>
    ''' The en-US short date puts the month first, the order Jet SQL reads # date literals in. The
    ''' result is therefore the same whatever the user's culture.
    ''' </summary>
    Private Function getDatStr(ByVal dat As DateTime) As String
        Dim ci As CultureInfo = New CultureInfo("en-US")
        Return "#" & dat.ToString("d", ci) & "#"
    End Function
    ''' <summary>
    ''' Formats with two decimals and a point, with no group separator. For example, 1234.5 becomes
    ''' "1234.50", and a product number 42 becomes "42.00". The save methods use it for every
    ''' numeric literal they splice into SQL.
    ''' </summary>
    Public Function getBetragStr(ByVal Betrag As Decimal) As String
        Dim ci As CultureInfo = New CultureInfo("en-US")
        Return Betrag.ToString("F2", ci)
    End Function
    'add a text value as the next positional parameter of the invoices command
    Private Sub AddTextParameter(ByVal value As String)
        ' OLE DB matches ? placeholders by position, not by name, so the order of calls must
        ' follow the order of ? in the command text. Nothing is replaced by an empty string
        ' because the columns do not accept null.
        OleDbCommandInvoices.Parameters.AddWithValue("?", If(value, String.Empty))
    End Sub


    'close form
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        ' Close raises FormClosing, so an unsaved note still gets the save prompt.
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    'save PDF in database
    Private Sub ButtonPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPDF.Click
        ' A note that was already saved is not saved twice; the user only gets an information
        ' message.
        If LabelSaved.Visible = True Then
            MessageBox.Show(rm.GetString("String87"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Try
                ' Any error not handled inside the save is swallowed here, and LabelSaved stays
                ' hidden.
                SavePDFLieferschein()
            Catch ex As Exception
            End Try
        End If
    End Sub
    'save PDF document and save in database
    Private Sub SavePDFLieferschein()
        ' Renders on A4 (210 x 297 mm) with 10 mm margins on every side, regardless of the page
        ' size set in the report file.
        Dim deviceInfo As String = "<DeviceInfo>" & _
                 "  <OutputFormat>PDF</OutputFormat>" & _
                 "  <PageWidth>210mm</PageWidth>" & _
                 "  <PageHeight>297mm</PageHeight>" & _
                 "  <MarginTop>10mm</MarginTop>" & _
                 "  <MarginLeft>" & 10 & "mm</MarginLeft>" & _
                 "  <MarginRight>" & 10 & "mm</MarginRight>" & _
                 "  <MarginBottom>10mm</MarginBottom>" & _
                 "</DeviceInfo>"
        Dim warnings As Microsoft.Reporting.WinForms.Warning() = Nothing
        ' Tracks whether Render succeeded, so the streams are still closed before the method
        ' returns on failure.
        Dim rendered As Boolean = True

        Try
            ' Render calls CreateStream to get the output stream and writes the PDF into it. A
            ' failure here is reported, and the database save below is skipped.
            ReportViewerLieferschein.LocalReport.Render("PDF", deviceInfo, AddressOf CreateStream, warnings)
        Catch ex As Exception
            rendered = False
            MsgBox(ex.Message)
        End Try

        ' Closing the stream flushes and releases the PDF file before the database rows that point
        ' to it are written.
        Try
            If m_streams IsNot Nothing Then
                For Each pdfStream As Stream In m_streams
                    pdfStream.Close()
                Next
            End If
            m_streams = Nothing
        Catch ex As Exception
        End Try

        Try
            m_streams = Nothing
        Catch ex As Exception
        End Try

        ' After a failed render, no rows are written, LabelSaved stays hidden and stock is not
        ' touched.
        If Not rendered Then
            Exit Sub
        End If

        Try
            ' An error from the header or detail save is shown and ends the method. The counters
            ' and the stock reduction below then do not run.
            SaveLieferscheinInDatabase()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Try
            ' Refreshes the main form's note count and period display after the new rows exist.
            FORM_MAIN.CountLieferscheine()
        Catch ex As Exception
        End Try
        Try
            FORM_MAIN.GetLieferscheinPeriod()
        Catch ex As Exception
        End Try

        ' Stock is reduced only when LSReduceStockWhen is "1", and only after a save that did not
        ' throw.
        Select Case My.Settings.LSReduceStockWhen
            Case "1"
                Try
                    FormWriteDeliveryNote.LagerstandVerringern()
                Catch ex As Exception
                End Try
            Case Else
        End Select

    End Sub
    ''' <summary>
    ''' Render calls this for its output. The file is PDFLieferscheinPath\ + database name +
    ''' DatumPrefix + "_" + strLieferscheinNumber + "." + extension. For example, database name DB,
    ''' prefix P, number 15 and extension pdf give DBP_15.pdf. FileMode.Create overwrites an
    ''' existing file with that name.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As Encoding, _
            ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        Try
            Dim strFileName As String
            strFileName = My.Settings.PDFLieferscheinPath & "\" & My.Settings.SelectedInvoiceDBName.Trim & FormWriteDeliveryNote.DatumPrefix & "_" & FORM_MAIN.strLieferscheinNumber
            Dim stream As Stream = New FileStream(strFileName & "." & fileNameExtension, FileMode.Create)
            ' The list is recreated on every callback, so it holds only the stream from the latest
            ' call. On an error Nothing is returned and Render fails, which SavePDFLieferschein
            ' reports.
            m_streams = New List(Of Stream)
            m_streams.Add(stream)
            Return stream
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    'save new Lieferschien in Business20XX.mdb
    Private Sub SaveLieferscheinInDatabase()
        'save the InvoiceHeader data
        Dim sCurrentUser As String = My.User.Name.ToString()
        ' Reads the note date from FORM_MAIN through implicit conversion to DateTime.
        Dim datLieferscheinDate As DateTime = FORM_MAIN.prmLieferscheinDate
        'have to define and set these fields -- cannot insert null values
        Dim strInvoiceMemoText As String = String.Empty
        Dim strInvoiceMemoM As String = String.Empty
        ' When the memo is blank, both strMemoM and strMemoText are stored empty. Otherwise the
        ' text is stored with the flag "M".
        If FormWriteDeliveryNote.LSMemoText.Trim() = String.Empty Then
            strInvoiceMemoM = String.Empty
        Else
            strInvoiceMemoText = FormWriteDeliveryNote.LSMemoText.Trim()
            strInvoiceMemoM = "M"
        End If
        'calculate net and gross totals
        Dim TotalAmount As Double = FormWriteDeliveryNote.TotalAmount
        Dim strInvoiceTotalGross As String = ""
        ' The tax total is the difference of the writing form's totals. For example, a gross of
        ' 107.70 and a net of 100.00 give 7.70.
        Dim TotalNet As Double = FormWriteDeliveryNote.CalcTotalPriceNet
        Dim strInvoiceTotalNet As String = ""
        Dim TotalTax As Double = TotalAmount - TotalNet
        Dim strInvoiceTotalTax As String = ""
        'set variables for data saving
        Try
            ' The trimmed text is converted implicitly to Integer, so " 42 " becomes 42. An empty
            ' or non-numeric value throws, and the number becomes 0.
            CustomerNumber = FORM_MAIN.prmCustomerNumber.Trim
        Catch ex As Exception
            CustomerNumber = 0
        End Try
        CustomerName = FORM_MAIN.prmCompanyName.Trim
        If FORM_MAIN.prmCompanyName = "" Then
            CustomerName = FORM_MAIN.prmLastName
        End If
        ' For example, DatumPrefix P and strDNNumber 15 give P_15. With database name DB prefixed
        ' below, the ID becomes DBP_15.
        PDFLieferscheinID = FormWriteDeliveryNote.DatumPrefix & "_" & FORM_MAIN.strDNNumber
        'prefix database name [! in line below, strDNNumber does not contain db name !]
        PDFLieferscheinID = My.Settings.SelectedInvoiceDBName.Trim() & PDFLieferscheinID
        strLieferscheinNo = FORM_MAIN.ShortLieferscheinNumber
        strInvoiceTotalNet = getBetragStr(TotalNet)
        strInvoiceTotalTax = getBetragStr(TotalTax)
        strInvoiceTotalGross = getBetragStr(TotalAmount)
        ' The InvoiceDate column gets this locally formatted date. DeliveryNoteDate uses the
        ' ready-made FORM_MAIN.strLieferscheinTransDate instead.
        Dim strLieferscheinTransDate As String = getDatStr(FORM_MAIN.LSOfferteInvoiceDate)

        ' Open runs outside any Try here, so a connection failure propagates to
        ' SavePDFLieferschein, whose Try shows it. LabelSaved then stays hidden, the note still
        ' counts as unsaved, and no stock is reduced.
        If OleDbConnectionInvoices.State = ConnectionState.Closed Then
            OleDbConnectionInvoices.Open()
        End If

        'insert delivery note into DeliveryNotes table
        Try
            Try
                    ' With "Y", the invoice columns are filled from FORM_MAIN's LSOfferte fields.
                    ' Otherwise Invoiced is written as the literal 'N' and the invoice columns are
                    ' left out. Dates, customer number and totals are spliced in as literals; all
                    ' text goes through ? parameters.
                    Select Case FORM_MAIN.LSOfferteInvoicedYN
                        Case "Y"
                            Dim strSQLInsert As String
                            strSQLInsert = "INSERT INTO DeliveryNotes " & _
                            "(strDeliveryNoteNo, " & _
                            "DeliveryNoteDate, " & _
                            "CustomerName, " & _
                            "intCustomerNo, " & _
                            "PDFDeliveryNoteID, " & _
                            "TotalNet, " & _
                            "TotalGross, " & _
                            "IssuedByCompUser, " & _
                            "strMemoM, " & _
                            "strMemoText, " & _
                            "Invoiced, " & _
                            "strInvoiceNo, " & _
                            "PDFInvoiceID, " & _
                            "InvoiceDate, " & _
                            "InvoicedByCompUser) VALUES (" & _
                            "?, " & _
                            FORM_MAIN.strLieferscheinTransDate & ", " & _
                            "?, " & _
                            CustomerNumber & ", " & _
                            "?, " & _
                            strInvoiceTotalNet & ", " & _
                            strInvoiceTotalGross & ", " & _
                            "?, " & _
                            "?, " & _
                            "?, " & _
                            "?, " & _
                            "?, " & _
                            "?, " & _
                            strLieferscheinTransDate & ", " & _
                            "?)"
                            OleDbCommandInvoices.CommandText = strSQLInsert
                            OleDbCommandInvoices.Parameters.Clear()
                            ' Ten parameters for ten placeholders, in column order: note number,
                            ' customer name, PDF ID, user, memo flag, memo text, Invoiced, invoice
                            ' number, invoice PDF ID, invoicing user.
                            AddTextParameter(strLieferscheinNo)
                            AddTextParameter(CustomerName)
                            AddTextParameter(PDFLieferscheinID)
                            AddTextParameter(sCurrentUser)
                            AddTextParameter(strInvoiceMemoM)
                            AddTextParameter(strInvoiceMemoText)
                            AddTextParameter(FORM_MAIN.LSOfferteInvoicedYN)
                            AddTextParameter(FORM_MAIN.LSOffertestrInvoiceNo)
                            AddTextParameter(FORM_MAIN.LSOffertePDFInvoiceID)
                            AddTextParameter(FORM_MAIN.LSOfferteInvoicedByCompUser)
                            OleDbCommandInvoices.ExecuteNonQuery()
                        Case Else
                            Dim strSQLInsert As String
                            strSQLInsert = "INSERT INTO DeliveryNotes " & _
                            "(strDeliveryNoteNo, " & _
                            "DeliveryNoteDate, " & _
                            "CustomerName, " & _
                            "intCustomerNo, " & _
                            "PDFDeliveryNoteID, " & _
                            "TotalNet, " & _
                            "TotalGross, " & _
                            "IssuedByCompUser, " & _
                            "strMemoM, " & _
                            "strMemoText, " & _
                            "Invoiced) VALUES (" & _
                            "?, " & _
                            FORM_MAIN.strLieferscheinTransDate & ", " & _
                            "?, " & _
                            CustomerNumber & ", " & _
                            "?, " & _
                            strInvoiceTotalNet & ", " & _
                            strInvoiceTotalGross & ", " & _
                            "?, " & _
                            "?, " & _
                            "?, " & _
                            "'N')"
                            OleDbCommandInvoices.CommandText = strSQLInsert
                            OleDbCommandInvoices.Parameters.Clear()
                            ' Six parameters for the six placeholders of the shorter insert, in
                            ' the same order as the first six above.
                            AddTextParameter(strLieferscheinNo)
                            AddTextParameter(CustomerName)
                            AddTextParameter(PDFLieferscheinID)
                            AddTextParameter(sCurrentUser)
                            AddTextParameter(strInvoiceMemoM)
                            AddTextParameter(strInvoiceMemoText)
                            OleDbCommandInvoices.ExecuteNonQuery()
                    End Select

            Catch Excep As Exception
                'update the DeliveryNotes table
                Try
                    ' Any exception from the insert leads here, such as a duplicate key when the
                    ' same note was saved before. The existing row is then overwritten, matched by
                    ' PDFDeliveryNoteID.
                    Select Case FORM_MAIN.LSOfferteInvoicedYN
                        Case "Y"
                            Dim strSQLUpdate As String
                            strSQLUpdate = "UPDATE DeliveryNotes SET " & _
                            "strDeliveryNoteNo = ?, " & _
                            "DeliveryNoteDate = " & FORM_MAIN.strLieferscheinTransDate & ", " & _
                            "PDFDeliveryNoteID = ?, " & _
                            "CustomerName = ?, " & _
                            "intCustomerNo = " & CustomerNumber & ", " & _
                            "TotalNet = " & strInvoiceTotalNet & ", " & _
                            "TotalGross = " & strInvoiceTotalGross & ", " & _
                            "IssuedByCompUser = ?, " & _
                            "strMemoM = ?, " & _
                            "strMemoText = ?, " & _
                            "Invoiced = ?, " & _
                            "strInvoiceNo = ?, " & _
                            "PDFInvoiceID = ?, " & _
                            "InvoiceDate = " & strLieferscheinTransDate & ", " & _
                            "InvoicedByCompUser = ? " & _
                            "WHERE PDFDeliveryNoteID = ?"
                            OleDbCommandInvoices.CommandText = strSQLUpdate
                            OleDbCommandInvoices.Parameters.Clear()
                            ' Eleven parameters. Here the PDF ID comes before the customer name,
                            ' unlike the insert, and the last one fills the WHERE clause.
                            AddTextParameter(strLieferscheinNo)
                            AddTextParameter(PDFLieferscheinID)
                            AddTextParameter(CustomerName)
                            AddTextParameter(sCurrentUser)
                            AddTextParameter(strInvoiceMemoM)
                            AddTextParameter(strInvoiceMemoText)
                            AddTextParameter(FORM_MAIN.LSOfferteInvoicedYN)
                            AddTextParameter(FORM_MAIN.LSOffertestrInvoiceNo)
                            AddTextParameter(FORM_MAIN.LSOffertePDFInvoiceID)
                            AddTextParameter(FORM_MAIN.LSOfferteInvoicedByCompUser)
                            AddTextParameter(PDFLieferscheinID)
                            OleDbCommandInvoices.ExecuteNonQuery()
                        Case Else
                            Dim strSQLUpdate As String
                            strSQLUpdate = "UPDATE DeliveryNotes SET " & _
                            "strDeliveryNoteNo = ?, " & _
                            "DeliveryNoteDate = " & FORM_MAIN.strLieferscheinTransDate & ", " & _
                            "PDFDeliveryNoteID = ?, " & _
                            "CustomerName = ?, " & _
                            "intCustomerNo = " & CustomerNumber & ", " & _
                            "TotalNet = " & strInvoiceTotalNet & ", " & _
                            "TotalGross = " & strInvoiceTotalGross & ", " & _
                            "IssuedByCompUser = ?, " & _
                            "strMemoM = ?, " & _
                            "strMemoText = ? " & _
                            "WHERE PDFDeliveryNoteID = ?"
                            OleDbCommandInvoices.CommandText = strSQLUpdate
                            OleDbCommandInvoices.Parameters.Clear()
                            ' Seven parameters: the six SET values, with the PDF ID second, then
                            ' the PDF ID again for the WHERE clause.
                            AddTextParameter(strLieferscheinNo)
                            AddTextParameter(PDFLieferscheinID)
                            AddTextParameter(CustomerName)
                            AddTextParameter(sCurrentUser)
                            AddTextParameter(strInvoiceMemoM)
                            AddTextParameter(strInvoiceMemoText)
                            AddTextParameter(PDFLieferscheinID)
                            OleDbCommandInvoices.ExecuteNonQuery()
                    End Select
                Catch ix As Exception
                    ' A failed update only shows a message. The method then goes on to save the
                    ' detail rows.
                    MsgBox(ix.Message)
                End Try
            End Try
        Finally
            ' Closes even after an error. SaveAllDelNoteDetails opens the connection again.
            OleDbConnectionInvoices.Close()
        End Try

        Try
            ' Rethrowing passes a detail save failure to SavePDFLieferschein, so the line below
            ' that shows LabelSaved is skipped.
            SaveAllDelNoteDetails()
        Catch ex As Exception
            Throw
        End Try
        ' LabelSaved.Visible serves as the saved flag. FormClosing asks to save while it is
        ' hidden, and ButtonPDF_Click refuses a second save once it is shown. It is shown even
        ' when the note's own insert and update failed, because those errors only end in a
        ' message box.
        LabelSaved.Visible = True
    End Sub

    'save ALL delivery note details from DelNoteDetails table in database in PDF table AllDelNoteDetails
    'and update Offerte table if necesary
    Private Sub SaveAllDelNoteDetails()
        '---------------------------------------------------------------------------------------------------
        If OleDbConnectionInvoices.State = ConnectionState.Closed Then
            ' Reopens the invoices connection that SaveLieferscheinInDatabase closed in its
            ' Finally.
            OleDbConnectionInvoices.Open()
        End If
        'first delete all entries of this delivery note in AllDelNoteDetails table
        Try
            ' Old detail rows with this ID are removed first, so saving again replaces them
            ' instead of adding duplicates. A failed delete is ignored, and the inserts then add
            ' to whatever rows remain.
            Dim strSQLDelete As String
            strSQLDelete = "DELETE FROM AllDelNoteDetails " & _
            "WHERE PDFDeliveryNoteID = ?"
            OleDbCommandInvoices.CommandText = strSQLDelete
            OleDbCommandInvoices.Parameters.Clear()
            AddTextParameter(PDFLieferscheinID)
            OleDbCommandInvoices.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        '
        '--------------------------------------retrieve delivery note details from DelNoteDetails table
        '--------------------------------------to fill PDFDelNoteDocument AllDelNoteDetails table
        Dim tableLieferschein As DataTable
        Dim rowLieferschein As DataRow
        Dim dblQuantity As Decimal
        Dim strdblQuantity As String
        Dim strstrUnits As String
        Dim dblUnitWeight As Double
        Dim strdblUnitWeight As String
        Dim dblTotalWeight As Double
        Dim strdblTotalWeight As String
        Dim strstrProductNo As String
        Dim intiProductNo As Integer
        Dim strstrProductNoText As String
        Dim strstrDescription As String
        Dim dblPriceNet As Double
        Dim strdblPriceNet As String
        Dim dblDiscountRate As Double
        Dim strdblDiscountRate As String
        Dim dblTotalPriceNet As Double
        Dim strdblTotalPriceNet As String
        Dim dblTaxRate As Double
        Dim strdblTaxRate As String
        Dim dblTaxAmount As Double
        Dim strdblTaxAmount As String
        Dim dblTotalPriceGross As Double
        Dim strdblTotalPriceGross As String
        Try
            ' start with a delivery note and read through the delivery note row by row
            dblQuantity = Nothing
            strdblQuantity = String.Empty
            strstrUnits = String.Empty
            dblUnitWeight = 0
            strdblUnitWeight = String.Empty
            dblTotalWeight = 0
            strdblTotalWeight = String.Empty
            intiProductNo = 0
            strstrProductNo = String.Empty
            strstrProductNoText = String.Empty
            strstrDescription = String.Empty
            dblPriceNet = 0
            strdblPriceNet = String.Empty
            dblDiscountRate = 0
            strdblDiscountRate = String.Empty
            dblTotalPriceNet = 0
            strdblTotalPriceNet = String.Empty
            dblTaxRate = 0
            strdblTaxRate = String.Empty
            dblTaxAmount = 0
            strdblTaxAmount = String.Empty
            dblTotalPriceGross = 0
            strdblTotalPriceGross = String.Empty
            ' This is the table filled in Load, so it holds the same rows that the report showed.
            tableLieferschein = Me.DataSet_Store_DelNoteDetails.Tables("DelNoteDetails")
            Try
                For Each rowLieferschein In tableLieferschein.Rows
                    Try
                        ' A DBNull quantity fails the cast and is written as the SQL literal NULL.
                        ' Weights and product number work the same way. Prices, discount, rates
                        ' and amounts fall back to 0 instead.
                        dblQuantity = rowLieferschein.Item("Quantity")
                        strdblQuantity = getBetragStr(dblQuantity)
                    Catch
                        strdblQuantity = "NULL"
                    End Try
                    Try
                        ' A DBNull text column fails the cast and is stored as an empty string
                        ' through its parameter.
                        strstrUnits = rowLieferschein.Item("Units")
                    Catch
                        strstrUnits = String.Empty
                    End Try
                    Try
                        dblUnitWeight = rowLieferschein.Item("UnitWeight")
                        strdblUnitWeight = getBetragStr(dblUnitWeight)
                    Catch
                        strdblUnitWeight = "NULL"
                    End Try
                    Try
                        dblTotalWeight = rowLieferschein.Item("TotalWeight")
                        strdblTotalWeight = getBetragStr(dblTotalWeight)
                    Catch
                        strdblTotalWeight = "NULL"
                    End Try
                    Try
                        ' The product number is formatted like an amount, so 42 is written as
                        ' 42.00 into the ProductNo column.
                        intiProductNo = rowLieferschein.Item("ProductNo")
                        strstrProductNo = getBetragStr(intiProductNo)
                    Catch
                        strstrProductNo = "NULL"
                    End Try
                    Try
                        strstrProductNoText = rowLieferschein.Item("ProductNoText")
                    Catch
                        strstrProductNoText = String.Empty
                    End Try
                    Try
                        strstrDescription = rowLieferschein.Item("Description")
                    Catch
                        strstrDescription = String.Empty
                    End Try
                    Try
                        dblPriceNet = rowLieferschein.Item("PriceNet")
                        strdblPriceNet = getBetragStr(dblPriceNet)
                    Catch
                        strdblPriceNet = "0"
                    End Try
                    Try
                        dblDiscountRate = rowLieferschein.Item("DiscountRate")
                        strdblDiscountRate = getBetragStr(dblDiscountRate)
                    Catch
                        strdblDiscountRate = "0"
                    End Try
                    Try
                        dblTotalPriceNet = rowLieferschein.Item("TotalPriceNet")
                        strdblTotalPriceNet = getBetragStr(dblTotalPriceNet)
                    Catch
                        strdblTotalPriceNet = "0"
                    End Try
                    Try
                        dblTaxRate = rowLieferschein.Item("TaxRate")
                        strdblTaxRate = getBetragStr(dblTaxRate)
                    Catch
                        strdblTaxRate = "0"
                    End Try
                    Try
                        dblTaxAmount = rowLieferschein.Item("TaxAmount")
                        strdblTaxAmount = getBetragStr(dblTaxAmount)
                    Catch
                        strdblTaxAmount = "0"
                    End Try
                    Try
                        dblTotalPriceGross = rowLieferschein.Item("TotalPriceGross")
                        strdblTotalPriceGross = getBetragStr(dblTotalPriceGross)
                    Catch
                        strdblTotalPriceGross = "0"
                    End Try
                    'add new row to AllDelNoteDetails table
                    Try
                        Dim strSQLInsert As String
                        ' The detail rows share the header's note number, PDF ID, customer and
                        ' DeliveryNoteDate (FORM_MAIN.strLieferscheinTransDate), which ties them
                        ' to the DeliveryNotes row.
                        strSQLInsert = "INSERT INTO AllDelNoteDetails " &
                        "(Quantity, " &
                        "Units, " &
                        "UnitWeight, " &
                        "TotalWeight, " &
                        "ProductNo, " &
                        "ProductNoText, " &
                        "Description, " &
                        "PriceNet, " &
                        "DiscountRate, " &
                        "TotalPriceNet, " &
                        "TaxRate, " &
                        "TaxAmount, " &
                        "TotalPriceGross, " &
                        "strDeliveryNoteNo, " &
                        "DeliveryNoteDate, " &
                        "PDFDeliveryNoteID, " &
                        "CustomerName, " &
                        "intCustomerNo) VALUES (" &
                        strdblQuantity & ", " &
                        "?, " &
                        strdblUnitWeight & ", " &
                        strdblTotalWeight & ", " &
                        strstrProductNo & ", " &
                        "?, " &
                        "?, " &
                        strdblPriceNet & ", " &
                        strdblDiscountRate & ", " &
                        strdblTotalPriceNet & ", " &
                        strdblTaxRate & ", " &
                        strdblTaxAmount & ", " &
                        strdblTotalPriceGross & ", " &
                        "?, " &
                        FORM_MAIN.strLieferscheinTransDate & ", " &
                        "?, " &
                        "?, " &
                        CustomerNumber & ")"
                        OleDbCommandInvoices.CommandText = strSQLInsert
                        OleDbCommandInvoices.Parameters.Clear()
                        ' Six parameters in placeholder order: units, product text, description,
                        ' note number, PDF ID, customer name.
                        AddTextParameter(strstrUnits)
                        AddTextParameter(strstrProductNoText)
                        AddTextParameter(strstrDescription)
                        AddTextParameter(strLieferscheinNo)
                        AddTextParameter(PDFLieferscheinID)
                        AddTextParameter(CustomerName)
                        ' A row whose insert fails ends the save, which SavePDFLieferschein shows,
                        ' and the note is not marked as saved.
                        OleDbCommandInvoices.ExecuteNonQuery()
                    Catch ex As Exception
                        Throw
                    End Try
                Next rowLieferschein
            Catch exRows As Exception
                ' Rows inserted before a failing row stay in the table. The delete at the start of
                ' the next save removes them.
                Throw
            End Try
        Catch exOLE As Exception
            Throw
        Finally
            ' The connection is closed whether the loop finished or threw. SetOffertIntoLSDone
            ' opens it again.
            OleDbConnectionInvoices.Close()
        End Try
        'add Offerte information if necessary
        Try
            ' The offer is marked only after every detail row is stored, and only when the note
            ' came from an offer. The flag is cleared so a later save does not mark it again. If
            ' SetOffertIntoLSDone throws, the reset is skipped and the flag stays True.
            If FORM_MAIN.OffertIntoLieferschein = True Then SetOffertIntoLSDone()
            FORM_MAIN.OffertIntoLieferschein = False
        Catch ex As Exception
        End Try
    End Sub

    'update Offerte table if needed
    Private Sub SetOffertIntoLSDone()
        Dim sCurrentUser As String = My.User.Name.ToString()
        '---------------------------------------------------------------------------------------------------
        Try
            ' Points the connection at the invoices database again before opening it; a failure
            ' keeps the current string.
            OleDbConnectionInvoices.ConnectionString = getConnInvoices()
        Catch ex As Exception
        End Try
        If OleDbConnectionInvoices.State = ConnectionState.Closed Then
            OleDbConnectionInvoices.Open()
        End If


        Try
            Dim strSQLUpdate As String
            ' Links the offer whose PDFOffertID equals FORM_MAIN.OffertIntoLSOffertID to this
            ' note: DelNoteYN 'Y', note number, PDF ID, date and user. A failing update is
            ' ignored.
            strSQLUpdate = "UPDATE Offerte SET " & _
            "DelNoteYN = 'Y', " & _
            "strDelNoteNo = ?, " & _
            "PDFDelNoteID = ?, " & _
            "DelNoteDate = " & FORM_MAIN.strLieferscheinTransDate & ", " & _
            "DelNoteByCompUser = ? " & _
            "WHERE PDFOffertID = ?"
            OleDbCommandInvoices.CommandText = strSQLUpdate
            OleDbCommandInvoices.Parameters.Clear()
            AddTextParameter(strLieferscheinNo)
            AddTextParameter(PDFLieferscheinID)
            AddTextParameter(sCurrentUser)
            AddTextParameter(FORM_MAIN.OffertIntoLSOffertID)
            OleDbCommandInvoices.ExecuteNonQuery()
        Catch ex As Exception
        Finally
            OleDbConnectionInvoices.Close()
        End Try
        '-----------------------------------------------------------------------------------------------------------
        If DialogOffertList.Visible = True Then
            ' If the offer list is open, it is reloaded so the new status shows. It is filtered by
            ' the selected customer when DialogSelectOfferte is visible, otherwise loaded by date,
            ' and each reload appends a suffix to its title.
            Try
                DialogOffertList.OfferteTableAdapterManager.Connection.ConnectionString = getConnInvoices()
                DialogOffertList.OfferteTableAdapter.Connection.ConnectionString = getConnInvoices()
                If DialogSelectOfferte.Visible = True Then
                    DialogOffertList.OfferteTableAdapter.FillByCustomerName(DialogOffertList.DataSet_Business20XX_Offerte.Offerte, DialogSelectOfferte.SelectedCustomer)
                    DialogOffertList.Text = DialogOffertList.Text & " - " & DialogSelectOfferte.SelectedCustomer
                Else
                    DialogOffertList.OfferteTableAdapter.FillByDate(DialogOffertList.DataSet_Business20XX_Offerte.Offerte)
                    DialogOffertList.Text = DialogOffertList.Text & " - " & rm.GetString("String96")
                End If
            Catch ex As Exception
            End Try
            ' This call is outside a Try. An exception here reaches the Try in
            ' SaveAllDelNoteDetails, which swallows it and leaves OffertIntoLieferschein set.
            DialogOffertList.RefreshColorstatus()
        End If
        ' The customer dialog's offer list and colour status are refreshed only while its detail
        ' tabs are shown.
        If DialogCustomers.TabControlCustomerDetails.Visible = True Then
            Try
                DialogCustomers.RefreshAngeboteList()
            Catch ex As Exception
            End Try
            Try
                DialogCustomers.RefreshAngebotColorstatus()
            Catch ex As Exception
            End Try
        End If
    End Sub

    'print Note
    Private Sub ButtonPrintNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintNote.Click
        'print
        ReportViewerLieferschein.PrintDialog()
        'save PDF in database if needed
        Try
            ' Printing is followed by the same save path as the PDF button, unless the note is
            ' saved already.
            If LabelSaved.Visible = False Then SavePDFLieferschein()
        Catch ex As Exception
        End Try
    End Sub

    'switch between printLayout and normal layout
    Private Sub ButtonPrintLayout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintLayout.Click
        ' Switches the setting and the viewer together. Load reads the same setting, so the choice
        ' is used the next time a note opens.
        Select Case My.Settings.ButtonInvoiceLayout
            Case False
                My.Settings.ButtonInvoiceLayout = True
                ButtonPrintLayout.Checked = True
                Me.ReportViewerLieferschein.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Case True
                My.Settings.ButtonInvoiceLayout = False
                ButtonPrintLayout.Checked = False
                Me.ReportViewerLieferschein.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)
            Case Else
        End Select
    End Sub

End Class
