' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which is not to be had here: command, parameters and
' data adapter hand the real work on to SQLite (Mono.Data.Sqlite), whose classes are sealed and so are wrapped.
Imports Mono.Data.Sqlite

Public Class SqlCeCommand
    Inherits DbCommand

    Private _connection As SqlCeConnection
    Private _transaction As SqlCeTransaction
    Private ReadOnly _parameters As New SqlCeParameterCollection()

    Public Overrides Property CommandText As String = ""
    Public Overrides Property CommandTimeout As Integer
    Public Overrides Property CommandType As CommandType = CommandType.Text
    Public Overrides Property DesignTimeVisible As Boolean
    Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

    Public Sub New()
    End Sub

    Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
        Me.CommandText = commandText
        _connection = connection
    End Sub

    Public Shadows Property Connection As SqlCeConnection
        Get
            Return _connection
        End Get
        Set(ByVal value As SqlCeConnection)
            _connection = value
        End Set
    End Property

    Public Shadows Property Transaction As SqlCeTransaction
        Get
            Return _transaction
        End Get
        Set(ByVal value As SqlCeTransaction)
            _transaction = value
        End Set
    End Property

    Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
        Set(ByVal value As DbConnection)
            _connection = CType(value, SqlCeConnection)
        End Set
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _transaction
        End Get
        Set(ByVal value As DbTransaction)
            _transaction = CType(value, SqlCeTransaction)
        End Set
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    ''' <summary>A SQLite command for this command's text, connection, transaction and current parameter values.</summary>
    Private Function CreateInner() As SqliteCommand
        If _connection Is Nothing OrElse _connection.Inner Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
        ' In this stub, commands run on SQLite; @@IDENTITY is rewritten to last_insert_rowid(),
        ' and the parameters are copied into a fresh SQLite command at each execution.
        Dim inner As New SqliteCommand(CommandText.Replace("@@IDENTITY", "last_insert_rowid()"), _connection.Inner)
        If _transaction IsNot Nothing Then inner.Transaction = _transaction.Inner
        For Each p As SqlCeParameter In _parameters
            inner.Parameters.Add(New SqliteParameter(p.ParameterName, p.DbType) With {.Value = If(p.Value, DBNull.Value)})
        Next
        Return inner
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Try
            Using inner As SqliteCommand = CreateInner()
                Return inner.ExecuteNonQuery()
            End Using
        Catch ex As SqliteException
            ' SQLite errors arrive as SqlCeException carrying SQLite's message, so error texts
            ' differ from those of SQL Server Compact.
            Throw New SqlCeException(ex.Message, ex)
        End Try
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Try
            Using inner As SqliteCommand = CreateInner()
                Return inner.ExecuteScalar()
            End Using
        Catch ex As SqliteException
            Throw New SqlCeException(ex.Message, ex)
        End Try
    End Function

    Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
        Try
            Return CreateInner().ExecuteReader(behavior)
        Catch ex As SqliteException
            Throw New SqlCeException(ex.Message, ex)
        End Try
    End Function

    Public Overrides Sub Cancel()
    End Sub

    Public Overrides Sub Prepare()
    End Sub

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return New SqlCeParameter()
    End Function
End Class

Public Class SqlCeParameter
    Inherits DbParameter

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Precision and scale are accepted but dropped here, unlike SqlCeParameter, which keeps them;
    ''' SqlDbType values not listed in ToDbType become DbType.String.
    ''' </summary>
    Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
        Me.ParameterName = parameterName
        Me.DbType = ToDbType(dbType)
        Me.Size = size
        Me.Direction = direction
        Me.IsNullable = isNullable
        Me.SourceColumn = sourceColumn
        Me.SourceVersion = sourceVersion
        Me.Value = value
    End Sub

    Public Overrides Property DbType As DbType = DbType.String

    Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
    Public Overrides Property IsNullable As Boolean
    Public Overrides Property ParameterName As String = ""
    Public Overrides Property Size As Integer
    Public Overrides Property SourceColumn As String = ""
    Public Overrides Property SourceColumnNullMapping As Boolean
    Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
    Public Overrides Property Value As Object

    Public Overrides Sub ResetDbType()
        DbType = DbType.String
    End Sub

    Private Shared Function ToDbType(ByVal type As SqlDbType) As DbType
        Select Case type
            Case SqlDbType.Int : Return DbType.Int32
            Case SqlDbType.BigInt : Return DbType.Int64
            Case SqlDbType.SmallInt : Return DbType.Int16
            Case SqlDbType.Bit : Return DbType.Boolean
            Case SqlDbType.Float : Return DbType.Double
            Case SqlDbType.Real : Return DbType.Single
            Case SqlDbType.Money, SqlDbType.Decimal : Return DbType.Decimal
            Case SqlDbType.DateTime : Return DbType.DateTime
            Case Else : Return DbType.String
        End Select
    End Function
End Class

Public Class SqlCeParameterCollection
    Inherits DbParameterCollection

    Private ReadOnly _items As New List(Of SqlCeParameter)()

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
        _items.Add(CType(value, SqlCeParameter))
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
        Return _items.Contains(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function Contains(ByVal value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
        CType(_items, ICollection).CopyTo(array, index)
    End Sub

    Public Overrides Function GetEnumerator() As IEnumerator
        Return _items.GetEnumerator()
    End Function

    Public Overrides Function IndexOf(ByVal value As Object) As Integer
        Return _items.IndexOf(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
        Return _items.FindIndex(Function(p) p.ParameterName = parameterName)
    End Function

    Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
        _items.Insert(index, CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub Remove(ByVal value As Object)
        _items.Remove(CType(value, SqlCeParameter))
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
        Return _items(IndexOf(parameterName))
    End Function

    Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
        _items(index) = CType(value, SqlCeParameter)
    End Sub

    Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
        _items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
    End Sub
End Class

Public Class SqlCeDataAdapter
    Inherits DbDataAdapter

    Public Sub New()
    End Sub

    Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As SqlCeConnection)
        SelectCommand = New SqlCeCommand(selectCommandText, selectConnection)
    End Sub

    Public Shadows Property SelectCommand As SqlCeCommand
        Get
            Return CType(MyBase.SelectCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.SelectCommand = value
        End Set
    End Property

    Public Shadows Property InsertCommand As SqlCeCommand
        Get
            Return CType(MyBase.InsertCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.InsertCommand = value
        End Set
    End Property

    Public Shadows Property UpdateCommand As SqlCeCommand
        Get
            Return CType(MyBase.UpdateCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.UpdateCommand = value
        End Set
    End Property

    Public Shadows Property DeleteCommand As SqlCeCommand
        Get
            Return CType(MyBase.DeleteCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.DeleteCommand = value
        End Set
    End Property

    Public Event RowUpdated As SqlCeRowUpdatedEventHandler

    Protected Overrides Function CreateRowUpdatedEvent(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping) As RowUpdatedEventArgs
        Return New SqlCeRowUpdatedEventArgs(dataRow, command, statementType, tableMapping)
    End Function

    Protected Overrides Sub OnRowUpdated(ByVal value As RowUpdatedEventArgs)
        RaiseEvent RowUpdated(Me, CType(value, SqlCeRowUpdatedEventArgs))
    End Sub
End Class

Public Delegate Sub SqlCeRowUpdatedEventHandler(ByVal sender As Object, ByVal e As SqlCeRowUpdatedEventArgs)

Public Class SqlCeRowUpdatedEventArgs
    Inherits RowUpdatedEventArgs

    Public Sub New(ByVal row As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping)
        MyBase.New(row, command, statementType, tableMapping)
    End Sub

    Public Shadows ReadOnly Property Command As SqlCeCommand
        Get
            Return CType(MyBase.Command, SqlCeCommand)
        End Get
    End Property
End Class
