''' <summary>
''' Lists the customers of the store; the chosen one's delivery notes open in DialogDeliveryNotes,
''' which reads SelectedCustomer while this dialog is visible.
''' </summary>
Public Class DialogSelectLSCustomer

    ' The company name of the chosen customer, or a private customer's family name, as the delivery
    ' notes carry it in CustomerName.
    Public SelectedCustomer As String = ""

    Private Sub DialogSelectLSCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.CustomersTableAdapter.Connection.ConnectionString = getConnStore()
            Me.CustomersTableAdapter.FillByCompanyName(Me.StoreDataSetCustomers.Customers)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If CustomersBindingSource.Current Is Nothing Then Exit Sub
        SelectedCustomer = CType(CustomersBindingSource.Current, DataRowView)("CompanyName").ToString.Trim
        If SelectedCustomer = "" Then SelectedCustomer = CType(CustomersBindingSource.Current, DataRowView)("FamilyName").ToString.Trim
        Try
            DialogDeliveryNotes.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogDeliveryNotes.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CustomersDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.CellDoubleClick
        If e.RowIndex >= 0 Then OK_Button.PerformClick()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
