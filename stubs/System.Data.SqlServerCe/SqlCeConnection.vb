' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which is not to be had here: the connection,
' transaction and exception hand the real work on to SQLite (Mono.Data.Sqlite). A .sdf file holds SQLite's format.
Imports System.IO
Imports Mono.Data.Sqlite

Public Class SqlCeConnection
    Inherits DbConnection

    Private _connectionString As String = ""
    Friend Inner As SqliteConnection

    Public Sub New()
    End Sub

    Public Sub New(ByVal connectionString As String)
        _connectionString = connectionString
    End Sub

    Public Overrides Property ConnectionString As String
        Get
            Return _connectionString
        End Get
        Set(ByVal value As String)
            _connectionString = value
        End Set
    End Property

    ''' <summary>The file named by Data Source; |DataDirectory| is the AppDomain's DataDirectory, else the program's folder.</summary>
    Public Overrides ReadOnly Property DataSource As String
        Get
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = _connectionString
            Dim file As String = CStr(builder("Data Source"))
            Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            file = file.Replace("|DataDirectory|", dataDirectory.TrimEnd("\"c, "/"c) & "\")
            Return file.Replace("\"c, Path.DirectorySeparatorChar)
        End Get
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return DataSource
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return "3.5"
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            If Inner Is Nothing Then Return ConnectionState.Closed
            Return Inner.State
        End Get
    End Property

    Public Overrides Sub Open()
        If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
        Dim file As String = DataSource
        If Not IO.File.Exists(file) Then Throw New SqlCeException("The database file cannot be found. [ Data Source = " & file & " ]", Nothing)
        Inner = New SqliteConnection("Data Source=" & file)
        Try
            Inner.Open()
        Catch ex As SqliteException
            Inner = Nothing
            Throw New SqlCeException(ex.Message, ex)
        End Try
    End Sub

    Public Overrides Sub Close()
        If Inner IsNot Nothing Then
            Inner.Dispose()
            Inner = Nothing
        End If
    End Sub

    Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        Throw New NotSupportedException()
    End Sub

    ''' <summary>
    ''' The requested isolation level is ignored here and SQLite's default transaction is begun,
    ''' whereas SQL Server Compact applies the level asked for. On a closed connection Inner is
    ''' Nothing, so this ends in a NullReferenceException rather than the InvalidOperationException
    ''' the library raises.
    ''' </summary>
    Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
        Return New SqlCeTransaction(Me, Inner.BeginTransaction())
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New SqlCeCommand() With {.Connection = Me}
    End Function
End Class

Public Class SqlCeTransaction
    Inherits DbTransaction

    Private ReadOnly _connection As SqlCeConnection
    Friend ReadOnly Inner As SqliteTransaction

    Friend Sub New(ByVal connection As SqlCeConnection, ByVal inner As SqliteTransaction)
        _connection = connection
        Me.Inner = inner
    End Sub

    Protected Overrides ReadOnly Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
    End Property

    Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
        Get
            Return Inner.IsolationLevel
        End Get
    End Property

    Public Overrides Sub Commit()
        Inner.Commit()
    End Sub

    Public Overrides Sub Rollback()
        Inner.Rollback()
    End Sub
End Class

''' <summary>Every error from SQLite reaches the caller as this type.</summary>
<Serializable()>
Public Class SqlCeException
    Inherits DbException

    Public Sub New(ByVal message As String, ByVal inner As Exception)
        MyBase.New(message, inner)
    End Sub
End Class
