''' <summary>
''' Against a fresh Store from TestDatabase.NewStore, writes a user name holding a backslash into
''' the InvoiceInProgress setting through a positional ? parameter while setting its flag, expects
''' exactly one row changed, then reads the name back unchanged by a query that also requires the
''' flag to be true.
''' </summary>
Public Class DatabaseTests

    <Fact>
    Public Sub TheInvoiceLockTakenInTheStoreIsReadBackWithItsUser()
        TestDatabase.NewStore()
        Using connection As Common.DbConnection = TestDatabase.OpenStore(), command As Common.DbCommand = connection.CreateCommand()
            command.CommandText = "UPDATE Settings SET WertTextA = ?, WertBoolean = TRUE WHERE SettingName = 'InvoiceInProgress'"
            Dim user As Common.DbParameter = command.CreateParameter()
            user.Value = "host\anna"
            command.Parameters.Add(user)
            Assert.Equal(1, command.ExecuteNonQuery())

            command.Parameters.Clear()
            command.CommandText = "SELECT WertTextA FROM Settings WHERE SettingName = 'InvoiceInProgress' AND WertBoolean = True"
            Assert.Equal("host\anna", command.ExecuteScalar())
        End Using
    End Sub

End Class
