' Shows a customer list report in a ReportViewer, restoring the saved window size on load and
' saving it on close. Load picks an .rdlc layout from the paper format and language settings,
' fills the customers table in the sort order from settings, sets the viewer's display mode and
' zoom, then refreshes it. Activation and rendering completion both reset the cursor on
' DialogCustomers and hide the main form's wait label.
Imports Microsoft.Reporting.WinForms

Public Class FormReportCustomers

    Private Sub FormReportCustomers_Activated(ByVal sender As Object, _
               ByVal e As System.EventArgs) Handles Me.Activated
        ' Same reset as in RenderingComplete, so the wait indicators also clear when the form is
        ' activated.
        DialogCustomers.Cursor = Cursors.Default
        FORM_MAIN.StatusLabelWait.Visible = False
    End Sub

    Private Sub FormReportCustomers_FormClosing(ByVal sender As Object, _
             ByVal e As System.Windows.Forms.FormClosingEventArgs) _
             Handles Me.FormClosing
        ' Restoring Normal first means the restored size is saved, not a maximized or minimized
        ' one that Load would reapply next time.
        If Me.WindowState <> FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Normal
        End If
        My.Settings.ReportCustomersHeight = Me.Height
        My.Settings.ReportCustomersWidth = Me.Width
    End Sub

    Private Sub FormReportCustomers_Load(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles Me.Load
        ' Each step has its own Try, so one failure does not stop the later steps; only a failure
        ' to load the customer data is reported.
        Try
            Dim myLocation As System.Drawing.Point
            myLocation = New Point(0, 0)
            ' A location of (0,0) is taken as never placed, so only then is the form centered; any
            ' other position is kept.
            If Me.Location = myLocation Then
                Me.CenterToScreen()
            End If
        Catch ex As Exception
        End Try

        Try
            ' Reads the size saved in FormClosing; if the assignment fails, the designer size
            ' stays.
            Me.Height = My.Settings.ReportCustomersHeight
            Me.Width = My.Settings.ReportCustomersWidth
        Catch ex As Exception
        End Try


        '------------------------------- Report ------------------------------------------------------------------
        Try
            ' Only A4 has a German layout; Letter always uses the English file. For example,
            ' A4Format False with Language "de" gives ReportPath\Customers_LtEN.rdlc.
            If My.Settings.A4Format = True Then
                Select Case My.Settings.Language
                    Case "de"
                        Me.ReportViewerCustomers.LocalReport.ReportPath = My.Settings.ReportPath & "\" _
                                                        & "Customers_A4DE.rdlc"
                    Case Else
                        Me.ReportViewerCustomers.LocalReport.ReportPath = My.Settings.ReportPath & "\" _
                                                        & "Customers_A4EN.rdlc"
                End Select
            Else
                Me.ReportViewerCustomers.LocalReport.ReportPath = My.Settings.ReportPath & "\" _
                                                        & "Customers_LtEN.rdlc"
            End If
        Catch ex As Exception
        End Try

        '------------------------------- Table Adapter --------------------------------------
        Try
            ' The connection string is set before filling, so both fill queries run against it.
            Me.CustomersTableAdapter.Connection.ConnectionString = getConnStore()
            ' English and German setting values are both matched; any other value, including an
            ' empty one, falls back to customer-number order.
            Select Case My.Settings.SortCustomersBy
                Case "Sort by Customer", "Customer", "Kunde"
                    Me.CustomersTableAdapter.FillByCompanyName(Me.StoreDataSetCustomers.Customers)
                Case "Sort by Number", "Nummer"
                    Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)
                Case Else
                    Me.CustomersTableAdapter.FillByCustomerNo(Me.StoreDataSetCustomers.Customers)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        '----------------------------- Report Viewer ------------------------------------
        Try
            Me.ReportViewerCustomers.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)
            Me.ReportViewerCustomers.ZoomMode = ZoomMode.PageWidth
        Catch ex As Exception
        End Try


        '----------------------------- Refresh Report ------------------------------------
        Try
            ' Runs last, so the report renders with the layout path and data set above.
            Me.ReportViewerCustomers.RefreshReport()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ReportViewerCustomers_RenderingComplete(ByVal sender As Object, _
             ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) _
             Handles ReportViewerCustomers.RenderingComplete
        DialogCustomers.Cursor = Cursors.Default
        FORM_MAIN.StatusLabelWait.Visible = False
    End Sub

End Class
