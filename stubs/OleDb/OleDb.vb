' Stand-in for System.Data.OleDb, which Mono does not implement (it throws "OleDb is not implemented").
' This is a stand-in, not the real provider: each OleDb class here hands its work on to Mono's
' System.Data.Odbc (unixODBC + the "MariaDB Unicode" driver). The connection string loses its
' "Provider=...;" part and the rest goes to OdbcConnection; "?" parameters are positional in ODBC
' as in OLE DB, so SQL text and parameter names pass through unchanged.
' Only the members the program calls are written, plus the ones the Db* base classes require.
' Compiled into HRManagement itself (the compiler then prefers these types over the framework's).
Imports System.Collections
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Data.Odbc

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Inner As New OdbcConnection
        Private _connectionString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' "Provider=MSDASQL;Driver={MariaDB Unicode};Server=..." -> "Driver={MariaDB Unicode};Server=..."
        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                ' The getter returns the full string. The Odbc connection gets it without any
                ' "provider=" part (matched after trimming, in any letter case) and without empty
                ' parts, each kept part ending in ";". For example, "Provider=MSDASQL; Server=x;;"
                ' gives " Server=x;". The real OleDbConnection uses the provider named there
                ' rather than dropping it.
                _connectionString = value
                Dim rest As String = ""
                For Each part As String In If(value, "").Split(";"c)
                    If part.Trim() <> "" AndAlso Not part.Trim().ToLower().StartsWith("provider=") Then
                        rest = rest & part & ";"
                    End If
                Next
                Inner.ConnectionString = rest
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        ''' <summary>
        ''' This returns the inner connection's OdbcTransaction, so its Connection is that
        ''' OdbcConnection and not this object. The real OleDbConnection returns an
        ''' OleDbTransaction.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Friend Inner As New OdbcCommand
        Private _connection As OleDbConnection
        Private _parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return Inner.CommandText
            End Get
            Set(ByVal value As String)
                Inner.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return Inner.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                Inner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                Return Inner.CommandType
            End Get
            Set(ByVal value As CommandType)
                Inner.CommandType = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return Inner.UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                Inner.UpdatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return Inner.DesignTimeVisible
            End Get
            Set(ByVal value As Boolean)
                Inner.DesignTimeVisible = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
                If value Is Nothing Then
                    Inner.Connection = Nothing
                Else
                    Inner.Connection = value.Inner
                End If
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return Inner.Transaction
            End Get
            Set(ByVal value As DbTransaction)
                Inner.Transaction = CType(value, OdbcTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        Public Overrides Sub Cancel()
            Inner.Cancel()
        End Sub

        Public Overrides Sub Prepare()
            Inner.Prepare()
        End Sub

        ' the parameters go to the Odbc command just before it runs, in the order they were added
        Private Sub PassParameters()
            Inner.Parameters.Clear()
            For Each p As OleDbParameter In _parameters.List
                Inner.Parameters.Add(p.Inner)
            Next
        End Sub

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            PassParameters()
            Return New OleDbDataReader(Inner.ExecuteReader(behavior))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            PassParameters()
            Return Inner.ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            PassParameters()
            Return Inner.ExecuteScalar()
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Friend Inner As New OdbcParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Overrides Property DbType() As DbType
            Get
                Return Inner.DbType
            End Get
            Set(ByVal value As DbType)
                Inner.DbType = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            Inner.ResetDbType()
        End Sub

        Public Overrides Property Direction() As ParameterDirection
            Get
                Return Inner.Direction
            End Get
            Set(ByVal value As ParameterDirection)
                Inner.Direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return Inner.IsNullable
            End Get
            Set(ByVal value As Boolean)
                Inner.IsNullable = value
            End Set
        End Property

        Public Overrides Property ParameterName() As String
            Get
                Return Inner.ParameterName
            End Get
            Set(ByVal value As String)
                Inner.ParameterName = value
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return Inner.Size
            End Get
            Set(ByVal value As Integer)
                Inner.Size = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return Inner.SourceColumn
            End Get
            Set(ByVal value As String)
                Inner.SourceColumn = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return Inner.SourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                Inner.SourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return Inner.SourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                Inner.SourceVersion = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return Inner.Value
            End Get
            Set(ByVal value As Object)
                Inner.Value = value
            End Set
        End Property
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Friend List As New List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, value)
            List.Add(p)
            Return p
        End Function

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return List.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return List
            End Get
        End Property

        ''' <summary>
        ''' Any object is cast, so a non-OleDbParameter throws InvalidCastException, while Nothing
        ''' is stored and fails only when PassParameters reads its Inner as the command runs. The
        ''' real collection refuses Nothing at once, as well as a parameter already held by another
        ''' collection.
        ''' </summary>
        Public Overrides Function Add(ByVal value As Object) As Integer
            List.Add(CType(value, OleDbParameter))
            Return List.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            List.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(List, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return List.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return List(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            ' For a name not in the list, IndexOf gives -1 and List(-1) throws
            ' ArgumentOutOfRangeException; RemoveAt and SetParameter by name behave the same. The
            ' real collection throws IndexOutOfRangeException for an unknown name.
            Return List(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return List.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            For i As Integer = 0 To List.Count - 1
                If List(i).ParameterName = parameterName Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            List.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            List.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            List.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            List.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            List(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            List(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    Public Class OleDbDataReader
        Inherits DbDataReader

        Private Inner As OdbcDataReader

        Friend Sub New(ByVal reader As OdbcDataReader)
            Inner = reader
        End Sub

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return Inner(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Inner(name)
            End Get
        End Property

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return Inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return Inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return Inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return Inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return Inner.RecordsAffected
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return Inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return Inner.NextResult()
        End Function

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return Inner.GetSchemaTable()
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return Inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return Inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return Inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return Inner.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return Inner.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return Inner.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return Inner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Inner.GetString(ordinal)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return Inner.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Inner.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return Inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Inner.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return Inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return Inner.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Inner.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Inner.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Inner.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return Inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Inner.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Inner.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Inner.GetInt64(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        ' set by an OleDbCommandBuilder; it builds the INSERT/UPDATE/DELETE that Update needs
        Friend Builder As OleDbCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        ''' <summary>
        ''' The row goes only to an attached OleDbCommandBuilder. No RowUpdating event is raised,
        ''' since this adapter declares none; the real adapter raises RowUpdating, and that event is
        ''' how its command builder hooks in.
        ''' </summary>
        Protected Overrides Sub OnRowUpdating(ByVal value As RowUpdatingEventArgs)
            If Builder IsNot Nothing Then Builder.BuildCommandFor(value)
        End Sub
    End Class

    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            QuotePrefix = "`"
            QuoteSuffix = "`"
            DataAdapter = adapter
        End Sub

        ' the base class calls this once to attach to an adapter and once to detach from it
        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
            If adapter Is DataAdapter Then
                CType(adapter, OleDbDataAdapter).Builder = Nothing
            Else
                CType(adapter, OleDbDataAdapter).Builder = Me
            End If
        End Sub

        Friend Sub BuildCommandFor(ByVal e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

        ' ODBC binds by position: every parameter is a "?"; the type comes from the column (ODBC type)
        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal row As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
            ' ProviderType is read as an OdbcType, because the schema rows come from the Odbc
            ' reader through GetSchemaTable; the real builder reads it as an OleDbType. Precision
            ' and scale of 255 or more, or null, are left at their defaults.
            Dim p As OdbcParameter = CType(parameter, OleDbParameter).Inner
            p.OdbcType = CType(row("ProviderType"), OdbcType)
            If row("NumericPrecision") IsNot DBNull.Value AndAlso CInt(row("NumericPrecision")) < 255 Then p.Precision = CByte(row("NumericPrecision"))
            If row("NumericScale") IsNot DBNull.Value AndAlso CInt(row("NumericScale")) < 255 Then p.Scale = CByte(row("NumericScale"))
        End Sub

        Protected Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function

        Protected Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "?"
        End Function
    End Class

End Namespace
