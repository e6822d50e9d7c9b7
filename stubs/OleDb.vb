' Stands in for System.Data.OleDb with the Microsoft Jet 4.0 provider (Store.mdb and the period
' databases). The classes the program calls hand the work on to SQLite through Mono.Data.Sqlite: the
' file that Data Source names is an SQLite database, and what the program's Jet SQL says otherwise
' is turned into SQLite before it runs (CREATE TABLE with AUTOINCREMENT and a PRIMARY KEY clause
' between the columns, IN '<file>', #date# literals, DEFAULT Yes/No).
' Stored values: Yes/No as 1/0 (so TRUE/FALSE in the SQL match them; a missing one as 0, as Jet
' keeps no Null there), dates as the text
' 'yyyy-MM-dd HH:mm:ss' (so comparisons, ORDER BY, MIN and MAX work on them).
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>The types of Jet's columns, as Visual Studio's TableAdapters give them.</summary>
    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        UnsignedTinyInt = 17
        Guid = 72
        WChar = 130
        Numeric = 131
        VarWChar = 202
        LongVarWChar = 203
        LongVarBinary = 205
    End Enum

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private ReadOnly _attached As New Dictionary(Of String, String)
        Friend Sqlite As SqliteConnection
        Friend Transaction As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                ' As in System.Data.OleDb, the connection string can't change while open; here
                ' "open" means only that an SQLite connection is held.
                If Sqlite IsNot Nothing Then Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property. The connection's current state is open.")
                _connectionString = If(value, "")
            End Set
        End Property

        ''' <summary>The file that Data Source names, with '/' for '\'.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder() With {.ConnectionString = _connectionString}
                Dim value As Object = Nothing
                ' System.Data.OleDb gives Data Source as written, while this stub turns every
                ' backslash into a forward slash, so callers comparing paths see the changed form.
                Return If(builder.TryGetValue("Data Source", value), CStr(value).Replace("\"c, "/"c), "")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed text, given even when closed; System.Data.OleDb's OleDbConnection
                ' reports the provider's version and throws InvalidOperationException while the
                ' connection is closed.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>Opens the SQLite file; as Jet, fails where the file is missing.</summary>
        Public Overrides Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim file As String = DataSource
            ' A missing file throws FileNotFoundException here, where Jet under System.Data.OleDb
            ' reports it as an OleDbException.
            If Not IO.File.Exists(file) Then Throw New FileNotFoundException("Could not find file '" & file & "'.", file)
            Dim connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            Sqlite = connection
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
            Transaction = Nothing
            _attached.Clear()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolationLevel argument is ignored and SQLite's default transaction is begun; on
            ' a closed connection Sqlite is Nothing, so this throws NullReferenceException rather
            ' than the InvalidOperationException of System.Data.OleDb.
            Transaction = New OleDbTransaction(Me, Sqlite.BeginTransaction())
            Return Transaction
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>Attaches the database file of an IN '&lt;file&gt;' clause once per opening; returns its name.</summary>
        Friend Function Attach(ByVal file As String) As String
            Dim path As String = file.Replace("\"c, "/"c)
            Dim name As String = Nothing
            If Not _attached.TryGetValue(path, name) Then
                If Not IO.File.Exists(path) Then Throw New FileNotFoundException("Could not find file '" & path & "'.", path)
                name = "in" & _attached.Count
                Using command As SqliteCommand = Sqlite.CreateCommand()
                    command.CommandText = "ATTACH DATABASE ? AS " & name
                    command.Parameters.Add(New SqliteParameter() With {.Value = path})
                    command.ExecuteNonQuery()
                End Using
                _attached.Add(path, name)
            End If
            Return name
        End Function
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As SqliteTransaction)
            _connection = connection
            Sqlite = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Sqlite.Commit()
            _connection.Transaction = Nothing
        End Sub

        Public Overrides Sub Rollback()
            Sqlite.Rollback()
            _connection.Transaction = Nothing
        End Sub
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Connection As OleDbConnection
        Public Shadows Property Transaction As OleDbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(ByVal value As DbTransaction)
                Transaction = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Cancel and Prepare do nothing in this stub, unlike System.Data.OleDb, which hands both
        ''' to the provider; CommandTimeout is also never passed on.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>The first column of the first row: a stored date comes back as Date, a whole number as Integer.</summary>
        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                ' Unlike System.Data.OleDb, the value is converted by FromStored: stored date text
                ' comes back as Date and a whole number that fits as Integer.
                Return JetSql.FromStored(command.ExecuteScalar())
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            ' The reader is SQLite's own, not an OleDbDataReader, and its values are not put
            ' through FromStored: dates come back as text and Yes/No as 1 or 0.
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        ''' <summary>The SQLite command: the text turned into SQLite, the parameters bound by position.</summary>
        Private Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then Throw New InvalidOperationException("The command requires an open and available Connection. The connection's current state is closed.")
            Dim command As SqliteCommand = Connection.Sqlite.CreateCommand()
            command.CommandText = JetSql.ToSqlite(CommandText, Connection)
            ' The command's own Transaction property is ignored and the connection's open
            ' transaction is always used; System.Data.OleDb throws InvalidOperationException when
            ' a command runs on a connection with a pending transaction it was not given.
            If Connection.Transaction IsNot Nothing Then command.Transaction = Connection.Transaction.Sqlite
            ' Names and Direction of the parameters play no part: each is bound in list order, and
            ' an output parameter gets no value back.
            For Each parameter As OleDbParameter In _parameters
                Dim value As Object = JetSql.ToStored(parameter.Value)
                ' A Jet Yes/No column holds no Null: a Yes/No value that is missing is stored as No.
                If parameter.OleDbType = OleDbType.Boolean AndAlso value Is DBNull.Value Then value = 0L
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return command
        End Function
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            Me.New(name, dataType)
            Me.Size = size
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType, size)
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        ''' <summary>
        ''' OleDbType and DbType are kept apart here; in System.Data.OleDb setting either one sets
        ''' the other to match.
        ''' </summary>
        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                ' A name not in the list gives IndexOf -1, so List throws
                ' ArgumentOutOfRangeException, where System.Data.OleDb throws
                ' IndexOutOfRangeException.
                Return _items(IndexOf(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            DirectCast(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            Item(parameterName) = DirectCast(value, OleDbParameter)
        End Sub
    End Class

    ''' <summary>Fill and Update are DbDataAdapter's, through the four commands below.</summary>
    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
        Implements IDbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
        Public Shadows Property InsertCommand As OleDbCommand
        Public Shadows Property UpdateCommand As OleDbCommand
        Public Shadows Property DeleteCommand As OleDbCommand

        ' The database numbers a new row's counter itself. As an adapter that reads the new counter
        ' back after each insert, the row takes it, so that a later change of the row finds it.
        Protected Overrides Sub OnRowUpdated(ByVal value As RowUpdatedEventArgs)
            MyBase.OnRowUpdated(value)
            If value.StatementType <> StatementType.Insert OrElse value.Status <> UpdateStatus.Continue Then Return
            For Each column As DataColumn In value.Row.Table.Columns
                If column.AutoIncrement Then
                    Dim wasReadOnly As Boolean = column.ReadOnly
                    column.ReadOnly = False
                    value.Row(column) = New OleDbCommand("SELECT last_insert_rowid()", InsertCommand.Connection).ExecuteScalar()
                    column.ReadOnly = wasReadOnly
                End If
            Next
        End Sub

        Private Property SelectCommandOfAdapter As IDbCommand Implements IDbDataAdapter.SelectCommand
            Get
                Return SelectCommand
            End Get
            Set(ByVal value As IDbCommand)
                SelectCommand = DirectCast(value, OleDbCommand)
            End Set
        End Property

        Private Property InsertCommandOfAdapter As IDbCommand Implements IDbDataAdapter.InsertCommand
            Get
                Return InsertCommand
            End Get
            Set(ByVal value As IDbCommand)
                InsertCommand = DirectCast(value, OleDbCommand)
            End Set
        End Property

        Private Property UpdateCommandOfAdapter As IDbCommand Implements IDbDataAdapter.UpdateCommand
            Get
                Return UpdateCommand
            End Get
            Set(ByVal value As IDbCommand)
                UpdateCommand = DirectCast(value, OleDbCommand)
            End Set
        End Property

        Private Property DeleteCommandOfAdapter As IDbCommand Implements IDbDataAdapter.DeleteCommand
            Get
                Return DeleteCommand
            End Get
            Set(ByVal value As IDbCommand)
                DeleteCommand = DirectCast(value, OleDbCommand)
            End Set
        End Property
    End Class

    ''' <summary>Turns Jet SQL and values into SQLite's, and stored values back.</summary>
    Friend Module JetSql

        Private Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        Friend Function ToSqlite(ByVal sql As String, ByVal connection As OleDbConnection) As String
            ' Even parts lie outside quotes, odd parts are quoted strings and stay as they are.
            Dim parts() As String = Regex.Split(sql, "('(?:[^']|'')*')")
            For i As Integer = 0 To parts.Length - 1 Step 2
                Dim inFile As Match = Regex.Match(parts(i), "(\[[^\]]*\]|\w+)\s+IN\s+$", RegexOptions.IgnoreCase)
                If inFile.Success AndAlso i + 1 < parts.Length Then
                    Dim file As String = parts(i + 1).Substring(1, parts(i + 1).Length - 2).Replace("''", "'")
                    parts(i) = parts(i).Substring(0, inFile.Index) & connection.Attach(file) & "." & inFile.Groups(1).Value & " "
                    parts(i + 1) = ""
                End If
                parts(i) = Regex.Replace(parts(i), "#([^#]+)#", AddressOf DateLiteral)
            Next
            sql = String.Concat(parts)
            If Regex.IsMatch(sql, "^\s*CREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then sql = CreateTable(sql)
            Return sql
        End Function

        Private Function DateLiteral(ByVal m As Match) As String
            Dim value As Date
            If Not Date.TryParse(m.Groups(1).Value, New CultureInfo("en-US"), DateTimeStyles.None, value) Then Return m.Value
            Return "'" & value.ToString(DateFormat, CultureInfo.InvariantCulture) & "'"
        End Function

        ''' <summary>
        ''' SQLite knows AUTOINCREMENT only on an INTEGER PRIMARY KEY column and no PRIMARY KEY clause
        ''' between the columns: the counter column becomes the key, and a key on another column
        ''' becomes UNIQUE and NOT NULL, as a Jet key is.
        ''' </summary>
        Private Function CreateTable(ByVal sql As String) As String
            Dim key As String = Nothing
            Dim counter As String = Nothing
            sql = Regex.Replace(sql, "(,\s*)?\bPRIMARY\s+KEY\s*\(\s*(\w+)\s*\)(\s*,)?",
                Function(m)
                    key = m.Groups(2).Value
                    Return If(m.Groups(1).Success AndAlso m.Groups(3).Success, ",", "")
                End Function, RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "(\w+)\s+(AUTOINCREMENT|COUNTER)(\s*\(\s*\d+\s*,\s*\d+\s*\))?",
                Function(m)
                    counter = m.Groups(1).Value
                    Return counter & " INTEGER PRIMARY KEY AUTOINCREMENT"
                End Function, RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "\bDEFAULT\s+(Yes|True|On)\b", "DEFAULT 1", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "\bDEFAULT\s+(No|False|Off)\b", "DEFAULT 0", RegexOptions.IgnoreCase)
            If key Is Nothing OrElse String.Equals(key, counter, StringComparison.OrdinalIgnoreCase) Then Return sql
            Dim constraint As String = If(counter Is Nothing, "PRIMARY KEY (" & key & ")", "UNIQUE (" & key & "), CHECK (" & key & " IS NOT NULL)")
            Dim close As Integer = sql.LastIndexOf(")"c)
            Return sql.Substring(0, close) & ", " & constraint & sql.Substring(close)
        End Function

        ''' <summary>A parameter value as SQLite stores it.</summary>
        Friend Function ToStored(ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
            If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
            If TypeOf value Is Single OrElse TypeOf value Is Decimal Then Return Convert.ToDouble(value)
            If TypeOf value Is Byte OrElse TypeOf value Is Short OrElse TypeOf value Is Integer Then Return Convert.ToInt64(value)
            Return value
        End Function

        ''' <summary>A scalar as Jet gives it: stored dates as Date, whole numbers as Integer.</summary>
        Friend Function FromStored(ByVal value As Object) As Object
            Dim text As String = TryCast(value, String)
            Dim day As Date
            If text IsNot Nothing AndAlso Date.TryParseExact(text, DateFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, day) Then Return day
            If TypeOf value Is Long AndAlso CLng(value) >= Integer.MinValue AndAlso CLng(value) <= Integer.MaxValue Then Return CInt(value)
            Return value
        End Function
    End Module

End Namespace
