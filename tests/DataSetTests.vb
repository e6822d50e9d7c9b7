''' <summary>
''' Checks the program's typed customers table: two rows added without a number get different AutoID
''' values, FindByAutoID gives back the very row object that was added, and setting a CompanyName of
''' 51 characters is refused with an ArgumentException.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub NewCustomersGetTheirOwnTemporaryKeyAndLongNamesAreRefused()
        Dim ds As New StoreDataSetCustomers()
        Dim first = ds.Customers.NewCustomersRow()
        first.CompanyName = "Alpha Ltd"
        ds.Customers.AddCustomersRow(first)
        Dim second = ds.Customers.NewCustomersRow()
        second.CompanyName = "Beta Ltd"
        ds.Customers.AddCustomersRow(second)

        Assert.NotEqual(first.AutoID, second.AutoID)
        Assert.Same(second, ds.Customers.FindByAutoID(second.AutoID))
        Assert.Throws(Of ArgumentException)(Sub() first.CompanyName = New String("x"c, 51))
    End Sub

End Class
