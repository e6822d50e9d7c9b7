Imports System.IO
Imports Mono.Data.Sqlite

' The tests share My.Settings (DBPath among them), and Mono's settings are not safe to load from
' two threads at once: tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Databases for the tests, made as the start script makes them: a fresh Store.mdb from
''' src/Store.sql (copied beside the tests) in a new folder that My.Settings.DBPath then names.
''' </summary>
Public Module TestDatabase

    ''' <summary>Makes the fresh Store.mdb in a new temp folder, points DBPath there and returns the folder.</summary>
    Public Function NewStore() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "MyBusiness.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(folder, "Store.mdb"))
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(TestDatabase).Assembly.Location), "Store.sql"))
                command.ExecuteNonQuery()
            End Using
        End Using
        Global.MyBusiness.My.MySettings.Default.DBPath = folder
        Return folder
    End Function

    ''' <summary>
    ''' Makes in the folder the period database that SelectedInvoiceDBName names, from src/Business20XX.sql
    ''' (copied beside the tests), as the start script makes the sample one.
    ''' </summary>
    Public Sub NewPeriod(ByVal folder As String)
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(folder, Global.MyBusiness.My.MySettings.Default.SelectedInvoiceDBName & ".mdb"))
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(TestDatabase).Assembly.Location), "Business20XX.sql"))
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Runs a statement or query on the folder's database of that name ("Store" or a period's) and returns the first value.</summary>
    Public Function Sql(ByVal folder As String, ByVal database As String, ByVal text As String) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(folder, database & ".mdb"))
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = text
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' An open connection of the program's own OleDbConnection (the stand-in) to the Store that
    ''' getConnStore names. Tests see System.Data's OleDb too, so it comes typed as DbConnection.
    ''' </summary>
    Public Function OpenStore() As Common.DbConnection
        Dim program As Reflection.Assembly = GetType(Global.MyBusiness.ModuleDBConn).Assembly
        Dim connection As Common.DbConnection = DirectCast(Activator.CreateInstance(
            program.GetType("System.Data.OleDb.OleDbConnection"), Global.MyBusiness.ModuleDBConn.getConnStore()), Common.DbConnection)
        connection.Open()
        Return connection
    End Function

End Module
