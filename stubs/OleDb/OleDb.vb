' Stand-in for System.Data.OleDb and the Jet 4.0 provider, which Mono does not implement: the same
' class names, in the same namespace, handing the SQL to SQLite through Mono.Data.Sqlite. The file named
' by the connection string's Data Source is opened; "?" markers are bound by position.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private connectionText As String = ""
        Friend ReadOnly Inner As New SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return connectionText
            End Get
            Set(ByVal value As String)
                connectionText = If(value, "")
            End Set
        End Property

        ''' <summary>The database file the connection string names, as a path of this machine.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = connectionText
                Dim file As Object = Nothing
                If Not builder.TryGetValue("Data Source", file) Then Return ""
                Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                Dim name As String = CStr(file).Replace("|DataDirectory|", folder.TrimEnd("\"c, "/"c) & "\")
                Return name.Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This gives SQLite's version even while the connection is closed;
                ' OleDbConnection.ServerVersion throws InvalidOperationException until the
                ' connection is open.
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If Inner.State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is already open.")
            ' A missing database file raises FileNotFoundException here, where the real provider
            ' raises an OleDbException.
            If Not File.Exists(DataSource) Then Throw New FileNotFoundException("Could not find file '" & DataSource & "'.")
            Inner.ConnectionString = "Data Source=" & DataSource
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The result is SQLite's own transaction object, not the OleDbTransaction the real
            ' connection returns, so a cast to OleDbTransaction fails.
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly inner As New SqliteCommand()
        Private owner As OleDbConnection

        Public Sub New()
            Parameters = New OleDbParameterCollection(inner.Parameters)
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.New()
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String

        Public Shadows Property Connection As OleDbConnection
            Get
                Return owner
            End Get
            Set(ByVal value As OleDbConnection)
                owner = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return owner
            End Get
            Set(ByVal value As DbConnection)
                owner = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return inner.Parameters
            End Get
        End Property

        ''' <summary>
        ''' The transaction is only stored and never handed to SQLite. OleDbCommand throws when its
        ''' connection has a pending transaction that the command does not carry, but here such
        ''' commands run anyway.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' CommandType is only stored, so the text always runs as SQL, whereas OleDbCommand treats
        ''' StoredProcedure and TableDirect differently.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        ''' <summary>The SQL in SQLite's form: Jet's "DELETE column FROM table" becomes "DELETE FROM table".</summary>
        Friend Shared Function ToSqlite(ByVal sql As String) As String
            Return Regex.Replace(sql, "^\s*DELETE\s+(?!FROM\b)\S+\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
        End Function

        Private Function Prepared() As SqliteCommand
            If owner Is Nothing OrElse owner.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            inner.Connection = owner.Inner
            inner.CommandText = ToSqlite(CommandText)
            Return inner
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepared().ExecuteReader())
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return New OleDbDataReader(Prepared().ExecuteReader(behavior))
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Prepared().ExecuteScalar()
        End Function

        Public Overrides Sub Cancel()
            inner.Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing here, unlike OleDbCommand, which asks the provider to compile the
        ''' command.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            ' This yields a SqliteParameter, where OleDbCommand.CreateParameter gives an
            ' OleDbParameter.
            Return New SqliteParameter()
        End Function
    End Class

    ''' <summary>The parameters of a command; OLE DB binds them to the "?" markers by position, whatever their names.</summary>
    Public Class OleDbParameterCollection
        Private ReadOnly inner As SqliteParameterCollection

        Friend Sub New(ByVal inner As SqliteParameterCollection)
            Me.inner = inner
        End Sub

        ''' <summary>
        ''' The returned parameter is a detached copy, so setting its Value later does not change
        ''' what is bound. OleDb's AddWithValue returns the parameter held in the collection.
        ''' </summary>
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim added As New OleDbParameter(parameterName, value)
            inner.Add(New SqliteParameter() With {.Value = If(value, DBNull.Value)})
            Return added
        End Function

        Public Sub Clear()
            inner.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return inner.Count
            End Get
        End Property
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object

        Public Sub New(ByVal parameterName As String, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property
    End Class

    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly inner As SqliteDataReader

        Friend Sub New(ByVal inner As SqliteDataReader)
            Me.inner = inner
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return inner.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return inner.NextResult()
        End Function

        Public Overrides Sub Close()
            inner.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return inner.GetSchemaTable()
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return inner.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return inner.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return inner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return inner.GetFieldType(ordinal)
        End Function

        ''' <summary>
        ''' OleDbDataReader's typed getters throw InvalidCastException when the column's type does
        ''' not match. These convert whatever SQLite stored, so an integer column read with
        ''' GetString gives its digits and a null gives an empty string.
        ''' </summary>
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return Convert.ToBoolean(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return Convert.ToDateTime(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return inner.GetEnumerator()
        End Function
    End Class

End Namespace
