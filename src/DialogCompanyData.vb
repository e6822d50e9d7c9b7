''' <summary>
''' The Company row of My.Settings.MyCompanyNo: the header, sender and footer that the reports
''' print. The Company data menu items show it and pick the tab: 0 header, 1 sender, 2 footer.
''' </summary>
Public Class DialogCompanyData

    Private Sub DialogCompanyData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CompanyBindingSource.Filter = "CompanyID = " & My.Settings.MyCompanyNo
        Try
            CompanyTableAdapter.Connection.ConnectionString = getConnStore()
            CompanyTableAdapter.Fill(StoreDataSetCompany.Company)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            MonoBindings.EndEdit(CompanyBindingSource)
            CompanyTableAdapter.Update(StoreDataSetCompany.Company)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
