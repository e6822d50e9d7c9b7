Imports System.IO
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

''' <summary>
''' The customer dialog's joined handler and mended slips, as a user meets them, against a Store
''' made from src/Store.sql and a period database with the delivery notes' columns.
''' </summary>
Public Class DialogCustomersTests
    Implements IDisposable

    Private ReadOnly folder As String = TestDatabase.NewStore()
    Private ReadOnly form As DialogCustomers

    Public Sub New()
        ' Mono's Binding throws into the message loop where .NET reports a binding error and goes
        ' on (a CheckState bound to a Boolean column, an empty date in a DateTimePicker); the
        ' tests go on as a user's Continue in Mono's error box does.
        AddHandler Application.ThreadException, AddressOf BindingError
        Sql("Store", "INSERT INTO Customers (CustomerNo, IsCompany, CompanyName, Street, [Image]) VALUES (1, 1, 'Zeta Ltd', 'Old St 1', 'zeta.jpg')")
        Sql("Store", "INSERT INTO Customers (CustomerNo, IsCompany, CompanyName, Street) VALUES (2, 1, 'Alpha Ltd', 'Main St 2')")
        Dim columns As New List(Of String)
        For Each column As DataColumn In New DataSet_Business20XX_DeliveryNotes().DeliveryNotes.Columns
            columns.Add("[" & column.ColumnName & "]")
        Next
        Dim period As String = Global.MyBusiness.My.MySettings.Default.SelectedInvoiceDBName
        Sql(period, "CREATE TABLE DeliveryNotes (" & String.Join(", ", columns) & ", PRIMARY KEY (PDFDeliveryNoteID))")
        Sql(period, "INSERT INTO DeliveryNotes (PDFDeliveryNoteID, strDeliveryNoteNo, CustomerName, Invoiced) VALUES ('LS1', 'LS1', 'Zeta Ltd', 'N')")
        Global.MyBusiness.My.MyProject.Forms.FORM_MAIN.CustomerRequestor = "ButtonCustomers"
        With Global.MyBusiness.My.MySettings.Default
            .ShowAllCustomers = True
            .SortCustomersBy = "Sort by Number"
            .DisplayCustomerSearchFirst = True
        End With
        form = New DialogCustomers()
    End Sub

    Private Sub BindingError(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.ThreadException, AddressOf BindingError
        If Not form.IsDisposed Then form.Dispose()
    End Sub

    Private Function Sql(ByVal database As String, ByVal text As String) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(folder, database & ".mdb"))
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = text
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Sub Show()
        form.Show()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AnEmptySearchListsTheCustomersInTheStoredOrder()
        Global.MyBusiness.My.MySettings.Default.SortCustomersBy = "Sort by Customer"
        Show()
        form.ButtonClear.PerformClick()
        form.ButtonSearch.PerformClick()
        Assert.Equal("Alpha Ltd", form.CustomersDataGridView.Rows(0).Cells("CustomerCompanyName").Value)
    End Sub

    ''' <summary>A picture removed before an edit of the same customer stays removed when the edit is saved on close.</summary>
    <Fact>
    Public Sub ARemovedPictureStaysRemovedWhenTheCustomerIsSaved()
        Show()
        form.TabControlCustomers.SelectedIndex = 1
        Application.DoEvents()
        form.MenuItemRemovePic.PerformClick()
        form.StreetTextBox.Text = "New St 3"
        form.StreetTextBox.DataBindings("Text").WriteValue()
        form.Close()
        Assert.Equal("New St 3", Sql("Store", "SELECT Street FROM Customers WHERE CustomerNo = 1"))
        Assert.Equal("""", Sql("Store", "SELECT [Image] FROM Customers WHERE CustomerNo = 1"))
    End Sub

    <Fact>
    Public Sub LeavingTheDeliveryNotesSavesTheirChanges()
        Show()
        form.TabControlCustomers.SelectedIndex = 1
        form.TabControlCustomerDetails.SelectedIndex = 3
        Application.DoEvents()
        Assert.Equal(1, form.DataSet_Business20XX_DeliveryNotes.DeliveryNotes.Count)
        form.DataSet_Business20XX_DeliveryNotes.DeliveryNotes(0)("Invoiced") = "Y"
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
            form.DeliveryNotesDataGridView, {EventArgs.Empty})
        Assert.Equal("Y", Sql(Global.MyBusiness.My.MySettings.Default.SelectedInvoiceDBName, "SELECT Invoiced FROM DeliveryNotes"))
    End Sub

End Class
