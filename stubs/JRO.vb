' Stands in for JRO, Jet and Replication Objects (COM): JetEngine.CompactDatabase writes a compacted
' copy of the database that the source Jet connection string names, here with SQLite's VACUUM INTO.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.JRO

    Public Class JetEngine

        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim target As String = New Data.OleDb.OleDbConnection(Destconnection).DataSource
            If File.Exists(target) Then Throw New IOException("Database already exists.")
            Using source As New Data.OleDb.OleDbConnection(SourceConnection)
                source.Open()
                Using command As SqliteCommand = source.Sqlite.CreateCommand()
                    command.CommandText = "VACUUM INTO ?"
                    command.Parameters.Add(New SqliteParameter() With {.Value = target})
                    command.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
