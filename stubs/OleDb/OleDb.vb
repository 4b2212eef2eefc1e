' Stand-in for System.Data.OleDb (OLE DB is a Windows COM facility; Mono only throws for it).
' Compiled into App, so the files' OleDb classes bind here; the work is handed on to MySqlConnector,
' with the "Provider=...;" part of the connection string dropped. Only the members the files call.
' T-SQL reads "0WHERE" as "0 WHERE"; MariaDB doesn't, so the space is put in.
Imports System.Data.Common
Imports MySqlConnector

Namespace System.Data.OleDb

    ''' <summary>
    ''' Only VarWChar is defined, with the value 202 it has in System.Data.OleDb, which has many
    ''' more members.
    ''' </summary>
    Public Enum OleDbType
        VarWChar = 202
    End Enum

    Public NotInheritable Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Property Provider As String
            Get
                Return If(ContainsKey("Provider"), CStr(Me("Provider")), "")
            End Get
            Set(value As String)
                Me("Provider") = value
            End Set
        End Property

        Public Property DataSource As String
            Get
                Return If(ContainsKey("Data Source"), CStr(Me("Data Source")), "")
            End Get
            Set(value As String)
                Me("Data Source") = value
            End Set
        End Property

        Public Property PersistSecurityInfo As Boolean
            Get
                Return ContainsKey("Persist Security Info") AndAlso CBool(Me("Persist Security Info"))
            End Get
            Set(value As Boolean)
                Me("Persist Security Info") = value
            End Set
        End Property
    End Class

    Public NotInheritable Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Inner As New MySqlConnection()
        Private m_ConnectionString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return m_ConnectionString
            End Get
            Set(value As String)
                ' The getter returns this string as set, Provider and password included, where
                ' System.Data.OleDb hides the password once the connection is open unless Persist
                ' Security Info is true.
                m_ConnectionString = value
                Dim b As New DbConnectionStringBuilder()
                b.ConnectionString = value
                ' A string without Provider is accepted here, though System.Data.OleDb rejects
                ' one; the other keys reach MySqlConnector, which reads them by its own keywords.
                b.Remove("Provider")
                Inner.ConnectionString = b.ConnectionString
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public NotInheritable Class OleDbParameter
        Friend ReadOnly Inner As MySqlParameter

        Friend Sub New(ByVal p As MySqlParameter)
            Inner = p
        End Sub

        Public Property Value As Object
            Get
                Return Inner.Value
            End Get
            Set(value As Object)
                Inner.Value = value
            End Set
        End Property
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Private ReadOnly m_Inner As MySqlParameterCollection

        Friend Sub New(ByVal inner As MySqlParameterCollection)
            m_Inner = inner
        End Sub

        ' OLE DB binds "?" markers by position; the names are only labels, so they are not passed on.
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return New OleDbParameter(m_Inner.AddWithValue("", If(value, DBNull.Value)))
        End Function

        Public Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType, ByVal size As Integer) As OleDbParameter
            ' parameterName and oleDbType are ignored and only Size is kept, whereas
            ' System.Data.OleDb sets both on the parameter.
            Dim p As New MySqlParameter() With {.Size = size}
            m_Inner.Add(p)
            Return New OleDbParameter(p)
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return m_Inner.Count
            End Get
        End Property

        Public Sub Clear()
            m_Inner.Clear()
        End Sub
    End Class

    Public NotInheritable Class OleDbCommand
        Implements IDisposable

        Private ReadOnly m_Inner As New MySqlCommand()
        Private m_Connection As OleDbConnection
        Private m_Procedure As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Property CommandText As String
            Get
                Return m_Inner.CommandText
            End Get
            Set(value As String)
                m_Inner.CommandText = If(value Is Nothing, Nothing, Text.RegularExpressions.Regex.Replace(value, "(?<=\d)(?=WHERE\b)", " "))
            End Set
        End Property

        Public Property CommandType As CommandType
            Get
                Return If(m_Procedure Is Nothing, m_Inner.CommandType, CommandType.StoredProcedure)
            End Get
            Set(value As CommandType)
                ' The procedure name is read from CommandText at this moment, so CommandText must
                ' be set first: one set later is replaced at execution by a CALL of the earlier
                ' name; System.Data.OleDb needs no such order.
                m_Procedure = If(value = CommandType.StoredProcedure, m_Inner.CommandText, Nothing)
                If m_Procedure Is Nothing Then m_Inner.CommandType = value
            End Set
        End Property

        Public Property Connection As OleDbConnection
            Get
                Return m_Connection
            End Get
            Set(value As OleDbConnection)
                m_Connection = value
                m_Inner.Connection = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Public ReadOnly Property Parameters As OleDbParameterCollection
            Get
                ' Each read wraps the same MySqlParameterCollection in a new object, unlike the
                ' single collection System.Data.OleDb returns.
                Return New OleDbParameterCollection(m_Inner.Parameters)
            End Get
        End Property

        ' OLE DB passes a stored procedure's parameters by position, as "CALL name(?, ...)" does.
        Private Function Ready() As MySqlCommand
            ' Procedure p with two parameters becomes CALL p(?, ?), written over CommandText, so
            ' CommandText then reads this text where System.Data.OleDb keeps the name; each run
            ' rebuilds it from the stored name and the current parameter count.
            If m_Procedure IsNot Nothing Then m_Inner.CommandText = "CALL " & m_Procedure & "(" & String.Join(", ", Enumerable.Repeat("?", m_Inner.Parameters.Count)) & ")"
            Return m_Inner
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Ready().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Ready().ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return Ready().ExecuteScalar()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            m_Inner.Dispose()
        End Sub
    End Class

    ' A DbDataReader, so DataTable.Load and data binding take it as they take any reader.
    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly m_Inner As MySqlDataReader

        Friend Sub New(ByVal inner As MySqlDataReader)
            m_Inner = inner
        End Sub

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return m_Inner(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return m_Inner(name)
            End Get
        End Property
        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return m_Inner.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return m_Inner.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return m_Inner.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return m_Inner.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return m_Inner.RecordsAffected
            End Get
        End Property
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return m_Inner.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return m_Inner.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return m_Inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return m_Inner.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return m_Inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return m_Inner.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return m_Inner.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return m_Inner.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return m_Inner.GetDouble(ordinal)
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return m_Inner.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return m_Inner.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return m_Inner.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return m_Inner.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return m_Inner.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return m_Inner.GetInt64(ordinal)
        End Function
        Public Overrides Function GetName(ordinal As Integer) As String
            Return m_Inner.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(name As String) As Integer
            Return m_Inner.GetOrdinal(name)
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return m_Inner.GetSchemaTable()
        End Function
        Public Overrides Function GetString(ordinal As Integer) As String
            Return m_Inner.GetString(ordinal)
        End Function
        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return m_Inner.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(values() As Object) As Integer
            Return m_Inner.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return m_Inner.IsDBNull(ordinal)
        End Function
        Public Overrides Function NextResult() As Boolean
            Return m_Inner.NextResult()
        End Function
        Public Overrides Function Read() As Boolean
            Return m_Inner.Read()
        End Function
        Public Overrides Sub Close()
            m_Inner.Close()
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then m_Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
