' Stand-in for SQL Server Compact's System.Data.SqlServerCe, whose engine runs only on Windows.
' It holds only the classes and members that DBDSTableAdapters.ReportsTableAdapter calls, and hands
' the work to SQLite through Mono.Data.Sqlite: the file named by Data Source is a SQLite database.
Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Friend ReadOnly Sqlite As New SqliteConnection

        Public Overrides Property ConnectionString As String

        ''' <summary>
        ''' Opens the Data Source file. SQLite expands |DataDirectory| and takes "/" as the path
        ''' separator; it has no password, so Password is left unused.
        ''' </summary>
        Public Overrides Sub Open()
            Dim builder As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Sqlite.ConnectionString = "Data Source=" & CStr(builder("Data Source")).Replace("\", "/")
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Sqlite.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Sqlite.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Sqlite.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return Sqlite.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand With {.Connection = Me}
        End Function
    End Class

    ''' <summary>
    ''' Each run copies the text and the parameters' values into a SQLite command on the
    ''' connection's SQLite connection.
    ''' </summary>
    Public Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly SqlCeParameters As New SqlCeParameterCollection

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return SqlCeParameters
            End Get
        End Property

        Private Function ToSqlite() As SqliteCommand
            ' The command's Transaction, CommandType and CommandTimeout are not carried over, so
            ' the SQLite command runs outside any Transaction given here, while SqlCeCommand runs
            ' inside it; a new SQLite command is made on every run.
            Dim command As New SqliteCommand(CommandText, CType(Connection, SqlCeConnection).Sqlite)
            For Each parameter As DbParameter In Parameters
                command.Parameters.Add(New SqliteParameter(parameter.ParameterName, parameter.Value))
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return ToSqlite().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' Prepare does nothing here, while SqlCeCommand prepares the command on the data source
        ''' and needs an open connection.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter
        End Function
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ''' <summary>SQLite stores any value in any column, so the SQL type and sizes are not kept.</summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ''' <summary>
        ''' ResetDbType leaves DbType as it was, unlike SqlCeParameter, which resets it to its
        ''' default.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly Items As New ArrayList

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return Items.SyncRoot
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            ' Any object is taken here, while SqlCeParameterCollection accepts only SqlCeParameter
            ' values.
            Return Items.Add(value)
        End Function

        Public Overrides Sub AddRange(values As Array)
            Items.AddRange(values)
        End Sub

        Public Overrides Sub Clear()
            Items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return Items.Contains(value)
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            Items.CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return Items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return Items.IndexOf(value)
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            For i = 0 To Items.Count - 1
                If CType(Items(i), DbParameter).ParameterName = parameterName Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            Items.Insert(index, value)
        End Sub

        Public Overrides Sub Remove(value As Object)
            Items.Remove(value)
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            Items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            Items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return CType(Items(index), DbParameter)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return GetParameter(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            Items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            SetParameter(IndexOf(parameterName), value)
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter
    End Class

    ''' <summary>Only named by the table adapter; nothing here begins a transaction.</summary>
    Public MustInherit Class SqlCeTransaction
        Inherits DbTransaction
    End Class
End Namespace
