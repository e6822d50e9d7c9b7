' Shows a product list report in a local ReportViewer and remembers the window size between
' sessions. On load, it picks the report file from the paper-format and language settings, fills
' the products table in the saved sort order, sets the viewer's display mode and a localized title
' parameter, and then refreshes the viewer. The Activated and RenderingComplete handlers both
' reset the products dialog's cursor and hide the main form's wait label. Each load step has its
' own Try, so a failure in one step does not skip the later ones.
Imports Microsoft.Reporting.WinForms

Public Class FormReportProducts

    Private Sub FormReportProducts_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The same reset runs again in RenderingComplete once the report has drawn.
        DialogProducts.Cursor = Cursors.Default
        FORM_MAIN.StatusLabelWait.Visible = False
    End Sub

    Private Sub FormReportProducts_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Store Form Position and Size in Settings on Exit
        My.Settings.ReportProductsHeight = CShort(Me.Height)
        My.Settings.ReportProductsWidth = CShort(Me.Width)
    End Sub

    Private Sub FormReportProducts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' Reset Report Form Location if outside boundaries
            Dim ReportPos00 As New Point(0, 0)
            ' Only the exact point (0,0) triggers centering; any other saved position is kept as
            ' it is.
            If Me.Location = ReportPos00 Then
                Me.CenterToScreen()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' Set Report Form Size from Settings
            Me.Height = My.Settings.ReportProductsHeight
            Me.Width = My.Settings.ReportProductsWidth
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' select representing rdlc report file
            If My.Settings.A4Format = True Then
                ' In A4 mode "de" selects the German file and every other language uses the
                ' English A4 file. Otherwise the English Letter file is used regardless of
                ' language. Errors in this block are ignored without a message.
                Select Case My.Settings.Language
                    Case "de"
                        Me.ReportViewerProducts.LocalReport.ReportPath = My.Settings.ReportPath + "\" + "Products_A4DE.rdlc"
                    Case "en"
                        Me.ReportViewerProducts.LocalReport.ReportPath = My.Settings.ReportPath + "\" + "Products_A4EN.rdlc"
                    Case Else
                        Me.ReportViewerProducts.LocalReport.ReportPath = My.Settings.ReportPath + "\" + "Products_A4EN.rdlc"
                End Select
            Else
                Me.ReportViewerProducts.LocalReport.ReportPath = My.Settings.ReportPath + "\" + "Products_LtEN.rdlc"
            End If
        Catch ex As Exception
        End Try

        Try
            ' Supply a connection for the TableAdapter
            Me.ProductsTableAdapter.Connection.ConnectionString = getConnStore()
            ' Load sort-by preference from settings
            Select Case My.Settings.SortProductsBy
                Case "Description", "Beschreibung"
                    Me.ProductsTableAdapter.FillByName(Me.StoreDataSetProducts.Products)
                Case "Number", "Nummer"
                    Me.ProductsTableAdapter.FillByNo(Me.StoreDataSetProducts.Products)
                Case Else
                    Me.ProductsTableAdapter.Fill(Me.StoreDataSetProducts.Products)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' Set display mode (interactive or print preview)
            Me.ReportViewerProducts.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)
            ' Set local report zoom mode to fit page width
            Me.ReportViewerProducts.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' Set text for report title parameter in locale language
            Select Case My.Settings.Language
                Case "en"
                    ' SetParameters runs after ReportPath is set, so the parameter is applied to
                    ' the selected report. "en" and the default case pass the same English title.
                    Dim ReportParameter1(0) As Microsoft.Reporting.WinForms.ReportParameter
                    ReportParameter1(0) = New Microsoft.Reporting.WinForms.ReportParameter("prm_ArtOrServ", "Articles | Services")
                    ReportViewerProducts.LocalReport.SetParameters(ReportParameter1)
                Case "de"
                    Dim ReportParameter2(0) As Microsoft.Reporting.WinForms.ReportParameter
                    ReportParameter2(0) = New Microsoft.Reporting.WinForms.ReportParameter("prm_ArtOrServ", "Artikel | Dienstleistungen")
                    ReportViewerProducts.LocalReport.SetParameters(ReportParameter2)
                Case Else
                    Dim ReportParameter3(0) As Microsoft.Reporting.WinForms.ReportParameter
                    ReportParameter3(0) = New Microsoft.Reporting.WinForms.ReportParameter("prm_ArtOrServ", "Articles | Services")
                    ReportViewerProducts.LocalReport.SetParameters(ReportParameter3)
            End Select

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' Refresh the ReportViewer control
            Me.ReportViewerProducts.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ReportViewerProducts_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewerProducts.RenderingComplete
        ' Clears the wait indicators shown while the report was being prepared.
        DialogProducts.Cursor = Cursors.Default
        FORM_MAIN.StatusLabelWait.Visible = False
    End Sub

End Class
