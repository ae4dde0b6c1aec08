' Stand-in for Devart.Data.SQLite, which no registry serves: only the members EGISSO assistant calls.
' The work is handed to Mono.Data.Sqlite.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports MonoSqlite = Mono.Data.Sqlite

Namespace Devart.Data.SQLite

    Public Enum SQLiteType
        Null
        [Integer]
        Int
        Int32
        Int64
        [Double]
        Text
        NChar
        [String]
        DateTime
        [Boolean]
        NumericBoolean
        [Variant]
    End Enum

    Public Class SQLiteConnection
        Inherits Devart.Common.DbConnectionBase

        Friend ReadOnly Inner As New MonoSqlite.SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(value As String)
                Inner.ConnectionString = value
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

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        ''' <summary>
        ''' The isolation level asked for is dropped and Mono's default is used, whereas an ADO.NET
        ''' connection is meant to start the transaction at the level given.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SQLiteCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class SQLiteCommand
        Inherits Devart.Common.DbCommandBase

        Private ReadOnly _parameters As New SQLiteParameterCollection()

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' Stored but never copied to the inner command in Build, so a timeout set here has no
        ''' effect, unlike an ADO.NET command, where it limits how long execution may run.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Connection As SQLiteConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = CType(value, SQLiteConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Does nothing, where an ADO.NET command's Cancel tries to stop a command that is running.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SQLiteParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command = Build()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command = Build()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Dim command = Build()
            Return New SQLiteDataReader(command.ExecuteReader(behavior), command)
        End Function

        ' A form may replace the command text and leave the old parameters bound: only those the text names are passed on.
        Private Function Build() As MonoSqlite.SqliteCommand
            Dim command As New MonoSqlite.SqliteCommand(CommandText, Connection.Inner)
            command.Transaction = CType(DbTransaction, MonoSqlite.SqliteTransaction)
            For Each p As DbParameter In _parameters
                Dim name = p.ParameterName.TrimStart(":"c, "@"c)
                If Regex.IsMatch(CommandText, "[:@]" & Regex.Escape(name) & "(?!\w)", RegexOptions.IgnoreCase) Then
                    command.Parameters.Add(New MonoSqlite.SqliteParameter(":" & name, If(p.Value, DBNull.Value)))
                End If
            Next
            Return command
        End Function
    End Class

    Public Class SQLiteParameter
        Inherits Devart.Common.DbParameterBase

        ''' <summary>
        ''' Only ParameterName and Value reach the inner command in Build. SQLiteType, DbType, Size
        ''' and Direction are stored but never read, so the value is bound by its own .NET type, not
        ''' by the type given here, and nothing is written back for an output direction.
        ''' </summary>
        Public Property SQLiteType As SQLiteType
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

    Public Class SQLiteParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of DbParameter)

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

        Public Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, DbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, DbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, DbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, DbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(TryCast(value, DbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = value
        End Sub
    End Class

    Public Class SQLiteDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As SQLiteCommand
            Get
                Return CType(MyBase.SelectCommand, SQLiteCommand)
            End Get
            Set(value As SQLiteCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SQLiteCommand
            Get
                Return CType(MyBase.InsertCommand, SQLiteCommand)
            End Get
            Set(value As SQLiteCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SQLiteCommand
            Get
                Return CType(MyBase.UpdateCommand, SQLiteCommand)
            End Get
            Set(value As SQLiteCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SQLiteCommand
            Get
                Return CType(MyBase.DeleteCommand, SQLiteCommand)
            End Get
            Set(value As SQLiteCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ' Hands rows on from Mono.Data.Sqlite; dates that the forms wrote into SQL as text in the user's culture
    ' (dd.MM.yyyy, dd.MM.yyyy H:mm:ss) are read back as DateTime.
    Friend Class SQLiteDataReader
        Inherits DbDataReader

        Private Shared ReadOnly DateFormats As String() = {"dd.MM.yyyy", "dd.MM.yyyy H:mm:ss"}
        Private ReadOnly _reader As MonoSqlite.SqliteDataReader
        Private ReadOnly _command As MonoSqlite.SqliteCommand

        Public Sub New(reader As MonoSqlite.SqliteDataReader, command As MonoSqlite.SqliteCommand)
            _reader = reader
            _command = command
        End Sub

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Try
                Return _reader.GetValue(ordinal)
            Catch ex As FormatException
                Dim text = _reader.GetString(ordinal)
                Dim value As Date
                If Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, value) OrElse
                   Date.TryParseExact(text, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, value) Then
                    Return value
                End If
                Throw
            End Try
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return CDate(GetValue(ordinal))
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Sub Close()
            _reader.Close()
            _command.Dispose()
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return _reader.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _reader.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _reader.RecordsAffected
            End Get
        End Property

        Public Overrides Function GetSchemaTable() As DataTable
            Return _reader.GetSchemaTable()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _reader.NextResult()
        End Function

        Public Overrides Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return _reader.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return _reader.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return _reader.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return _reader.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return _reader.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _reader.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return _reader.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return _reader.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return _reader.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return _reader.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return _reader.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return _reader.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return _reader.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return _reader.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _reader.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return _reader.GetOrdinal(name)
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return _reader.GetString(ordinal)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return _reader.IsDBNull(ordinal)
        End Function
    End Class

End Namespace
