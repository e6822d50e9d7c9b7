' Shows a finished offer as a report preview, prints it, saves it as a PDF file and records it in
' the invoices database. The Load handler reads up to four VAT rates from FormWriteOffert, sums
' each rate's tax and net amounts from the OffertDetails table, collects texts, names and payment
' terms from FORM_MAIN and FormWriteOffert, and passes 36 parameters to the report. Saving renders
' the PDF through CreateStream, then SaveOffertInDatabase writes the offer header and
' SaveAllOffertDetails writes its line items. The tax fields filled in Load are reused by the
' save, so Load must run first. LabelSaved being visible is the form's marker that the current
' offer has been stored.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.Runtime.InteropServices

Public Class FormReportOffert

    Dim rm As Resources.ResourceManager = New Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly())
    ''' <summary>
    ''' Slots for at most four VAT rates, filled in Load from the first four rows of the VAT table.
    ''' Each tax field pairs with a text field that SaveOffertInDatabase fills with a two-decimal,
    ''' period-separated string for splicing into SQL.
    ''' </summary>
    Dim tax0 As Single = 0 : Dim strtax0 As String = "" : Dim tax1 As Single = 0 : Dim strtax1 As String = "" : Dim tax2 As Single = 0 : Dim strtax2 As String = "" : Dim tax3 As Single = 0 : Dim strtax3 As String = ""
    ''' <summary>
    ''' Per-rate sum of TaxAmount from OffertDetails, set in Load and set to 0 when a query fails or
    ''' finds no rows.
    ''' </summary>
    Dim TaxAmount0 As Double = 0 : Dim strTaxAmount0 As String = "" : Dim TaxAmount1 As Double = 0 : Dim strTaxAmount1 As String = "" : Dim TaxAmount2 As Double = 0 : Dim strTaxAmount2 As String = "" : Dim TaxAmount3 As Double = 0 : Dim strTaxAmount3 As String = ""
    ''' <summary>
    ''' Per-rate sum of TotalPriceNet from OffertDetails, filled the same way as the tax amounts
    ''' above.
    ''' </summary>
    Dim TotalPriceNet0 As Double = 0 : Dim strTotalPriceNet0 As String = "" : Dim TotalPriceNet1 As Double = 0 : Dim strTotalPriceNet1 As String = "" : Dim TotalPriceNet2 As Double = 0 : Dim strTotalPriceNet2 As String = "" : Dim TotalPriceNet3 As Double = 0 : Dim strTotalPriceNet3 As String = ""
    ''' <summary>
    ''' Holds the file stream that CreateStream opens during rendering; SavePDFOffert closes it and
    ''' sets it back to Nothing after Render returns.
    ''' </summary>
    Private m_streams As IList(Of Stream)
    ''' <summary>
    ''' Set by SaveOffertInDatabase and then read by SaveAllOffertDetails, so the header and its
    ''' line items share the same PDFOffertID, offer number and customer.
    ''' </summary>
    Dim PDFOffertID As String : Dim strOffertNo As String : Dim CustomerNumber As Integer : Dim CustomerName As String

    ''' <summary>
    ''' Each time this form becomes active, FormWriteOffert gets back its default cursor and the
    ''' main form's wait label is hidden and cleared.
    ''' </summary>
    Private Sub FormReportOffert_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            FormWriteOffert.Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As Exception
        End Try
        FORM_MAIN.StatusLabelWait.Visible = False
        FORM_MAIN.StatusLabelWait.Text = ""
    End Sub

    ''' <summary>
    ''' Clears the main form's wait label and disposes this form once it has closed.
    ''' </summary>
    Private Sub FormReportOffert_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FORM_MAIN.StatusLabelWait.Visible = False
        FORM_MAIN.StatusLabelWait.Text = ""
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Asks only while LabelSaved is hidden, meaning the offer is not saved yet. Yes runs a save
    ''' and cancels the close, so the user has to close again; if the save succeeded the label is
    ''' visible and that second close needs no prompt. The window size and zoom are stored only on
    ''' the No branch.
    ''' </summary>
    Private Sub FormReportOffert_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not LabelSaved.Visible Then
            Select Case MessageBox.Show(rm.GetString("String127"), _
      "BusinessManager", MessageBoxButtons.YesNoCancel, _
      MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                Case DialogResult.Yes
                    ButtonSave.PerformClick()
                    e.Cancel = True
                Case DialogResult.No
                    Try
                        My.Settings.RepOffertHeight = Me.Height
                        My.Settings.RepOffertWidth = Me.Width
                    Catch ex As Exception
                    End Try
                    Try
                        My.Settings.OffertZoomMode = ReportViewerOffert.ZoomMode
                    Catch ex As Exception
                    End Try
                    Try
                        ' The zoom percent is stored only in Percent mode, because the other modes
                        ' work out their own scale.
                        If ReportViewerOffert.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent Then
                            My.Settings.OffertZoomPercent = ReportViewerOffert.ZoomPercent.ToString()
                        End If
                    Catch ex As Exception
                    End Try
                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Builds the preview in a fixed order. It sets up the connections and the report file, reads
    ''' the VAT rates, runs the sums, gathers texts and names, sets the parameters, fills the
    ''' datasets, applies the saved view settings and refreshes the report. Most steps catch their
    ''' own errors, so a failing step leaves defaults in place and the rest still run.
    ''' </summary>
    Private Sub FormReportOffert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Dim point As New System.Drawing.Point(0, 0)
            ' A form still at the screen origin is centred before the stored size is applied.
            If Me.Location = point Then
                Me.CenterToScreen()
            End If
        Catch ex As Exception
        End Try

        Try
            Me.Height = My.Settings.RepOffertHeight
            Me.Width = My.Settings.RepOffertWidth
        Catch ex As Exception
        End Try

        Try
            ' The offer lines and the company data come from the store database, while the saved
            ' offer is written through the invoices connection.
            OffertDetailsTableAdapter.Connection.ConnectionString = getConnStore()
            CompanyTableAdapter.Connection.ConnectionString = getConnStore()
            OleDbConnection1.ConnectionString = getConnStore()
        Catch ex As Exception
        End Try
        Try
            OleDbConnectionInvoices.ConnectionString = getConnInvoices()
        Catch ex As Exception
        End Try

        Try
            ' On A4, "de" picks the German report file and every other language picks the English
            ' one. Without A4, the fixed file Offert_LtEN.rdlc is used in every language.
            If My.Settings.A4Format = True Then
                Select Case My.Settings.Language
                    Case "de"
                        ReportViewerOffert.LocalReport.ReportPath = My.Settings.ReportPath + "\" & My.Settings.OffertReportDE
                    Case "en"
                        ReportViewerOffert.LocalReport.ReportPath = My.Settings.ReportPath + "\" & My.Settings.OffertReportEN
                    Case Else
                        ReportViewerOffert.LocalReport.ReportPath = My.Settings.ReportPath + "\" & My.Settings.OffertReportEN
                End Select
            Else
                ReportViewerOffert.LocalReport.ReportPath = My.Settings.ReportPath + "\Offert_LtEN.rdlc"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim pic As String = ""

        ' i starts at -1 so the first VAT row maps to case 0. Rows after the fourth are ignored,
        ' and any rate whose row is missing or whose column 1 text cannot convert to Single stays
        ' 0.
        Dim i As Integer = -1
        Try
            Dim dt2 As DataTable = FormWriteOffert.StoreDataSetVAT.Tables("VAT")
            For Each dr2 As DataRow In dt2.Rows
                i = i + 1
                Select Case i
                    Case 0
                        Try
                            tax0 = dr2(1).ToString()
                        Catch ex As Exception
                        End Try
                    Case 1
                        Try
                            tax1 = dr2(1).ToString()
                        Catch ex As Exception
                        End Try
                    Case 2
                        Try
                            tax2 = dr2(1).ToString()
                        Catch ex As Exception
                        End Try
                    Case 3
                        Try
                            tax3 = dr2(1).ToString()
                        Catch ex As Exception
                        End Try
                End Select
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim strFOOTER1 As String
        Dim strFOOTER2 As String
        Dim strSender As String

        Dim Strsql As String
        strFOOTER1 = System.String.Empty
        strFOOTER2 = System.String.Empty
        strSender = System.String.Empty

        Try
            If OleDbConnection1.State = ConnectionState.Closed Then
                OleDbConnection1.Open()
            End If
            Try
                ' The rate is written with an en-US decimal point and TaxFormat decimals, so rate
                ' 7.5 with TaxFormat 2 gives "TaxRate = 7.50". SUM over no matching rows returns
                ' DBNull, its assignment to Double throws, and the catch sets the sum to 0. The
                ' same pattern repeats for each rate and both columns.
                Strsql = "SELECT SUM(TaxAmount) FROM OffertDetails WHERE TaxRate = " + tax0.ToString("F" & My.Settings.TaxFormat, New System.Globalization.CultureInfo("en-US"))
                OleDbCommand1.CommandText = Strsql
                TaxAmount0 = OleDbCommand1.ExecuteScalar()
            Catch ex As Exception
                TaxAmount0 = 0
            End Try
            Try
                Strsql = "SELECT SUM(TotalPriceNet) FROM OffertDetails WHERE TaxRate = " + tax0.ToString("F" & My.Settings.TaxFormat, New System.Globalization.CultureInfo("en-US"))
                OleDbCommand1.CommandText = Strsql
                TotalPriceNet0 = OleDbCommand1.ExecuteScalar()
            Catch ex As Exception
                TotalPriceNet0 = 0
            End Try
            Try
                Strsql = "SELECT SUM(TaxAmount) FROM OffertDetails WHERE TaxRate = " + tax1.ToString("F" & My.Settings.TaxFormat, New System.Globalization.CultureInfo("en-US"))
                OleDbCommand1.CommandText = Strsql
                TaxAmount1 = OleDbCommand1.ExecuteScalar()
            Catch ex As Exception
                TaxAmount1 = 0
            End Try
            Try
                Strsql = "SELECT SUM(TotalPriceNet) FROM OffertDetails WHERE TaxRate = " + tax1.ToString("F" & My.Settings.TaxFormat, New System.Globalization.CultureInfo("en-US"))
                OleDbCommand1.CommandText = Strsql
                TotalPriceNet1 = OleDbCommand1.ExecuteScalar()
            Catch ex As Exception
                TotalPriceNet1 = 0
            End Try
            Try
                Strsql = "SELECT SUM(TaxAmount) FROM OffertDetails WHERE TaxRate = " + tax2.ToString("F" & My.Settings.TaxFormat, New System.Globalization.CultureInfo("en-US"))
                OleDbCommand1.CommandText = Strsql
                TaxAmount2 = OleDbCommand1.ExecuteScalar()
            Catch ex As Exception
                TaxAmount2 = 0
            End Try
            Try
                Strsql = "SELECT SUM(TotalPriceNet) FROM OffertDetails WHERE TaxRate = " + tax2.ToString("F" & My.Settings.TaxFormat, New System.Globalization.CultureInfo("en-US"))
                OleDbCommand1.CommandText = Strsql
                TotalPriceNet2 = OleDbCommand1.ExecuteScalar()
            Catch ex As Exception
                TotalPriceNet2 = 0
            End Try
            Try
                Strsql = "SELECT SUM(TaxAmount) FROM OffertDetails WHERE TaxRate = " + tax3.ToString("F" & My.Settings.TaxFormat, New System.Globalization.CultureInfo("en-US"))
                OleDbCommand1.CommandText = Strsql
                TaxAmount3 = OleDbCommand1.ExecuteScalar()
            Catch ex As Exception
                TaxAmount3 = 0
            End Try
            Try
                Strsql = "SELECT SUM(TotalPriceNet) FROM OffertDetails WHERE TaxRate = " + tax3.ToString("F" & My.Settings.TaxFormat, New System.Globalization.CultureInfo("en-US"))
                OleDbCommand1.CommandText = Strsql
                TotalPriceNet3 = OleDbCommand1.ExecuteScalar()
            Catch ex As Exception
                TotalPriceNet3 = 0
            End Try

            Try
                ' Footer1 and Sender come from the company row chosen by MyCompanyNo. A DBNull
                ' value throws on assignment and falls back to "".
                Strsql = "SELECT Footer1 FROM Company WHERE CompanyID = " & CInt(My.Settings.MyCompanyNo)
                OleDbCommand1.CommandText = Strsql
                strFOOTER1 = OleDbCommand1.ExecuteScalar()
            Catch ex As Exception
                strFOOTER1 = ""
            End Try

            Try
                Strsql = "SELECT Sender FROM Company WHERE CompanyID = " & CInt(My.Settings.MyCompanyNo)
                OleDbCommand1.CommandText = Strsql
                strSender = OleDbCommand1.ExecuteScalar()
            Catch ex As Exception
                strSender = ""
            End Try

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The Finally closes the connection even after a failure, and getLogoImagePath below
            ' then opens it again for its own query.
            OleDbConnection1.Close()
        End Try

        Dim strLogoPath As String
        strLogoPath = ""
        Try
            strLogoPath = getLogoImagePath()
            ' getLogoImagePath returns Nothing when no logo is stored, and VB string comparison
            ' treats Nothing as equal to "", so that case uses NoLogo.png. The "file:" prefix
            ' turns the path into a file URI for the report's logo parameter.
            Select Case strLogoPath
                Case ""
                    strLogoPath = "file:" + My.Settings.ImagePath + "\NoLogo.png"
                Case Else
                    strLogoPath = "file:" + strLogoPath
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Each optional text block is empty when its setting is off. Otherwise it takes the
        ' current row of its grid on FormWriteOffert, and a grid with no current row or a null
        ' cell throws and also leaves it empty.
        If My.Settings.UseOffertSText1 = False Then
            FORM_MAIN.prmOffertIntroduction = ""
        Else
            Try
                FORM_MAIN.prmOffertIntroduction = ""
                FORM_MAIN.prmOffertIntroduction = FormWriteOffert.OffertIntroductionDataGridView.CurrentRow.Cells("Introduction").Value.ToString().Trim
            Catch ex As Exception
                FORM_MAIN.prmOffertIntroduction = ""
            End Try
        End If

        If My.Settings.UseOffertSText2 = False Then
            FORM_MAIN.prmOffertBodytext1 = ""
        Else
            Try
                FORM_MAIN.prmOffertBodytext1 = ""
                FORM_MAIN.prmOffertBodytext1 = FormWriteOffert.OffertBodytext1DataGridView.CurrentRow.Cells("ColumnText2").Value.ToString().Trim
            Catch ex As Exception
                FORM_MAIN.prmOffertBodytext1 = ""
            End Try
        End If

        If My.Settings.UseOffertSText3 = False Then
            FORM_MAIN.prmOffertBodytext2 = ""
        Else
            Try
                FORM_MAIN.prmOffertBodytext2 = ""
                FORM_MAIN.prmOffertBodytext2 = FormWriteOffert.OffertBodytext2DataGridView.CurrentRow.Cells("ColumnText3").Value.ToString().Trim
            Catch ex As Exception
                FORM_MAIN.prmOffertBodytext2 = ""
            End Try
        End If

        If My.Settings.UseOffertSText4 = False Then
            FORM_MAIN.prmOffertBodytext3 = ""
        Else
            Try
                FORM_MAIN.prmOffertBodytext3 = ""
                FORM_MAIN.prmOffertBodytext3 = FormWriteOffert.OffertBodytext3DataGridView.CurrentRow.Cells("ColumnText4").Value.ToString().Trim
            Catch ex As Exception
                FORM_MAIN.prmOffertBodytext3 = ""
            End Try
        End If

        If My.Settings.UseOffertSText5 = False Then
            FORM_MAIN.prmOffertBodytext4 = ""
        Else
            Try
                FORM_MAIN.prmOffertBodytext4 = ""
                FORM_MAIN.prmOffertBodytext4 = FormWriteOffert.OffertBodytext4DataGridView.CurrentRow.Cells("ColumnText5").Value.ToString().Trim
            Catch ex As Exception
                FORM_MAIN.prmOffertBodytext4 = ""
            End Try
        End If

        If My.Settings.UseOffertSText6 = False Then
            FORM_MAIN.prmOffertBodytext5 = ""
        Else
            Try
                FORM_MAIN.prmOffertBodytext5 = ""
                FORM_MAIN.prmOffertBodytext5 = FormWriteOffert.OffertBodytext5DataGridView.CurrentRow.Cells("ColumnText6").Value.ToString().Trim
            Catch ex As Exception
                FORM_MAIN.prmOffertBodytext5 = ""
            End Try
        End If

        ' This swaps local copies: the shared FORM_MAIN fields keep the family name that is stored.
        Dim firstName As String = FORM_MAIN.prmFirstName, lastName As String = FORM_MAIN.prmLastName
        If My.Settings.FirstNameFirst Then
            'do nothing
        Else
            firstName = FORM_MAIN.prmLastName
            lastName = FORM_MAIN.prmFirstName
        End If

        ' A title is added only for offers that are not addressed to a company. Both
        ' FirstNameFirst branches put it in front of whichever name ended up in firstName: with
        ' title T and name order reversed, firstName becomes "T" plus a space plus the stored last
        ' name.
        Dim bTitle As Boolean = FormWriteOffert.CheckBoxCompany.Checked
        If Not bTitle Then
            If My.Settings.TitleAndName Then
                If My.Settings.FirstNameFirst Then
                    firstName = FormWriteOffert.TextBoxTitle.Text.Trim() + " " + firstName
                Else
                    firstName = FormWriteOffert.TextBoxTitle.Text.Trim() + " " + firstName
                End If
            End If
        End If

        ' Terms of payment from the offer's payment controls: the deadline with its due date, else
        ' the chosen method, where entry 0 is cash.
        If FormWriteOffert.CheckBoxDeadline.Checked Then
            FORM_MAIN.prmTermsOfPayment = My.Settings.DeadlineText & " " & FORM_MAIN.prmDueDate
        ElseIf FormWriteOffert.ListBoxPayment.SelectedIndex = 0 Then
            FORM_MAIN.prmTermsOfPayment = If(My.Settings.Language = "de", My.Settings.CashPaymentTextDE, My.Settings.CashPaymentTextEN)
        ElseIf FormWriteOffert.ListBoxPayment.SelectedIndex > 0 Then
            FORM_MAIN.prmTermsOfPayment = FormWriteOffert.ListBoxPayment.SelectedItem.ToString
        End If

        ' An upper bound of 35 gives 36 slots, indices 0 to 35, and each one is filled below. The
        ' parameter names have to match those declared in the report file. Any exception in this
        ' block skips SetParameters completely and shows a message starting with "Parameter".
        Dim parameters(35) As Microsoft.Reporting.WinForms.ReportParameter
        Try
            ' CStr formats these numbers with the current culture, unlike the en-US strings used
            ' in SQL.
            parameters(0) = New ReportParameter("prmTax0", CStr(tax0))
            parameters(1) = New ReportParameter("prmTax1", CStr(tax1))
            parameters(2) = New ReportParameter("prmTax2", CStr(tax2))
            parameters(3) = New ReportParameter("prmTax3", CStr(tax3))
            parameters(4) = New ReportParameter("prmTaxAmount0", CStr(TaxAmount0))
            parameters(5) = New ReportParameter("prmTaxAmount1", CStr(TaxAmount1))
            parameters(6) = New ReportParameter("prmTaxAmount2", CStr(TaxAmount2))
            parameters(7) = New ReportParameter("prmTaxAmount3", CStr(TaxAmount3))
            parameters(8) = New ReportParameter("prmTotalPriceNet0", CStr(TotalPriceNet0))
            parameters(9) = New ReportParameter("prmTotalPriceNet1", CStr(TotalPriceNet1))
            parameters(10) = New ReportParameter("prmTotalPriceNet2", CStr(TotalPriceNet2))
            parameters(11) = New ReportParameter("prmTotalPriceNet3", CStr(TotalPriceNet3))
            parameters(12) = New ReportParameter("prmCustomerNumber", FORM_MAIN.prmCustomerNumber.Trim())
            parameters(13) = New ReportParameter("prmCustomerAnrede", FORM_MAIN.prmCustomerAnrede.Trim())
            parameters(14) = New ReportParameter("prmCompanyName", FORM_MAIN.prmCompanyName.Trim())
            parameters(15) = New ReportParameter("prmFirstName", firstName.Trim())
            parameters(16) = New ReportParameter("prmLastName", lastName.Trim())
            parameters(17) = New ReportParameter("prmCustomerAddress", FORM_MAIN.prmCustomerAddress.Trim())
            parameters(18) = New ReportParameter("prmCustomerCity", FORM_MAIN.prmCustomerCity.Trim())
            parameters(19) = New ReportParameter("prmCustomerCountry", FORM_MAIN.prmCustomerCountry.Trim())
            parameters(20) = New ReportParameter("prmCustomerUID", FORM_MAIN.prmCustomerUID.Trim())
            parameters(21) = New ReportParameter("prmCustomerTaxID", FORM_MAIN.prmCustomerTaxID.Trim())
            parameters(22) = New ReportParameter("prmOffertSender", strSender.Trim())
            parameters(23) = New ReportParameter("prmOffertDate", CStr(FORM_MAIN.prmOffertDate))
            parameters(24) = New ReportParameter("prmDueDate", CStr(FORM_MAIN.prmDueDate))
            parameters(25) = New ReportParameter("prmTermsOfPayment", FORM_MAIN.prmTermsOfPayment)
            parameters(26) = New ReportParameter("prmFooter1", strFOOTER1.Trim())
            parameters(27) = New ReportParameter("prmFooter2", strFOOTER2.Trim())
            parameters(28) = New ReportParameter("prmOffertNumber", FORM_MAIN.prmOffertNumber.Trim())
            parameters(29) = New ReportParameter("prmIntroduction", FORM_MAIN.prmOffertIntroduction.Trim())
            parameters(30) = New ReportParameter("prmBodytext1", FORM_MAIN.prmOffertBodytext1.Trim())
            parameters(31) = New ReportParameter("prmBodytext2", FORM_MAIN.prmOffertBodytext2.Trim())
            parameters(32) = New ReportParameter("prmBodytext3", FORM_MAIN.prmOffertBodytext3.Trim())
            parameters(33) = New ReportParameter("prmBodytext4", FORM_MAIN.prmOffertBodytext4.Trim())
            parameters(34) = New ReportParameter("prmBodytext5", FORM_MAIN.prmOffertBodytext5.Trim())
            parameters(35) = New ReportParameter("prmLogoImageValue", strLogoPath)
            Me.ReportViewerOffert.LocalReport.SetParameters(parameters)

        Catch ex As Exception
            MsgBox("Parameter" + vbLf + ex.Message)
        End Try

        Try
            ' Loads the offer lines and the company rows into this form's datasets.
            ' SaveAllOffertDetails later reads these same OffertDetails rows to store the line
            ' items.
            Me.OffertDetailsTableAdapter.Fill(Me.DataSet_Store_OffertDetails.OffertDetails)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Me.CompanyTableAdapter.Fill(Me.StoreDataSetCompany.Company)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' These defaults apply first. The saved layout flag and the saved zoom below replace them
        ' when they can be read.
        Try
            Me.ReportViewerOffert.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)
            Me.ReportViewerOffert.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim PrintLayout As Boolean = True
        Try
            ' The local PrintLayout is True, so that case matches a saved True and switches to
            ' print layout, while False keeps normal mode.
            Select Case My.Settings.ButtonOffertLayout
                Case False
                    Me.ButtonPrintLayout.Checked = False
                    Me.ReportViewerOffert.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)
                Case PrintLayout
                    Me.ButtonPrintLayout.Checked = True
                    Me.ReportViewerOffert.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                Case Else
            End Select
        Catch ex As Exception
        End Try

        Try
            Me.ReportViewerOffert.ZoomMode = My.Settings.OffertZoomMode
        Catch ex As Exception
        End Try
        Try
            ' A percentage is restored only when the restored zoom mode is Percent.
            If Me.ReportViewerOffert.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent Then
                Me.ReportViewerOffert.ZoomPercent = My.Settings.OffertZoomPercent
            End If
        Catch ex As Exception
        End Try

        Try
            Me.Text = FORM_MAIN.prmOffertNumber
        Catch ex As Exception
        End Try

        Try
            ReportViewerOffert.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        'set the label LabelSaved
        LabelSaved.Visible = False
        ' Sets the text the label will show once a save makes it visible. Hiding the label marks
        ' the freshly loaded offer as unsaved, which FormClosing and ButtonSave check.
        LabelSaved.Text = rm.GetString("String133")
        Try
            ReportViewerOffert.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        LabelSaved.Text = rm.GetString("String133")
    End Sub

    ''' <summary>
    ''' Returns the full logo path under ImagePath, or Nothing when the company row has no logo
    ''' name. The return type is not declared, so the result comes back as Object.
    ''' </summary>
    Private Function getLogoImagePath()
        Dim strImage As String
        Dim strLogoName As String = String.Empty

        Try
            If OleDbConnection1.State = ConnectionState.Closed Then
                OleDbConnection1.Open()
            End If
            ' ExecuteScalar returns Logo1 of the configured company row. A
            ' DBNull value throws on assignment, and strLogoName stays empty.
            Dim Strsql As String = "SELECT Logo1 FROM Company WHERE CompanyID = ?"
            OleDbCommand1.CommandText = Strsql
            OleDbCommand1.Parameters.AddWithValue("CompanyID", My.Settings.MyCompanyNo)
            strLogoName = OleDbCommand1.ExecuteScalar
        Catch ex As Exception
        Finally
            ' OleDbCommand1 is shared with the queries in Load, which use no parameters, so its
            ' parameter list is cleared after every use.
            OleDbCommand1.Parameters.Clear()
            OleDbConnection1.Close()
        End Try

        If strLogoName = String.Empty Then
            getLogoImagePath = Nothing
        Else
            strImage = My.Settings.ImagePath & "\" & strLogoName
            getLogoImagePath = strImage
        End If

    End Function

    ''' <summary>
    ''' Builds a date literal from the en-US short date, month/day/year, wrapped in # signs.
    ''' </summary>
    Private Function getDatStr(ByVal dat As Date) As String
        getDatStr = "#" + dat.ToString("d", New System.Globalization.CultureInfo("en-US")) + "#"
    End Function

    ''' <summary>
    ''' Formats with two decimals, a period separator and no grouping, whatever the user's culture,
    ''' so the text can be placed straight into SQL. For example, 1234.5 becomes "1234.50", and an
    ''' Integer 42 becomes "42.00".
    ''' </summary>
    Function getBetragStr(ByVal Betrag As Decimal) As String
        getBetragStr = Betrag.ToString("F2", New System.Globalization.CultureInfo("en-US"))
    End Function

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            ' Closing runs FormClosing, which asks about saving if the offer has not been stored.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' A visible label means this offer has already been stored, so no second save runs. Errors
        ' from SavePDFOffert are swallowed here, and it shows its own messages.
        If LabelSaved.Visible = True Then
            MessageBox.Show(rm.GetString("String68"), "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Try
                SavePDFOffert()
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ButtonPrintOffert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintOffert.Click
        ' The save runs after the print dialog whether or not printing took place. Unlike
        ' ButtonSave, it does not check LabelSaved, so the PDF is rendered again and the INSERT,
        ' or if that fails the UPDATE, runs again.
        ReportViewerOffert.PrintDialog()
        Try
            SavePDFOffert()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Renders the report as a PDF into the file opened by CreateStream and closes that file. Only
    ''' if rendering succeeded does it write the offer to the database and refresh the offer count
    ''' and period on the main form. The device info sets an 8.5 by 11 inch page with margins mixed
    ''' between inches and millimetres.
    ''' </summary>
    Private Sub SavePDFOffert()
        Dim deviceInfo As String = _
            "<DeviceInfo>" & _
            "  <OutputFormat>PDF</OutputFormat>" & _
            "  <PageWidth>8.5in</PageWidth>" & _
            "  <PageHeight>11in</PageHeight>" & _
            "  <MarginTop>0.25in</MarginTop>" & _
            "  <MarginLeft>" & _
            15 & _
            "mm</MarginLeft>" & _
            "  <MarginRight>" & _
            10 & _
            "mm</MarginRight>" & _
            "  <MarginBottom>0.25in</MarginBottom>" & _
            "</DeviceInfo>"

        Dim warnings() As Warning = Nothing
        Dim rendered As Boolean = True
        Try
            ' A failed render is reported, and the database save below is skipped.
            ReportViewerOffert.LocalReport.Render("PDF", _
                                             deviceInfo, _
                                             AddressOf CreateStream, _
                                             warnings)


        Catch ex As Exception
            rendered = False
            MsgBox(ex.Message)
        End Try

        Try
            ' Closing the stream flushes the PDF to disk and releases the file before the database
            ' work starts.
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

        If Not rendered Then
            Exit Sub
        End If

        Try
            SaveOffertInDatabase()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            FORM_MAIN.CountOfferte()
        Catch ex As Exception
        End Try
        Try
            FORM_MAIN.GetOffertePeriod()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Render calls this for its output. The file is PDFOffertPath plus the database name,
    ''' DatumPrefix, "_", the offer number and the extension Render passes in. FileMode.Create
    ''' overwrites an existing file with the same name. Each call starts a new list holding only
    ''' that stream, and a failure returns Nothing.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, _
                                  ByVal fileNameExtension As String, _
                                  ByVal encoding As System.Text.Encoding, _
                                  ByVal mimeType As String, _
                                  ByVal willSeek As Boolean) As Stream
        Try
            Dim FileName As String
            FileName = My.Settings.PDFOffertPath & "\" & My.Settings.SelectedInvoiceDBName.Trim + FormWriteOffert.DatumPrefix + "_" + FORM_MAIN.strOffertNumber

            Dim stream As Stream = New FileStream(FileName + "." + fileNameExtension, FileMode.Create)
            m_streams = New List(Of Stream)()
            m_streams.Add(stream)
            Return stream

        Catch ex As Exception
            CreateStream = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Writes the offer header to the Offerte table, inserting it or, if the INSERT fails, updating
    ''' the row with the same PDFOffertID. It then replaces the line items and, only when both steps
    ''' succeed, shows LabelSaved.
    ''' </summary>
    Private Sub SaveOffertInDatabase()

        Dim strBenutzer As String = My.User.Name.ToString
        Dim strCostCenterDate As Date = FORM_MAIN.prmOffertDate
        Dim strMemoText As String : Dim strMemoMarker As String : strMemoText = String.Empty : strMemoMarker = String.Empty
        Dim dblTA As Double : Dim dblTPN As Double
        Dim strTaxAmount As String : Dim strTotalPriceNet As String : Dim strTOPG As String : Dim dMwst As Double

        Dim strMemo As String = FormWriteOffert.OffertMemoText.Trim()
        If strMemo = String.Empty Then
            strMemoMarker = String.Empty
        Else
            strMemoText = FormWriteOffert.OffertMemoText.Trim()
            strMemoMarker = "M"
        End If

        ' TotalAmount goes to OffertTotalGross and CalcTotalPriceNet to OffertTotalNet, and their
        ' difference is the tax. For example, gross 119 and net 100 store "119.00", "100.00" and a
        ' TaxAmount of "19.00".
        dblTPN = FormWriteOffert.TotalAmount
        strTOPG = "" : dblTA = FormWriteOffert.CalcTotalPriceNet()
        strTotalPriceNet = "" : dMwst = dblTPN - dblTA : strTaxAmount = ""
        Try
            ' An empty or non-numeric customer number fails the Integer conversion and is stored
            ' as 0.
            CustomerNumber = FORM_MAIN.prmCustomerNumber.Trim
        Catch ex As Exception
            CustomerNumber = 0
        End Try
        CustomerName = FORM_MAIN.prmCompanyName.Trim
        ' Offers without a company name use the stored last name, before the display swap done in
        ' Load.
        If FORM_MAIN.prmCompanyName = "" Then
            CustomerName = FORM_MAIN.prmLastName
        End If
        PDFOffertID = FormWriteOffert.DatumPrefix + "_" + FORM_MAIN.strOFNumber

        ' PDFOffertID is the database name plus DatumPrefix, "_" and strOFNumber. It is the key
        ' used by the UPDATE and by the line-item delete and insert.
        PDFOffertID = My.Settings.SelectedInvoiceDBName.Trim + PDFOffertID
        strOffertNo = FORM_MAIN.ShortOffertNumber

        strTotalPriceNet = getBetragStr(dblTA)
        strTaxAmount = getBetragStr(dMwst)
        strTOPG = getBetragStr(dblTPN)
        strtax0 = getBetragStr(tax0)
        strtax1 = getBetragStr(tax1)
        strtax2 = getBetragStr(tax2)
        strtax3 = getBetragStr(tax3)
        strTaxAmount0 = getBetragStr(TaxAmount0)
        strTaxAmount1 = getBetragStr(TaxAmount1)
        strTaxAmount2 = getBetragStr(TaxAmount2)
        strTaxAmount3 = getBetragStr(TaxAmount3)
        strTotalPriceNet0 = getBetragStr(TotalPriceNet0)
        strTotalPriceNet1 = getBetragStr(TotalPriceNet1)
        strTotalPriceNet2 = getBetragStr(TotalPriceNet2)
        strTotalPriceNet3 = getBetragStr(TotalPriceNet3)

        ' The connection is opened outside the Try, so a failure to open goes up to SavePDFOffert,
        ' which shows it and skips the rest of the save.
        If OleDbConnectionInvoices.State = ConnectionState.Closed Then
            OleDbConnectionInvoices.Open()
        End If

        Try
            Dim StrSQL1, StrSQL2 As String
            Try
                StrSQL1 = ""
                ' Text values go through ? placeholders, while numbers and the transaction date
                ' are spliced in as text. OleDb binds placeholders by position, so the
                ' AddWithValue calls must follow the ? order: offer number, customer name,
                ' PDFOffertID, user, memo marker, memo text. The three status flags always start
                ' as 'N'.
                StrSQL1 = "INSERT INTO Offerte (strOffertNo, OffertDate, CustomerName, CustomerNo, OffertTotalNet, " _
                + "PDFOffertID, TaxAmount, OffertTotalGross, tax0, TaxAmount0, tax1, TaxAmount1, tax2, TaxAmount2, " _
                + "tax3, TaxAmount3, IssuedByCompUser, strMemoM, strMemoText, OfferAcceptedYN, DelNoteYN, InvoicedYN) " _
                + "VALUES (?, " + FORM_MAIN.strOffertTransDate + ", ?, " _
                + CStr(CustomerNumber) + ", " + strTotalPriceNet + ", ?, " + strTaxAmount _
                + ", " + strTOPG + ", " + strtax0 + ", " + strTaxAmount0 + ", " + strtax1 + ", " + strTaxAmount1 _
                + ", " + strtax2 + ", " + strTaxAmount2 + ", " + strtax3 + ", " + strTaxAmount3 + ", ?" _
                + ", ?, ?, 'N', 'N', 'N')"
                OleDbCommandInvoices.CommandText = StrSQL1
                OleDbCommandInvoices.Parameters.Clear()
                OleDbCommandInvoices.Parameters.AddWithValue("@strOffertNo", If(strOffertNo, String.Empty))
                OleDbCommandInvoices.Parameters.AddWithValue("@CustomerName", If(CustomerName, String.Empty))
                OleDbCommandInvoices.Parameters.AddWithValue("@PDFOffertID", PDFOffertID)
                OleDbCommandInvoices.Parameters.AddWithValue("@IssuedByCompUser", strBenutzer)
                OleDbCommandInvoices.Parameters.AddWithValue("@strMemoM", strMemoMarker)
                OleDbCommandInvoices.Parameters.AddWithValue("@strMemoText", strMemoText)
                OleDbCommandInvoices.ExecuteNonQuery()
            Catch ex As Exception
                ' Any INSERT failure, such as a row that already exists, leads here. The UPDATE
                ' rewrites the same columns except IssuedByCompUser and resets the flags to 'N'.
                ' Its six parameters again follow the ? order, ending with the PDFOffertID for the
                ' WHERE clause.
                Try
                    StrSQL2 = ""
                    StrSQL2 = "UPDATE Offerte SET strOffertNo = ?, OffertDate = " + FORM_MAIN.strOffertTransDate _
                    + ", CustomerName = ?, CustomerNo = " + CStr(CustomerNumber) + ", OffertTotalNet = " + strTotalPriceNet _
                    + ", PDFOffertID = ?, TaxAmount = " + strTaxAmount + ", OffertTotalGross = " + strTOPG _
                    + ", tax0 = " + strtax0 + ", TaxAmount0 = " + strTaxAmount0 + ", tax1 = " + strtax1 + ", TaxAmount1 = " + strTaxAmount1 _
                    + ", tax2 = " + strtax2 + ", TaxAmount2 = " + strTaxAmount2 + ", tax3 = " + strtax3 + ", TaxAmount3 = " + strTaxAmount3 _
                    + ", strMemoM = ?, strMemoText = ?, OfferAcceptedYN = 'N', DelNoteYN = 'N', InvoicedYN = 'N' " _
                    + "WHERE PDFOffertID = ?"
                    OleDbCommandInvoices.CommandText = StrSQL2
                    OleDbCommandInvoices.Parameters.Clear()
                    OleDbCommandInvoices.Parameters.AddWithValue("@strOffertNo", If(strOffertNo, String.Empty))
                    OleDbCommandInvoices.Parameters.AddWithValue("@CustomerName", If(CustomerName, String.Empty))
                    OleDbCommandInvoices.Parameters.AddWithValue("@PDFOffertID", PDFOffertID)
                    OleDbCommandInvoices.Parameters.AddWithValue("@strMemoM", strMemoMarker)
                    OleDbCommandInvoices.Parameters.AddWithValue("@strMemoText", strMemoText)
                    OleDbCommandInvoices.Parameters.AddWithValue("@WherePDFOffertID", PDFOffertID)
                    OleDbCommandInvoices.ExecuteNonQuery()
                Catch ex2 As Exception
                    ' Rethrowing means a failed UPDATE skips the line items and leaves LabelSaved
                    ' hidden.
                    Throw
                End Try
            End Try

        Finally
            ' The header connection is closed here, before SaveAllOffertDetails opens it again.
            OleDbConnectionInvoices.Close()
        End Try

        Try
            SaveAllOffertDetails()
        Catch ex As Exception
            Throw
        End Try

        ' This is reached only when the INSERT or the UPDATE and the line items succeeded.
        ' FormClosing and ButtonSave treat a visible label as already saved.
        LabelSaved.Visible = True
    End Sub

    ''' <summary>
    ''' Replaces this offer's line items in AllOffertDetails with the rows of the OffertDetails
    ''' dataset. It deletes by PDFOffertID first, so saving again does not duplicate lines, and a
    ''' failing delete is ignored.
    ''' </summary>
    Private Sub SaveAllOffertDetails()
        If OleDbConnectionInvoices.State = ConnectionState.Closed Then
            OleDbConnectionInvoices.Open()
        End If
        Try
            Dim StrSQL0 As String = "DELETE FROM AllOffertDetails WHERE PDFOffertID = ?"
            OleDbCommandInvoices.CommandText = StrSQL0
            OleDbCommandInvoices.Parameters.Clear()
            OleDbCommandInvoices.Parameters.AddWithValue("@PDFOffertID", PDFOffertID)
            OleDbCommandInvoices.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' The working variables live outside the loop, but every field sets its string in both
            ' the Try and the Catch, so no value carries over from the previous row.
            Dim dtter As DataTable = Me.DataSet_Store_OffertDetails.Tables("OffertDetails")
            Dim decQTY As Decimal = 0
            Dim strQTY As String = String.Empty
            Dim dblUW As Double = 0
            Dim strUW As String = String.Empty
            Dim strUnits As String = String.Empty
            Dim dblTW As Double = 0
            Dim strTW As String = String.Empty
            Dim intPN As Integer = 0
            Dim strPN As String = String.Empty
            Dim strPNT As String = String.Empty
            Dim dblPN As Double = 0
            Dim strPNet As String = String.Empty
            Dim strDesc As String = String.Empty
            Dim dblDR As Double = 0
            Dim strDR As String = String.Empty
            Dim dblTPN As Double = 0
            Dim strTPN As String = String.Empty
            Dim dblTR As Double = 0
            Dim strTR As String = String.Empty
            Dim dblTA As Double = 0
            Dim strTA As String = String.Empty
            Dim dblTOPG As Double = 0
            Dim strTOPG As String = String.Empty
            For Each dtrow As DataRow In dtter.Rows
                Try
                    ' A missing quantity, weight or product number is written as NULL, while
                    ' missing prices, rates and amounts are written as 0. DBNull text fields throw
                    ' on assignment and become empty strings.
                    decQTY = dtrow("Quantity")
                    strQTY = getBetragStr(decQTY)
                Catch ex As Exception
                    strQTY = "NULL"
                End Try
                Try
                    strUnits = dtrow("Units")
                Catch ex As Exception
                    strUnits = String.Empty
                End Try
                Try
                    dblUW = dtrow("UnitWeight")
                    strUW = getBetragStr(dblUW)
                Catch ex As Exception
                    strUW = "NULL"
                End Try
                Try
                    dblTW = dtrow("TotalWeight")
                    strTW = getBetragStr(dblTW)
                Catch ex As Exception
                    strTW = "NULL"
                End Try
                Try
                    ' The product number goes through the two-decimal formatter, so 42 is written
                    ' as "42.00".
                    intPN = dtrow("ProductNo")
                    strPN = getBetragStr(intPN)
                Catch ex As Exception
                    strPN = "NULL"
                End Try
                Try
                    strPNT = dtrow("ProductNoText")
                Catch ex As Exception
                    strPNT = String.Empty
                End Try
                Try
                    strDesc = dtrow("Description")
                Catch ex As Exception
                    strDesc = String.Empty
                End Try
                Try
                    dblPN = dtrow("PriceNet")
                    strPNet = getBetragStr(dblPN)
                Catch ex As Exception
                    strPNet = "0"
                End Try
                Try
                    dblDR = dtrow("DiscountRate")
                    strDR = getBetragStr(dblDR)
                Catch ex As Exception
                    strDR = "0"
                End Try
                Try
                    dblTPN = dtrow("TotalPriceNet")
                    strTPN = getBetragStr(dblTPN)
                Catch ex As Exception
                    strTPN = "0"
                End Try
                Try
                    dblTR = dtrow("TaxRate")
                    strTR = getBetragStr(dblTR)
                Catch ex As Exception
                    strTR = "0"
                End Try
                Try
                    dblTA = dtrow("TaxAmount")
                    strTA = getBetragStr(dblTA)
                Catch ex As Exception
                    strTA = "0"
                End Try
                Try
                    dblTOPG = dtrow("TotalPriceGross")
                    strTOPG = getBetragStr(dblTOPG)
                Catch ex As Exception
                    strTOPG = "0"
                End Try

                ' Each line item is inserted on its own. A failing row ends the save, which
                ' SavePDFOffert shows, and the offer is not marked as saved.
                Try
                    Dim StrSQL1 As String
                    StrSQL1 = "INSERT INTO AllOffertDetails (Quantity, Units, UnitWeight, " _
                    + "TotalWeight, ProductNo, ProductNoText, Description, " _
                    + "PriceNet, DiscountRate, TotalPriceNet, TaxRate, TaxAmount, " _
                    + "TotalPriceGross, strOffertNo, OffertDate, PDFOffertID, " _
                    + "CustomerName, intCustomerNo) VALUES (" _
                    + strQTY + ", ?, " + strUW + ", " _
                    + strTW + ", " + strPN + ", ?, ?" _
                    + ", " + strPNet + ", " + strDR + ", " + strTPN _
                    + ", " + strTR + ", " + strTA + ", " + strTOPG _
                    + ", ?, " + FORM_MAIN.strOffertTransDate + ", ?, ?, " _
                    + CStr(CustomerNumber) + ")"
                    ' The six AddWithValue calls follow the six ? placeholders in order: units,
                    ' product text, description, offer number, PDFOffertID, customer name.
                    OleDbCommandInvoices.CommandText = StrSQL1
                    OleDbCommandInvoices.Parameters.Clear()
                    OleDbCommandInvoices.Parameters.AddWithValue("@Units", If(strUnits, String.Empty))
                    OleDbCommandInvoices.Parameters.AddWithValue("@ProductNoText", If(strPNT, String.Empty))
                    OleDbCommandInvoices.Parameters.AddWithValue("@Description", If(strDesc, String.Empty))
                    OleDbCommandInvoices.Parameters.AddWithValue("@strOffertNo", If(strOffertNo, String.Empty))
                    OleDbCommandInvoices.Parameters.AddWithValue("@PDFOffertID", PDFOffertID)
                    OleDbCommandInvoices.Parameters.AddWithValue("@CustomerName", If(CustomerName, String.Empty))
                    OleDbCommandInvoices.ExecuteNonQuery()
                Catch ex As Exception
                    Throw
                End Try
            Next dtrow
        Catch ex As Exception
            Throw
        Finally
            OleDbConnectionInvoices.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Switches the saved layout flag between normal and print layout, and keeps the button's
    ''' checked state and the viewer's display mode in step with it. Load applies the same flag when
    ''' the form opens.
    ''' </summary>
    Private Sub ButtonPrintLayout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintLayout.Click
        Dim PrintLayout As Boolean = True
        Select Case My.Settings.ButtonOffertLayout
            Case False
                My.Settings.ButtonOffertLayout = True
                Me.ButtonPrintLayout.Checked = True
                Me.ReportViewerOffert.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Case PrintLayout
                My.Settings.ButtonOffertLayout = False
                Me.ButtonPrintLayout.Checked = False
                Me.ReportViewerOffert.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)
            Case Else
        End Select
    End Sub
End Class
