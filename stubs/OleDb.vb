' Stand-in for System.Data.OleDb (the Jet/ACE provider of the cities database named by
' strconncitta: tables cittaecod, province, esteri). OleDb is not implemented in Mono and the Jet
' provider is a Windows component, so these classes, declared under the same namespace, bind ahead
' of the framework's and hand the SQL on to MySql.Data against the MariaDB database of the
' connection string (database citta, loaded from db/citta.sql). Only the members the program calls.
Imports System.Data.Common
Imports System.Text
Imports MySql.Data.MySqlClient

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend ReadOnly Inner As MySqlConnection

        Public Sub New()
            Inner = New MySqlConnection()
        End Sub

        Public Sub New(connectionString As String)
            Inner = New MySqlConnection(connectionString)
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

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' A command of the cities database. The SQL keeps OLE DB's positional "?" placeholders; at run
    ''' time each one outside quotes becomes @p0, @p1... bound in the order the parameters were added
    ''' (their names are ignored, as OLE DB does).
    ''' </summary>
    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly inner As New MySqlCommand()
        Private conn As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String

        Public Shadows Property Connection As OleDbConnection
            Get
                Return conn
            End Get
            Set(value As OleDbConnection)
                conn = value
            End Set
        End Property

        ''' <summary>The values, in the order of the "?" placeholders.</summary>
        Public Shadows ReadOnly Property Parameters As New OleDbParameterCollection

        Public Overrides Property CommandTimeout As Integer
            Get
                Return inner.CommandTimeout
            End Get
            Set(value As Integer)
                inner.CommandTimeout = value
            End Set
        End Property

        ''' <summary>
        ''' CommandType is stored but never handed to the MySQL command, so every command runs as
        ''' plain SQL text, whereas System.Data.OleDb honours StoredProcedure and TableDirect.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return conn
            End Get
            Set(value As DbConnection)
                conn = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                ' Through a DbCommand reference the parameters are the MySQL command's own
                ' collection, which pronto clears and refills before each run; in
                ' System.Data.OleDb this is the same collection as the public Parameters.
                Return inner.Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return inner.Transaction
            End Get
            Set(value As DbTransaction)
                inner.Transaction = CType(value, MySqlTransaction)
            End Set
        End Property

        Public Overrides Sub Cancel()
            inner.Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing in this stub, whereas System.Data.OleDb prepares the command on the
        ''' open connection.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return inner.CreateParameter()
        End Function

        ''' <summary>Sets the MySQL command up: connection, SQL with named placeholders, parameter names.</summary>
        Private Function pronto() As MySqlCommand
            ' With no connection set this throws NullReferenceException, whereas System.Data.OleDb
            ' throws InvalidOperationException.
            inner.Connection = conn.Inner
            Dim sql As New StringBuilder
            Dim n As Integer = 0
            Dim virgolette As Char = Nothing
            For Each c As Char In CommandText
                If virgolette <> Nothing Then
                    If c = virgolette Then virgolette = Nothing
                    sql.Append(c)
                ElseIf c = "'"c OrElse c = """"c Then
                    virgolette = c
                    sql.Append(c)
                ElseIf c = "?"c Then
                    sql.Append("@p" & n)
                    n += 1
                Else
                    sql.Append(c)
                End If
            Next
            inner.Parameters.Clear()
            For i As Integer = 0 To Parameters.Valori.Count - 1
                Parameters.Valori(i).ParameterName = "@p" & i
                inner.Parameters.Add(Parameters.Valori(i))
            Next
            inner.CommandText = sql.ToString
            Return inner
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(pronto().ExecuteReader())
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return New OleDbDataReader(pronto().ExecuteReader(behavior))
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return pronto().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return pronto().ExecuteScalar()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Values of a command, bound by position (OLE DB ignores the names, which may repeat).</summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly Valori As New List(Of MySqlParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As MySqlParameter
            ' The given name is dropped: the parameter is a MySqlParameter named @p plus its
            ' position, whereas System.Data.OleDb keeps the name on an OleDbParameter; both bind
            ' by position.
            Dim p As New MySqlParameter("@p" & Valori.Count, value)
            Valori.Add(p)
            Return p
        End Function

        Public Sub Clear()
            Valori.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Valori.Count
            End Get
        End Property
    End Class

    ''' <summary>Rows of a cities-database query, read from the MySQL reader it wraps.</summary>
    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly r As MySqlDataReader

        Friend Sub New(reader As MySqlDataReader)
            r = reader
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return r.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return r.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return r.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return r.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return r.RecordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return r(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return r(name)
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return r.Read()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return r.NextResult()
        End Function
        Public Overrides Sub Close()
            r.Close()
        End Sub
        Public Overrides Function GetSchemaTable() As DataTable
            Return r.GetSchemaTable()
        End Function
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return r.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return r.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return r.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return r.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return r.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return r.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return r.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return r.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return r.GetDouble(ordinal)
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return r.GetEnumerator()
        End Function
        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return r.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return r.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return r.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return r.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return r.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return r.GetInt64(ordinal)
        End Function
        Public Overrides Function GetName(ordinal As Integer) As String
            Return r.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(name As String) As Integer
            Return r.GetOrdinal(name)
        End Function
        Public Overrides Function GetString(ordinal As Integer) As String
            Return r.GetString(ordinal)
        End Function
        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return r.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(values() As Object) As Integer
            Return r.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return r.IsDBNull(ordinal)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then r.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Declared by the enrolment forms as a field; they never fill anything through it.</summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
