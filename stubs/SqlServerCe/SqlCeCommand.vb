' Stand-in for SQL Server Compact (a Windows-only engine): every call is handed on to SQLite through
' Mono.Data.Sqlite, and an .sdf file is a SQLite database file.

''' <summary>
''' Runs its text on the connection's SQLite database with its parameters. SELECT @@IDENTITY gives
''' the last identity made on that connection.
''' </summary>
Public Class SqlCeCommand
    Inherits DbCommand

    Private ReadOnly _Parameters As New SqlCeParameterCollection
    Private _Connection As SqlCeConnection
    Private _Transaction As SqlCeTransaction

    Public Sub New()
    End Sub

    Public Sub New(ByVal CommandText As String, ByVal Connection As SqlCeConnection, Optional ByVal Transaction As SqlCeTransaction = Nothing)
        Me.CommandText = CommandText
        _Connection = Connection
        _Transaction = Transaction
    End Sub

    Public Overrides Property CommandText As String
    Public Overrides Property CommandTimeout As Integer
    Public Overrides Property CommandType As CommandType = CommandType.Text
    Public Overrides Property DesignTimeVisible As Boolean
    Public Overrides Property UpdatedRowSource As UpdateRowSource

    Public Shadows Property Connection As SqlCeConnection
        Get
            Return _Connection
        End Get
        Set(ByVal value As SqlCeConnection)
            _Connection = value
        End Set
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _Connection
        End Get
        Set(ByVal value As DbConnection)
            _Connection = CType(value, SqlCeConnection)
        End Set
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _Transaction
        End Get
        Set(ByVal value As DbTransaction)
            _Transaction = CType(value, SqlCeTransaction)
        End Set
    End Property

    Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
        Get
            Return _Parameters
        End Get
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _Parameters
        End Get
    End Property

    Private Function ToSqlite() As SqliteCommand
        If _Connection Is Nothing OrElse _Connection.Inner Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
        ' @@IDENTITY is rewritten as SQLite's last_insert_rowid(), which gives the rowid of the
        ' last insert on this connection; SQL Server Compact reads @@IDENTITY itself.
        Dim Text As String = CommandText.Replace("@@IDENTITY", "last_insert_rowid()")
        ' The stored transaction is not handed to the SqliteCommand, while SQL Server Compact runs
        ' a command in the transaction it is given.
        Dim Command As New SqliteCommand(Text, _Connection.Inner)
        For Each p As SqlCeParameter In _Parameters
            Dim Value As Object = p.Value
            If Value Is Nothing Then
                Value = DBNull.Value
            ElseIf TypeOf Value Is [Enum] Then
                Value = Convert.ChangeType(Value, [Enum].GetUnderlyingType(Value.GetType()))
            End If
            Command.Parameters.Add(New SqliteParameter(p.ParameterName, Value))
        Next
        Return Command
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Using Command As SqliteCommand = ToSqlite()
            Return Command.ExecuteNonQuery()
        End Using
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Using Command As SqliteCommand = ToSqlite()
            Return Command.ExecuteScalar()
        End Using
    End Function

    Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
        Return ToSqlite().ExecuteReader(behavior)
    End Function

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return New SqlCeParameter
    End Function

    ''' <summary>
    ''' Prepare does nothing in this stub, while SQL Server Compact prepares the command on the data
    ''' source.
    ''' </summary>
    Public Overrides Sub Prepare()
    End Sub

    Public Overrides Sub Cancel()
    End Sub
End Class

''' <summary>
''' Fills and updates data tables through SqlCeCommands; the mapping of source columns and row
''' versions is the base class's.
''' </summary>
Public Class SqlCeDataAdapter
    Inherits DbDataAdapter
End Class
