' Shows the offer list as a local report, either for one customer or for all offers. Load restores
' the saved window size, picks the report definition from the paper-format setting, points the
' table adapter at the invoices connection, fills the offer table, sets three report parameters
' and refreshes the viewer. FormClosing writes the size back to the same settings.
Imports Microsoft
Imports Microsoft.Reporting.WinForms
Public Class FormReportAngebotsListe
    Dim rm As New System.Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly)
    Private Sub FormReportAngebotsListe_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Load reads these values back, so the window reopens at the size it had when it was
            ' closed.
            My.Settings.OffertListReportHeight = Me.Height
            My.Settings.OffertListReportWidth = Me.Width
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FormReportAngebotsListe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A location at the screen origin is treated as not yet placed, so the window is centered.
        If Me.Location = New System.Drawing.Point(0, 0) Then
            Me.CenterToScreen()
        End If
        Try
            Me.Height = My.Settings.OffertListReportHeight
            Me.Width = My.Settings.OffertListReportWidth
        Catch ex As Exception
        End Try
        Try
            ' With A4, all three language branches resolve to OffertList_A4DE.rdlc; otherwise
            ' Offert_LtEN.rdlc is used. A failure here is ignored.
            If My.Settings.A4Format Then
                Select Case My.Settings.Language
                    Case "de"
                        Me.ReportViewerAngebotsliste.LocalReport.ReportPath = My.Settings.ReportPath & "\OffertList_A4DE.rdlc"
                    Case "en"
                        Me.ReportViewerAngebotsliste.LocalReport.ReportPath = My.Settings.ReportPath & "\OffertList_A4DE.rdlc"
                    Case Else
                        Me.ReportViewerAngebotsliste.LocalReport.ReportPath = My.Settings.ReportPath & "\OffertList_A4DE.rdlc"
                End Select
            Else
                Me.ReportViewerAngebotsliste.LocalReport.ReportPath = My.Settings.ReportPath & "\Offert_LtEN.rdlc"
            End If
        Catch ex As Exception
        End Try
        ' This is set before either fill, so both queries use the invoices connection.
        Me.OfferteTableAdapter.Connection.ConnectionString = ModuleDBConn.getConnInvoices
        Dim CustomerName As String = String.Empty
        Try
            ' A visible DialogSelectOfferte means the report was requested per customer, so its
            ' SelectedCustomer drives the query, the customer parameter and the title; otherwise
            ' every offer is loaded under the String96 text.
            If DialogSelectOfferte.Visible Then
                Me.OfferteTableAdapter.FillByCustomerName(Me.DataSet_Business20XX_Offerte.Offerte, DialogSelectOfferte.SelectedCustomer)
                CustomerName = DialogSelectOfferte.SelectedCustomer
                Me.Text = Me.Text & " - " & DialogSelectOfferte.SelectedCustomer
            Else
                Me.OfferteTableAdapter.Fill(Me.DataSet_Business20XX_Offerte.Offerte)
                CustomerName = rm.GetString("String96")
                Me.Text = Me.Text & " - " & rm.GetString("String96")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim DBName As String = String.Empty
        DBName = FORM_MAIN.LinkLabelDB.Text
        Dim prmPeriod As String = String.Empty
        prmPeriod = FORM_MAIN.LabelPeriodOfferte.Text
        Try
            ' A bound of 2 gives three elements, one for each parameter. If SetParameters fails,
            ' the error is shown in a message box, but RefreshReport still runs.
            Dim p(2) As ReportParameter
            p(0) = New ReportParameter("prmCustomer", CustomerName)
            p(1) = New ReportParameter("prmPeriod", prmPeriod)
            p(2) = New ReportParameter("prmDatabase", DBName)
            Me.ReportViewerAngebotsliste.LocalReport.SetParameters(p)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.ReportViewerAngebotsliste.RefreshReport()
    End Sub
End Class
