' Stand-in for Devart's dotConnect for SQLite (Devart.Data.SQLite and Devart.Common), which
' cannot be had here. It holds only what the table adapters of DataSet1 call, and hands the
' real work on to Mono.Data.Sqlite: ":name" placeholders are bound to parameters named without
' the colon.
Imports System.Data
Imports System.Data.Common
Imports MonoSqlite = Mono.Data.Sqlite

Namespace Devart.Common

    Public MustInherit Class DbParameterBase
        Inherits DbParameter

        Public Overrides Property DbType As DbType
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
    End Class

End Namespace

Namespace Devart.Data.SQLite

    Public Enum SQLiteType
        Unknown
        Null
        Int32
        Int64
        [Integer]
        [String]
        Text
        VarChar
        NVarChar
    End Enum

    Public Class SQLiteParameter
        Inherits Devart.Common.DbParameterBase

        Public Property SQLiteType As SQLiteType
    End Class

    Public Class SQLiteParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly items As New List(Of DbParameter)

        Public Overloads Function Add(ByVal value As SQLiteParameter) As SQLiteParameter
            items.Add(value)
            Return value
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            items.Add(CType(value, DbParameter))
            Return items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return items.Contains(CType(value, DbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return items.IndexOf(CType(value, DbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            items.Insert(index, CType(value, DbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            items.Remove(CType(value, DbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            items(IndexOf(parameterName)) = value
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return items
            End Get
        End Property
    End Class

    Public Class SQLiteConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New MonoSqlite.SqliteConnection()

        Public Overrides Property ConnectionString As String
            Get
                ' Gives back the string with ";Enlist=N" added, not the string as it was set,
                ' which is what the library returns.
                Return Inner.ConnectionString
            End Get
            Set(ByVal value As String)
                ' Mono.Data.Sqlite would enlist each connection in an ambient TransactionScope,
                ' where two connections to one file wait on each other's lock; the stand-in
                ' leaves them out of it, so each command commits on its own.
                Inner.ConnectionString = value & ";Enlist=N"
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SQLiteCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class SQLiteCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New SQLiteParameterCollection()

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbTransaction As DbTransaction
        Public Shadows Property Connection As SQLiteConnection

        Public Shadows ReadOnly Property Parameters As SQLiteParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, SQLiteConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' Builds the Mono.Data.Sqlite command that does the work, with the current values.
        Private Function Inner() As MonoSqlite.SqliteCommand
            Dim command As New MonoSqlite.SqliteCommand(CommandText, Connection.Inner)
            command.CommandTimeout = CommandTimeout
            command.Transaction = CType(DbTransaction, MonoSqlite.SqliteTransaction)
            For Each p As DbParameter In _parameters
                ' Only the name and value reach Mono.Data.Sqlite, so DbType, SQLiteType and Size
                ' set on a parameter have no effect here, while the library binds with the
                ' declared type.
                command.Parameters.Add(New MonoSqlite.SqliteParameter(p.ParameterName.TrimStart(":"c), If(p.Value, DBNull.Value)))
            Next
            Return command
        End Function

        ''' <summary>
        ''' Cancel does nothing here, so a running command cannot be stopped, unlike the library,
        ''' where it aborts the executing statement.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing here; each execute builds a fresh inner command anyway, where the
        ''' library prepares the statement once for reuse.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SQLiteParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Inner().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Inner().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Inner().ExecuteScalar()
        End Function
    End Class

    Public Class SQLiteDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As SQLiteCommand
            Get
                Return CType(MyBase.SelectCommand, SQLiteCommand)
            End Get
            Set(ByVal value As SQLiteCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SQLiteCommand
            Get
                Return CType(MyBase.InsertCommand, SQLiteCommand)
            End Get
            Set(ByVal value As SQLiteCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SQLiteCommand
            Get
                Return CType(MyBase.UpdateCommand, SQLiteCommand)
            End Get
            Set(ByVal value As SQLiteCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SQLiteCommand
            Get
                Return CType(MyBase.DeleteCommand, SQLiteCommand)
            End Get
            Set(ByVal value As SQLiteCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
