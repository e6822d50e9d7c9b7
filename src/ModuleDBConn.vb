''' <summary>
''' Connection strings of the two Jet 4.0 databases in My.Settings.DBPath: Store.mdb, and the period
''' database whose name (without ".mdb") is My.Settings.SelectedInvoiceDBName. The paths are built
''' the same way as the paths in the code's IN '&lt;file&gt;' clauses.
''' </summary>
Module ModuleDBConn

    Public Function getConnStore() As String
        Return BuildConnectionStringVarPath(My.Settings.DBPath & "\Store.mdb")
    End Function

    Public Function getConnInvoices() As String
        Return BuildConnectionStringVarPath(My.Settings.DBPath & "\" & My.Settings.SelectedInvoiceDBName & ".mdb")
    End Function

    Public Function BuildConnectionStringVarPath(ByVal path As String) As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path
    End Function

End Module
