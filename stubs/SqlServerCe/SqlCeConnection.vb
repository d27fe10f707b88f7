' Stand-in for SQL Server Compact (a Windows-only engine): every call is handed on to SQLite through
' Mono.Data.Sqlite, and an .sdf file is a SQLite database file.

''' <summary>
''' Opens an existing .sdf file named by "Data Source ='path'", "Data Source =""path""" or a plain
''' value; |DataDirectory| is read from the AppDomain data. A missing or unreadable file fails with
''' SqlCeException, as SQL CE does.
''' </summary>
Public Class SqlCeConnection
    Inherits DbConnection

    Friend Inner As SqliteConnection
    Private _ConnectionString As String = ""

    Public Sub New()
    End Sub

    Public Sub New(ByVal ConnectionString As String)
        Me.ConnectionString = ConnectionString
    End Sub

    Public Overrides Property ConnectionString As String
        Get
            Return _ConnectionString
        End Get
        Set(ByVal value As String)
            _ConnectionString = If(value, "")
        End Set
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Dim Builder As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim Value As Object = Nothing
            If Not Builder.TryGetValue("Data Source", Value) Then Return ""
            Return CStr(Value).Replace("|DataDirectory|", CStr(AppDomain.CurrentDomain.GetData("DataDirectory")))
        End Get
    End Property

    Public Overrides Sub Open()
        Dim File As String = DataSource
        If IO.Path.DirectorySeparatorChar = "/"c Then File = File.Replace("\"c, "/"c)
        If Not IO.File.Exists(File) Then Throw New SqlCeException(String.Format("The database file cannot be found. [ Data Source = {0} ]", DataSource))
        Inner = New SqliteConnection("Data Source=" & File)
        Try
            Inner.Open()
            Using Check As New SqliteCommand("SELECT COUNT(*) FROM sqlite_master", Inner)
                Check.ExecuteScalar()
            End Using
        Catch ex As SqliteException
            Inner.Dispose()
            Inner = Nothing
            Throw New SqlCeException(String.Format("The database file is not valid. [ Data Source = {0} ] {1}", DataSource, ex.Message))
        End Try
    End Sub

    Public Overrides Sub Close()
        If Inner IsNot Nothing Then Inner.Dispose()
        Inner = Nothing
    End Sub

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
        End Get
    End Property

    Public Shadows Function BeginTransaction() As SqlCeTransaction
        ' On a closed connection Inner is Nothing, so this stub throws NullReferenceException,
        ' while SQL Server Compact throws InvalidOperationException.
        Return New SqlCeTransaction(Me, Inner.BeginTransaction())
    End Function

    ''' <summary>
    ''' The requested isolation level is ignored here, while SQL Server Compact begins the
    ''' transaction at the level asked for.
    ''' </summary>
    Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
        Return BeginTransaction()
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New SqlCeCommand("", Me)
    End Function

    Public Overrides ReadOnly Property Database As String
        Get
            Return ""
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            ' Gives the SQLite engine's version, not a SQL Server Compact version.
            Return Inner.ServerVersion
        End Get
    End Property

    Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        Throw New NotSupportedException()
    End Sub
End Class

Public Class SqlCeTransaction
    Inherits DbTransaction

    Private ReadOnly Owner As SqlCeConnection
    Friend ReadOnly Inner As SqliteTransaction

    Friend Sub New(ByVal Owner As SqlCeConnection, ByVal Inner As SqliteTransaction)
        Me.Owner = Owner
        Me.Inner = Inner
    End Sub

    Public Overrides Sub Commit()
        Inner.Commit()
    End Sub

    Public Overrides Sub Rollback()
        Inner.Rollback()
    End Sub

    Protected Overrides ReadOnly Property DbConnection As DbConnection
        Get
            Return Owner
        End Get
    End Property

    Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
        Get
            Return Inner.IsolationLevel
        End Get
    End Property
End Class

Public Class SqlCeException
    Inherits DbException

    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
