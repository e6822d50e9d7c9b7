' Stands in for ADOX, Microsoft ADO Ext. for DDL and Security (COM): Catalog.Create makes the empty
' database file that a Jet connection string names, here an empty SQLite database.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.ADOX

    Public Class Catalog

        Public Property ActiveConnection As Object

        Public Sub Create(ByVal ConnectString As String)
            Dim file As String = New Data.OleDb.OleDbConnection(ConnectString).DataSource
            If IO.File.Exists(file) Then Throw New IOException("Database already exists.")
            Using connection As New SqliteConnection("Data Source=" & file)
                connection.Open()
            End Using
            ActiveConnection = ConnectString
        End Sub

    End Class

End Namespace
