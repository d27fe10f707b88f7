' Stand-in for SQL Server Compact (a Windows-only engine): every call is handed on to SQLite through
' Mono.Data.Sqlite, and an .sdf file is a SQLite database file.

''' <summary>
''' A named value of a SqlCeCommand. SQLite keeps the type of each value, so the declared type is
''' only stored.
''' </summary>
Public Class SqlCeParameter
    Inherits DbParameter

    Public Sub New()
    End Sub

    ''' <summary>
    ''' SQL Server Compact infers SqlDbType and DbType from the value given here, but this
    ''' constructor leaves them at NVarChar and String; ToSqlite passes only the name and the value,
    ''' so SQLite takes the value's own type.
    ''' </summary>
    Public Sub New(ByVal ParameterName As String, ByVal Value As Object)
        Me.ParameterName = ParameterName
        Me.Value = Value
    End Sub

    ''' <summary>
    ''' Setting SqlDbType does not change DbType, nor the other way round, while SQL Server Compact
    ''' keeps the two in step.
    ''' </summary>
    Public Property SqlDbType As SqlDbType = SqlDbType.NVarChar
    Public Overrides Property DbType As DbType = DbType.String
    Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
    Public Overrides Property IsNullable As Boolean
    Public Overrides Property ParameterName As String
    Public Overrides Property Size As Integer
    Public Overrides Property SourceColumn As String
    Public Overrides Property SourceColumnNullMapping As Boolean
    Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
    Public Overrides Property Value As Object

    Public Overrides Sub ResetDbType()
        DbType = DbType.String
    End Sub
End Class

Public Class SqlCeParameterCollection
    Inherits DbParameterCollection

    Private ReadOnly Items As New List(Of SqlCeParameter)

    Public Overloads Function Add(ByVal Parameter As SqlCeParameter) As SqlCeParameter
        Items.Add(Parameter)
        Return Parameter
    End Function

    Public Overloads Function Add(ByVal ParameterName As String, ByVal Type As SqlDbType) As SqlCeParameter
        Return Add(New SqlCeParameter With {.ParameterName = ParameterName, .SqlDbType = Type})
    End Function

    Public Overloads Function Add(ByVal ParameterName As String, ByVal Value As Object) As SqlCeParameter
        Return Add(New SqlCeParameter(ParameterName, Value))
    End Function

    Public Overloads Overrides Function Add(ByVal value As Object) As Integer
        Add(CType(value, SqlCeParameter))
        Return Items.Count - 1
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As SqlCeParameter
        Get
            Return Items(index)
        End Get
        Set(ByVal value As SqlCeParameter)
            Items(index) = value
        End Set
    End Property

    Default Public Shadows Property Item(ByVal parameterName As String) As SqlCeParameter
        Get
            Return Items(IndexOf(parameterName))
        End Get
        Set(ByVal value As SqlCeParameter)
            Items(IndexOf(parameterName)) = value
        End Set
    End Property

    Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
        Return Items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
        Return Items.IndexOf(CType(value, SqlCeParameter))
    End Function

    Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
        Return Items(index)
    End Function

    Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
        Return Item(parameterName)
    End Function

    Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
        Items(index) = CType(value, SqlCeParameter)
    End Sub

    Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
        Item(parameterName) = CType(value, SqlCeParameter)
    End Sub

    Public Overrides ReadOnly Property Count As Integer
        Get
            Return Items.Count
        End Get
    End Property

    Public Overrides Function GetEnumerator() As Collections.IEnumerator
        Return Items.GetEnumerator()
    End Function

    Public Overrides Sub AddRange(ByVal values As Array)
        For Each p As SqlCeParameter In values
            Items.Add(p)
        Next
    End Sub

    Public Overrides Sub Clear()
        Items.Clear()
    End Sub

    Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
        Return Items.Contains(CType(value, SqlCeParameter))
    End Function

    Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
        CType(Items, Collections.ICollection).CopyTo(array, index)
    End Sub

    Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
        Items.Insert(index, CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub Remove(ByVal value As Object)
        Items.Remove(CType(value, SqlCeParameter))
    End Sub

    Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
        Items.RemoveAt(index)
    End Sub

    Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
        Items.RemoveAt(IndexOf(parameterName))
    End Sub

    Public Overrides ReadOnly Property SyncRoot As Object
        Get
            Return Items
        End Get
    End Property
End Class
