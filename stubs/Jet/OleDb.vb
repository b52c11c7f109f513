' Stands in for System.Data.OleDb with the Jet 4.0 provider (Microsoft.Jet.OLEDB.4.0), whose
' Mono version throws NotImplementedException. Only what the add-in calls is here: connection,
' command, parameters, reader and data adapter; OleDbType is the framework's own
' enum, which works on Mono. The SQL goes to SQLite through Mono.Data.Sqlite; the .mdb files are
' SQLite files made from the schema scripts in src/.
' What it does the Jet way:
' - "Data Source=" is the file: |DataDirectory| is the AppDomain's "DataDirectory" or else its
'   base directory, backslashes become slashes, the other keys are ignored, and a missing file
'   throws on Open (Jet makes no new .mdb).
' - "?" parameters bind by position; their names are ignored.
' - datevalue(text) is Jet's DateValue: the text read as a date in the current culture, with the
'   time dropped.
' - "INSERT INTO t SELECT ..." with no column list fills the columns named by the SELECT.
' - Dates are stored as SQLite's ISO text (yyyy-MM-dd HH:mm:ss.fffffff), so they sort and compare
'   in SQL; a date column holding text in the current culture (a quoted Now in the SQL) is read as
'   a date too. YesNo columns read back as Boolean.
' - A YesNo column added by ALTER TABLE is never Null, as the schema scripts declare theirs: the
'   rows already there read No.
' - Every connection runs in WAL mode so that, as with Jet, one connection can write while another
'   still reads the same file.

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Friend Inner As SqliteConnection
        Private path As String

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(DateValueFunction))
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return path
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Until Open has run, Inner is Nothing, so reading this property throws
                ' NullReferenceException. The framework's OleDbConnection throws
                ' InvalidOperationException for a connection that is not open.
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        Public Overrides Sub Open()
            Dim keys As New DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}
            Dim dataDir As String = If(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), AppDomain.CurrentDomain.BaseDirectory)
            path = CStr(keys("Data Source"))
            path = IO.Path.GetFullPath(Replace(path, "|DataDirectory|", dataDir & "/", 1, -1, CompareMethod.Text).Replace("\", "/"))
            ' A missing file gives FileNotFoundException in this stub. The Jet provider reports
            ' the same case as an OleDbException from Open.
            If Not File.Exists(path) Then Throw New FileNotFoundException("Could not find file '" & path & "'.", path)
            Inner = New SqliteConnection("Data Source=" & path & ";Journal Mode=WAL")
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Transactions are refused here with NotSupportedException. The framework's
        ''' OleDbConnection.BeginTransaction starts a real transaction with the Jet provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly params As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return params
            End Get
        End Property

        ' The SQLite command for this text, with the parameter values in order for its "?" marks.
        Private Function ToSqlite(ByVal text As String) As SqliteCommand
            Dim cmd As New SqliteCommand(text, CType(Connection, OleDbConnection).Inner)
            For Each p As OleDbParameter In params
                ' Only each parameter's Value is passed on, in collection order. Its OleDbType and
                ' Size are ignored, so no value is converted to its declared type as the
                ' framework's OleDb provider does.
                cmd.Parameters.Add(New SqliteParameter() With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim text As String = CommandText
            ' Jet fills the columns that the SELECT names; SQLite would fill them in table order.
            Dim m As Match = Regex.Match(text, "^\s*insert\s+into\s+(\w+)\s+(select\s.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then
                Using cmd As SqliteCommand = ToSqlite(m.Groups(2).Value), r As SqliteDataReader = cmd.ExecuteReader(CommandBehavior.SchemaOnly)
                    Dim names(r.FieldCount - 1) As String
                    For i As Integer = 0 To r.FieldCount - 1
                        names(i) = """" & r.GetName(i) & """"
                    Next
                    text = "INSERT INTO " & m.Groups(1).Value & " (" & String.Join(", ", names) & ") " & m.Groups(2).Value
                End Using
            End If
            text = Regex.Replace(text, "^(\s*alter\s+table\s+\w+\s+add\s+(?:column\s+)?\w+\s+yesno)\s*$", "$1 NOT NULL ON CONFLICT REPLACE DEFAULT 0", RegexOptions.IgnoreCase)
            Using cmd As SqliteCommand = ToSqlite(text)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return CType(MyBase.ExecuteReader(), OleDbDataReader)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return New OleDbDataReader(ToSqlite(CommandText).ExecuteReader(behavior))
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r As DbDataReader = ExecuteReader()
                Return If(r.Read(), r.GetValue(0), Nothing)
            End Using
        End Function

        ' Every command here runs to its end before the call returns, so there is nothing to stop.
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' The body is empty. Unlike the framework's OleDbCommand.Prepare, it needs no open
        ''' connection and does not throw when the connection is closed.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType)
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType
        ''' <summary>
        ''' DbType and OleDbType are kept apart here: setting one leaves the other unchanged. The
        ''' framework's OleDbParameter maps each onto the other.
        ''' </summary>
        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            ' This always resets to String. The framework's OleDbParameter instead goes back to
            ' inferring the type from Value.
            DbType = DbType.String
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly items As New ArrayList()

        Public Overloads Function Add(ByVal name As String, ByVal dataType As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter(name, dataType)
            items.Add(p)
            Return p
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, value)
            items.Add(p)
            Return p
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            Return items.Add(CType(value, OleDbParameter))
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each p As Object In values
                Add(p)
            Next
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return items.SyncRoot
            End Get
        End Property

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return items.Contains(value)
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            items.CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return items.IndexOf(value)
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            For i As Integer = 0 To items.Count - 1
                If String.Equals(CType(items(i), OleDbParameter).ParameterName, parameterName, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            items.Remove(value)
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            items.RemoveAt(index)
        End Sub

        ''' <summary>
        ''' An unknown name makes IndexOf return -1, so ArrayList throws ArgumentOutOfRangeException
        ''' here and in the name-based GetParameter and SetParameter. The framework's collection
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return CType(items(index), DbParameter)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return GetParameter(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            SetParameter(IndexOf(parameterName), value)
        End Sub
    End Class

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly r As SqliteDataReader

        Friend Sub New(ByVal r As SqliteDataReader)
            Me.r = r
        End Sub

        ' A date column may also hold a date typed as text in the current culture, which Jet would
        ' have stored as a date; both that and SQLite's own ISO text read back as a Date.
        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            If r.GetFieldType(ordinal) IsNot GetType(Date) OrElse r.IsDBNull(ordinal) Then Return r.GetValue(ordinal)
            Return Date.Parse(r.GetString(ordinal))
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, r.FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(r.GetOrdinal(name))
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

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return r.Depth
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

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return r.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return r.GetOrdinal(name)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return r.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return r.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return r.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return r.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return r.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return r.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub
    End Class

    ' Jet's DateValue: the argument read as a date (text in the current culture, or SQLite's ISO
    ' text), at midnight, in the text form SQLite stores dates in, so that it compares with them.
    <SqliteFunction(Name:="datevalue", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class DateValueFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return SqliteConvert.ToString(CDate(args(0)).Date)
        End Function
    End Class

End Namespace
