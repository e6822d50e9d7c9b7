Imports System.IO
Imports MyBusiness.StoreDataSetCustomersTableAdapters

''' <summary>The customers' TableAdapter and its manager against a Store made from src/Store.sql.</summary>
Public Class CustomersTableAdapterTests

    ''' <summary>
    ''' The adapter that both the manager's UpdateAll and the direct Fill queries use.
    ''' </summary>
    Private ReadOnly adapter As New CustomersTableAdapter()
    Private ReadOnly manager As New TableAdapterManager() With {.CustomersTableAdapter = adapter}

    Public Sub New()
        ' The manager's connection is the adapter's, so this one string serves both the writes and
        ' the reads in every test.
        manager.Connection.ConnectionString = ModuleDBConn.BuildConnectionStringVarPath(Path.Combine(TestDatabase.NewStore(), "Store.mdb"))
    End Sub

    ''' <summary>
    ''' Adds a row in the Added state that UpdateAll will insert. Only the columns the tests check
    ''' are filled, and AutoID is left for the database to assign.
    ''' </summary>
    Private Sub AddCustomer(ByVal ds As StoreDataSetCustomers, ByVal number As Integer, ByVal name As String)
        Dim row As StoreDataSetCustomers.CustomersRow = ds.Customers.NewCustomersRow()
        row.CustomerNo = number
        row.CompanyName = name
        row.IsCompany = True
        row.FirstRegistered = New Date(2024, 3, 5)
        ds.Customers.AddCustomersRow(row)
    End Sub

    <Fact>
    Public Sub ACustomerAddedThroughTheDataSetIsReadBackByFillByCustomerName()
        Dim ds As New StoreDataSetCustomers()
        AddCustomer(ds, 7, "Miller Ltd")
        AddCustomer(ds, 8, "Adams Inc")
        ' UpdateAll returns the number of rows written: two inserts.
        Assert.Equal(2, manager.UpdateAll(ds))

        Dim found As New StoreDataSetCustomers.CustomersDataTable()
        ' FillByCustomerName returns how many rows it filled, and only the one row with the exact
        ' name matches.
        Assert.Equal(1, adapter.FillByCustomerName(found, "Miller Ltd"))
        Assert.Equal(7, found(0).CustomerNo)
        Assert.True(found(0).IsCompany)
        Assert.Equal(New Date(2024, 3, 5), found(0).FirstRegistered)
        ' AutoID is assigned by the database, so a positive value shows the row came back from the
        ' Store.
        Assert.True(found(0).AutoID > 0)
    End Sub

    <Fact>
    Public Sub TheFillQueriesOrderByNameOrNumberAndSelectOneNumber()
        Dim ds As New StoreDataSetCustomers()
        AddCustomer(ds, 2, "Zeta")
        AddCustomer(ds, 3, "Alpha")
        AddCustomer(ds, 1, "Mu")
        ' The rows are inserted in neither name nor number order, so any order seen below must
        ' come from the queries themselves.
        manager.UpdateAll(ds)

        Dim table As New StoreDataSetCustomers.CustomersDataTable()
        adapter.FillByCompanyName(table)
        Assert.Equal({"Alpha", "Mu", "Zeta"}, table.Select(Function(r) r.CompanyName))
        adapter.FillByCustomerNo(table)
        Assert.Equal({1, 2, 3}, table.Select(Function(r) r.CustomerNo))
        adapter.FillByCustomerNumber(table, 3)
        Assert.Equal("Alpha", Assert.Single(table).CompanyName)
    End Sub

    <Fact>
    Public Sub ACustomerEditedAfterItsInsertAndADeletedOneAreWrittenByUpdateAll()
        Dim ds As New StoreDataSetCustomers()
        AddCustomer(ds, 1, "Old Name")
        AddCustomer(ds, 2, "Gone Ltd")
        manager.UpdateAll(ds)

        ds.Customers.First(Function(r) r.CustomerNo = 1).CompanyName = "New Name"
        ds.Customers.First(Function(r) r.CustomerNo = 2).Delete()
        Assert.Equal(2, manager.UpdateAll(ds))
        ' UpdateAll accepted every change, so the DataSet has nothing pending.
        Assert.False(ds.HasChanges)

        Dim table As New StoreDataSetCustomers.CustomersDataTable()
        adapter.Fill(table)
        Assert.Equal("New Name", Assert.Single(table).CompanyName)
    End Sub

End Class

''' <summary>The number counter of the Company row, through the 16-column and the 70-column DataSet.</summary>
Public Class CompanyTableAdapterTests

    <Fact>
    Public Sub TheInvoiceNumberCounterOfTheCompanyRowIsUpdatedAndReadBack()
        ' One Store file is read through both DataSets, so the narrow one's write can be checked
        ' through the full one.
        Dim connection As String = ModuleDBConn.BuildConnectionStringVarPath(Path.Combine(TestDatabase.NewStore(), "Store.mdb"))
        Dim adapter As New StoreDataSetCompanyINTableAdapters.CompanyTableAdapter()
        Dim manager As New StoreDataSetCompanyINTableAdapters.TableAdapterManager() With {.CompanyTableAdapter = adapter}
        manager.Connection.ConnectionString = connection
        Dim ds As New StoreDataSetCompanyIN()
        adapter.Fill(ds.Company)
        Dim company As StoreDataSetCompanyIN.CompanyRow = ds.Company.Single(Function(r) r.CompanyID = 1)
        ' "0000" is the counter's starting value in Store.sql.
        Assert.Equal("0000", company.INumber)

        company.INumber = "0001"
        ' Only the one modified row is written.
        Assert.Equal(1, manager.UpdateAll(ds))

        ' A separate full DataSet and adapter read the row again. This confirms the 16-column
        ' write changed INumber and left the other columns such as CompName1, INYearYN and
        ' INDigits as they were.
        Dim full As New StoreDataSetCompany()
        Dim fullAdapter As New StoreDataSetCompanyTableAdapters.CompanyTableAdapter()
        fullAdapter.Connection.ConnectionString = connection
        fullAdapter.Fill(full.Company)
        Dim row As StoreDataSetCompany.CompanyRow = full.Company.Single(Function(r) r.CompanyID = 1)
        Assert.Equal("0001", row.INumber)
        Assert.Equal("My Company", row.CompName1)
        Assert.True(row.INYearYN)
        ' The Short literal matches the column's type, so Assert.Equal compares like with like.
        Assert.Equal(4S, row.INDigits)
    End Sub

End Class

''' <summary>The offers' TableAdapter against a period database made with the program's CREATE TABLE.</summary>
Public Class OfferteTableAdapterTests

    Private ReadOnly adapter As New DataSet_Business20XX_OfferteTableAdapters.OfferteTableAdapter()
    Private ReadOnly manager As New DataSet_Business20XX_OfferteTableAdapters.TableAdapterManager() With {.OfferteTableAdapter = adapter}

    ''' <summary>
    ''' Makes Business2024.mdb as "new business database" does: ADOX, then the CREATE TABLE Offerte
    ''' statement of DialogInvoicesDatabase.CreateBusinessTables (copied, since that routine is a
    ''' private part of the dialog), run through the program's OleDb.
    ''' </summary>
    Public Sub New()
        ' Only the folder from NewStore is used here; the period database is created beside its
        ' Store.
        Dim connection As String = ModuleDBConn.BuildConnectionStringVarPath(Path.Combine(TestDatabase.NewStore(), "Business2024.mdb"))
        Dim catalog As New ADOX.Catalog()
        ' Catalog.Create makes an empty database file that the CREATE TABLE below fills in.
        catalog.Create(connection)
        manager.Connection.ConnectionString = connection
        manager.Connection.Open()
        ' The connection is cast to DbConnection so the command is made through the base classes
        ' rather than a named OleDb type.
        Using command As Common.DbCommand = DirectCast(manager.Connection, Common.DbConnection).CreateCommand()
            ' PDFOffertID is the primary key, which is what makes the duplicate "OF-1" in the last
            ' test fail.
            command.CommandText = "CREATE TABLE Offerte " &
                "(" &
                "AutoID AUTOINCREMENT, " &
                "intOffertID INTEGER DEFAULT 0, " &
                "strOffertNo VARCHAR(50), " &
                "OffertDate DATE, " &
                "PDFOffertID VARCHAR(50), " &
                "PRIMARY KEY (PDFOffertID), " &
                "CustomerName VARCHAR(50), " &
                "CustomerNo INTEGER DEFAULT 0, " &
                "OffertTotalNet DOUBLE DEFAULT 0, " &
                "TaxAmount DOUBLE DEFAULT 0, " &
                "OffertTotalGross DOUBLE DEFAULT 0, " &
                "tax0 SINGLE DEFAULT 0, " &
                "TaxAmount0 DOUBLE DEFAULT 0, " &
                "tax1 SINGLE DEFAULT 0, " &
                "TaxAmount1 DOUBLE DEFAULT 0, " &
                "tax2 SINGLE DEFAULT 0, " &
                "TaxAmount2 DOUBLE DEFAULT 0, " &
                "tax3 SINGLE DEFAULT 0, " &
                "TaxAmount3 DOUBLE DEFAULT 0, " &
                "IssuedByCompUser VARCHAR(50), " &
                "IssuedByName VARCHAR(50), " &
                "strMemoM VARCHAR(5), " &
                "strMemoText VARCHAR(255), " &
                "OfferAcceptedYN VARCHAR(5), " &
                "OfferAcceptedDate DATE, " &
                "DelNoteYN VARCHAR(5), " &
                "strDelNoteNo VARCHAR(50), " &
                "PDFDelNoteID VARCHAR(50), " &
                "DelNoteDate DATE, " &
                "DelNoteByCompUser VARCHAR(50), " &
                "DelNoteByName VARCHAR(50), " &
                "InvoicedYN VARCHAR(5), " &
                "strInvoiceNo VARCHAR(50), " &
                "PDFInvoiceID VARCHAR(50), " &
                "InvoiceDate DATE, " &
                "InvoicedByCompUser VARCHAR(50), " &
                "InvoicedByName VARCHAR(50), " &
                "Text1 VARCHAR(255), " &
                "Text2 VARCHAR(255), " &
                "Number1 DOUBLE DEFAULT 0, " &
                "Number2 DOUBLE DEFAULT 0, " &
                "Date1 DATE, " &
                "Date2 DATE, " &
                "YesNo1 BIT, " &
                "YesNo2 BIT" &
                ")"
            command.ExecuteNonQuery()
        End Using
        ' The connection is closed again so the adapters can open and close it themselves.
        manager.Connection.Close()
    End Sub

    Private Sub AddOffer(ByVal ds As DataSet_Business20XX_Offerte, ByVal id As String, ByVal customer As String, ByVal day As Date)
        Dim row As DataSet_Business20XX_Offerte.OfferteRow = ds.Offerte.NewOfferteRow()
        row.PDFOffertID = id
        row.strOffertNo = id
        row.CustomerName = customer
        row.OffertDate = day
        row.OffertTotalGross = 120.5
        ds.Offerte.AddOfferteRow(row)
    End Sub

    <Fact>
    Public Sub TheOffersOfOneCustomerAreFilledByCustomerNameAndAllByDate()
        Dim ds As New DataSet_Business20XX_Offerte()
        AddOffer(ds, "OF-3", "Miller Ltd", New Date(2024, 5, 2))
        AddOffer(ds, "OF-1", "Adams Inc", New Date(2024, 1, 9))
        AddOffer(ds, "OF-2", "Miller Ltd", New Date(2024, 2, 7))
        Assert.Equal(3, manager.UpdateAll(ds))

        Dim table As New DataSet_Business20XX_Offerte.OfferteDataTable()
        Assert.Equal(2, adapter.FillByCustomerName(table, "Miller Ltd"))
        ' OF-2 comes before OF-3 although OF-3 was added first, so the order is the query's, not
        ' the insert order.
        Assert.Equal({"OF-2", "OF-3"}, table.Select(Function(r) r.PDFOffertID))
        Assert.Equal(120.5, table(0).OffertTotalGross)
        adapter.FillByDate(table)
        ' All three offers come back earliest date first, which here is also id order.
        Assert.Equal({"OF-1", "OF-2", "OF-3"}, table.Select(Function(r) r.PDFOffertID))
    End Sub

    <Fact>
    Public Sub UpdateAllSavesNothingWhenTheDatabaseRefusesOneRow()
        Dim first As New DataSet_Business20XX_Offerte()
        AddOffer(first, "OF-1", "Adams Inc", New Date(2024, 1, 9))
        ' The first "OF-1" is committed, so the second DataSet's "OF-1" breaks the primary key.
        manager.UpdateAll(first)

        Dim second As New DataSet_Business20XX_Offerte()
        AddOffer(second, "OF-0", "Miller Ltd", New Date(2024, 2, 7))
        AddOffer(second, "OF-1", "Miller Ltd", New Date(2024, 2, 8))
        Assert.ThrowsAny(Of Exception)(Sub() manager.UpdateAll(second))
        Assert.True(second.Offerte.All(Function(r) r.RowState = Global.System.Data.DataRowState.Added))

        Dim table As New DataSet_Business20XX_Offerte.OfferteDataTable()
        adapter.Fill(table)
        Assert.Equal("Adams Inc", Assert.Single(table).CustomerName)
    End Sub

End Class
