' Stand-in for System.Data.OleDb (Mono's classes throw NotImplementedException): the classes the
' program names, compiled as source into each project that names them, handing on to SQLite through
' Mono.Data.Sqlite. A Microsoft.Jet.OLEDB.4.0 connection opens the SQLite file named by its Data
' Source (|DataDirectory| is the program's folder); any other provider can't be had and fails to
' open. ? parameters are bound by position; the Jet SQL the program uses is translated in FromJet.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Members are numbered from 0 in the order declared, and several are absent. System.Data.OleDb
    ''' instead gives each member its OLE DB type code, so Integer is 3 there and 12 here.
    ''' </summary>
    Friend Enum OleDbType
        BigInt
        Binary
        [Boolean]
        BSTR
        [Char]
        Currency
        [Date]
        DBDate
        DBTime
        DBTimeStamp
        [Decimal]
        [Double]
        [Integer]
        LongVarBinary
        LongVarChar
        LongVarWChar
        Numeric
        [Single]
        SmallInt
        TinyInt
        UnsignedTinyInt
        VarBinary
        VarChar
        [Variant]
        VarWChar
        WChar
    End Enum

    Friend NotInheritable Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Private Function GetText(ByVal key As String) As String
            Dim v As Object = Nothing
            If TryGetValue(key, v) Then Return CStr(v)
            Return ""
        End Function

        Public Property Provider As String
            Get
                Return GetText("Provider")
            End Get
            Set(ByVal value As String)
                Me("Provider") = value
            End Set
        End Property

        ''' <summary>The file, as Jet reads the Data Source: |DataDirectory| is the program's folder.
        ''' A file in that folder is written back as |DataDirectory|\name, so that the string kept in
        ''' config.ini still works from any folder.</summary>
        Public Property DataSource As String
            Get
                ' The System.Data.OleDb builder returns and stores the Data Source text as given.
                ' This one expands |DataDirectory| when the value is read and folds the program's
                ' folder back in when it is written.
                Dim v As String = GetText("Data Source")
                If Not v.StartsWith("|DataDirectory|") Then Return v
                Return Path.Combine(DataDirectory, v.Substring(15).TrimStart("\"c, "/"c).Replace("\"c, Path.DirectorySeparatorChar))
            End Get
            Set(ByVal value As String)
                Dim folder As String = DataDirectory.TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
                If value IsNot Nothing AndAlso value.StartsWith(folder) Then
                    value = "|DataDirectory|\" & value.Substring(folder.Length).Replace(Path.DirectorySeparatorChar, "\"c)
                End If
                Me("Data Source") = value
            End Set
        End Property

        Private Shared ReadOnly Property DataDirectory As String
            Get
                Return If(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), AppDomain.CurrentDomain.BaseDirectory)
            End Get
        End Property

        Public Property PersistSecurityInfo As Boolean
            Get
                Return GetText("Persist Security Info").Equals("True", StringComparison.OrdinalIgnoreCase)
            End Get
            Set(ByVal value As Boolean)
                Me("Persist Security Info") = value
            End Set
        End Property
    End Class

    Friend NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _cs As String = ""
        Private _db As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _cs
            End Get
            Set(ByVal value As String)
                ' Parsed here, so a malformed string throws at once, as OLE DB does.
                Dim check As New OleDbConnectionStringBuilder(value)
                _cs = If(value, "")
            End Set
        End Property

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return _db
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return New OleDbConnectionStringBuilder(_cs).DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return If(_db Is Nothing, "", _db.ServerVersion)
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(_db Is Nothing, ConnectionState.Closed, _db.State)
            End Get
        End Property

        ''' <summary>
        ''' Opening a connection that is already open replaces it here, where System.Data.OleDb
        ''' throws InvalidOperationException.
        ''' </summary>
        Public Overrides Sub Open()
            Dim cs As New OleDbConnectionStringBuilder(_cs)
            If Not cs.Provider.Equals("Microsoft.Jet.OLEDB.4.0", StringComparison.OrdinalIgnoreCase) Then
                Throw New InvalidOperationException(String.Format("The provider '{0}' can't be had here: only Microsoft.Jet.OLEDB.4.0 databases open.", cs.Provider))
            End If
            Dim file As String = cs.DataSource
            If Path.DirectorySeparatorChar <> "\"c Then file = file.Replace("\"c, Path.DirectorySeparatorChar)
            Dim db As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .FailIfMissing = True}.ConnectionString)
            Try
                db.Open()
                ' SQLite reads the file only when asked: a file that isn't a database fails here.
                Using probe As New SqliteCommand("SELECT COUNT(*) FROM sqlite_master", db)
                    probe.ExecuteScalar()
                End Using
            Catch
                db.Dispose()
                Throw
            End Try
            _db = db
        End Sub

        Public Overrides Sub Close()
            If _db IsNot Nothing Then
                _db.Dispose()
                _db = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level is ignored here, unlike System.Data.OleDb, which passes it to
            ' the provider.
            Return _db.BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Friend NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _conn As OleDbConnection
        Private ReadOnly _params As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _conn = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _conn
            End Get
            Set(ByVal value As OleDbConnection)
                _conn = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _conn
            End Get
            Set(ByVal value As DbConnection)
                _conn = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _params
            End Get
        End Property

        ''' <summary>The Jet SQL the program sends, in SQLite's words.</summary>
        Friend Shared Function FromJet(ByVal sql As String) As String
            sql = Regex.Replace(sql, "DELETE\s+\*\s+FROM", "DELETE FROM", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "DateSerial\(\s*(\d+)\s*,\s*(\d+)\s*,\s*(\d+)\s*\)",
                                Function(m) New DateTime(CInt(m.Groups(1).Value), CInt(m.Groups(2).Value), CInt(m.Groups(3).Value)).ToString("\'yyyy-MM-dd HH:mm:ss\'"),
                                RegexOptions.IgnoreCase)
            ' & joins strings in Jet, || in SQLite (outside quoted text).
            Return Regex.Replace(sql, "'[^']*'|&", Function(m) If(m.Value = "&", "||", m.Value))
        End Function

        Private Function ToSqlite() As SqliteCommand
            ' System.Data.OleDb also runs StoredProcedure and TableDirect commands; here only Text
            ' does.
            If CommandType <> CommandType.Text Then Throw New NotSupportedException("Only SQL text runs on a Jet database.")
            Dim cmd As New SqliteCommand(FromJet(CommandText), _conn.Sqlite)
            cmd.Transaction = CType(DbTransaction, SqliteTransaction)
            ' Only each value is bound. OleDbType, Size and Direction are dropped, where
            ' System.Data.OleDb converts values to the declared type and fills output parameters.
            For Each p As OleDbParameter In _params
                ' Unnamed, so each binds to the next ? in order.
                cmd.Parameters.Add(New SqliteParameter With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ExecuteDbDataReader(CommandBehavior.Default))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' This does nothing here, where System.Data.OleDb prepares the command on the provider.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>
        ''' This does nothing here, where System.Data.OleDb asks the provider to stop the running
        ''' command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function
    End Class

    ''' <summary>
    ''' This reader offers only Read, GetString and Close, and it is not a DbDataReader as the
    ''' System.Data.OleDb reader is.
    ''' </summary>
    Friend NotInheritable Class OleDbDataReader
        Private ReadOnly _reader As DbDataReader

        Friend Sub New(ByVal reader As DbDataReader)
            _reader = reader
        End Sub

        Public Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Function GetString(ByVal ordinal As Integer) As String
            Return _reader.GetString(ordinal)
        End Function

        Public Sub Close()
            _reader.Close()
        End Sub
    End Class

    Friend NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, Optional ByVal size As Integer = 0, Optional ByVal sourceColumn As String = "")
            ParameterName = name
            OleDbType = dataType
            Me.Size = size
            Me.SourceColumn = sourceColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection,
                       ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion,
                       ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection,
                       ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String,
                       ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, direction, precision, scale, srcColumn, srcVersion, False, value)
            Me.IsNullable = isNullable
        End Sub

        ''' <summary>
        ''' OleDbType and DbType are independent here, whereas in System.Data.OleDb setting either
        ''' one changes the other.
        ''' </summary>
        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Friend NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _list As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _list.Add(value)
            Return value
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType, Optional ByVal size As Integer = 0, Optional ByVal sourceColumn As String = "") As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType, size, sourceColumn))
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _list(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _list(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                ' A name that is not in the collection gives ArgumentOutOfRangeException from the
                ' list, where System.Data.OleDb throws IndexOutOfRangeException.
                Return _list(IndexOf(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                _list(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _list.Add(CType(value, OleDbParameter))
            Return _list.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _list.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return _list.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _list(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _list.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _list.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _list.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _list(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _list(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _list
            End Get
        End Property
    End Class

    Friend NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.New(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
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

End Namespace
