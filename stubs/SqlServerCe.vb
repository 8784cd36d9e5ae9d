' Stands in for System.Data.SqlServerCe, the ADO.NET provider of Microsoft SQL Server Compact:
' the same classes, handing every statement on to SQLite through Mono.Data.Sqlite (native libsqlite3).
' SQL CE behaviour the program relies on is kept: newid(), getdate(), datepart(part, x), division by
' zero as an error, foreign keys enforced, case-insensitive LIKE, |DataDirectory| in the Data Source,
' a parameter whose value is Nothing refused.
' Results are read whole when a command runs, so a reader left open holds no lock on the file.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeException
        Inherits DbException
        Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class SqlCeConnection
        Inherits DbConnection
        Friend Inner As SqliteConnection
        Public Overrides Property ConnectionString As String

        Shared Sub New()
            For Each t In {GetType(NewId), GetType(GetDate), GetType(DatePart), GetType(Div0), GetType(LikeCI)}
                SqliteFunction.RegisterFunction(t)
            Next
        End Sub

        Sub New()
        End Sub

        Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Sub Open()
            Dim b As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim dir = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
            Dim file = CStr(b("Data Source")).Replace("|DataDirectory|", dir & "\").Replace("\", Path.DirectorySeparatorChar)
            Inner = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            Inner.Open()
            Using c As New SqliteCommand("PRAGMA foreign_keys = ON", Inner)
                c.ExecuteNonQuery()
            End Using
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
            Inner = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>
        ''' Database and DataSource stay empty here, whereas the real SqlCeConnection reports the
        ''' database file given in the connection string.
        ''' </summary>
        Public Overrides ReadOnly Property Database As String = ""
        Public Overrides ReadOnly Property DataSource As String = ""
        Public Overrides ReadOnly Property ServerVersion As String = "4.0"
        Public Overrides Sub ChangeDatabase(databaseName As String)
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' The requested isolation level is ignored, and a SQLite transaction comes back rather
            ' than a SqlCeTransaction; SQL CE applies the level asked for.
            Return Inner.BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand("", Me)
        End Function
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand
        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        ''' <summary>
        ''' CommandType is never read, so TableDirect, which the real SqlCeCommand uses to open a
        ''' table by name, runs its text as a SQL statement here.
        ''' </summary>
        Public Overrides Property CommandType As CommandType
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction
        Public Shadows ReadOnly Property Parameters As New SqlCeParameterCollection

        Sub New()
        End Sub

        Sub New(commandText As String, connection As SqlCeConnection)
            Me.CommandText = commandText
            DbConnection = connection
        End Sub

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Parameters
            End Get
        End Property

        ' SQL CE syntax SQLite lacks, changed outside quoted literals: datepart's bare part keyword
        ' becomes a string, and every divisor goes through ce_div0, which fails on zero as SQL CE does.
        Private Shared Function Rewrite(sql As String) As String
            Dim parts = Regex.Split(sql, "('(?:[^']|'')*')")
            For i = 0 To parts.Length - 1 Step 2
                parts(i) = Regex.Replace(parts(i), "\bdatepart\s*\(\s*(\w+)\s*,", "datepart('$1',", RegexOptions.IgnoreCase)
                ' Only a number, a parameter, a plain column name or a parenthesised group without
                ' inner parentheses is wrapped. For example, a / (b + 1) becomes a / ce_div0((b +
                ' 1)), but a / abs(b) stays as it is, so a zero there gives SQLite's NULL, not SQL
                ' CE's error.
                parts(i) = Regex.Replace(parts(i), "/\s*(\([^()]*\)|@\w+|[A-Za-z_][\w.]*(?![\w.]|\s*\()|\d+(?:\.\d+)?)", "/ ce_div0($1)")
            Next
            Return String.Concat(parts)
        End Function

        Private Function Run(Of T)(work As Func(Of SqliteCommand, T)) As T
            ' Only the text and the connection reach SQLite; the Transaction set on this command
            ' is not passed on, whereas SQL CE runs the command inside the transaction assigned to
            ' it.
            Using c As New SqliteCommand(Rewrite(CommandText), CType(Connection, SqlCeConnection).Inner)
                For Each p As SqlCeParameter In Parameters.List
                    ' As in SQL CE, a parameter whose value is Nothing (not DBNull) is missing.
                    If p.Value Is Nothing Then Throw New SqlCeException("A parameter is missing. [ Parameter ordinal = " & Parameters.List.IndexOf(p) + 1 & " ]", Nothing)
                    Dim v = p.Value
                    If TypeOf v Is Decimal OrElse (p.Real AndAlso TypeOf v Is String) Then v = CDbl(v)
                    c.Parameters.AddWithValue("@" & p.ParameterName.TrimStart("@"c), v)
                Next
                Try
                    Return work(c)
                Catch ex As SqliteException
                    Throw New SqlCeException(ex.Message, ex)
                End Try
            End Using
        End Function

        ' Reads the whole result, typed by the declared column types; expressions stay as SQLite gives them.
        Private Shared Function Load(c As SqliteCommand) As DataTable
            Dim t As New DataTable
            Using r = c.ExecuteReader()
                For i = 0 To r.FieldCount - 1
                    Dim name = r.GetName(i), unique = name, n = 0
                    While t.Columns.Contains(unique)
                        n += 1
                        ' A repeated name gets a number, so two columns named code read back as
                        ' code and code1, both through GetName and by name, whereas the real
                        ' reader reports code for both.
                        unique = name & n
                    End While
                    Dim declared = r.GetDataTypeName(i).ToUpperInvariant()
                    t.Columns.Add(unique, If(declared = "", GetType(Object), If(declared = "REAL", GetType(Double), r.GetFieldType(i))))
                Next
                While r.Read()
                    Dim row = t.NewRow()
                    For i = 0 To r.FieldCount - 1
                        Dim type = t.Columns(i).DataType
                        row(i) = If(r.IsDBNull(i), DBNull.Value, If(type Is GetType(Date), ParseDate(r.GetString(i)),
                                    If(type Is GetType(Double), r.GetDouble(i), r.GetValue(i))))
                    Next
                    t.Rows.Add(row)
                End While
            End Using
            Return t
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim t = Run(AddressOf Load)
            If t.Rows.Count = 0 OrElse t.Columns.Count = 0 Then Return Nothing
            Dim v = t.Rows(0)(0)
            ' A Long that fits comes back as Integer, as SQL CE's count(*) does: 5 gives Integer
            ' 5, and 3000000000 stays Long. A small value from a bigint column also becomes
            ' Integer here, where SQL CE returns a Long.
            If TypeOf v Is Long AndAlso Math.Abs(CLng(v)) <= Integer.MaxValue Then v = CInt(v)
            Return v
        End Function

        Public Shadows Function ExecuteReader() As SqlCeDataReader
            Return New SqlCeDataReader(Run(AddressOf Load))
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Sub New()
        End Sub

        Sub New(selectCommandText As String, connection As SqlCeConnection)
            SelectCommand = New SqlCeCommand(selectCommandText, connection)
        End Sub

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return MyBase.SelectCommand
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter
        Friend Real As Boolean
        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Sub New()
        End Sub

        Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        ' A Real parameter may be given the text of a number as the user typed it (current culture).
        Sub New(name As String, type As SqlDbType)
            ParameterName = name
            ' Only whether the type is Real is kept. Every other SqlDbType is dropped and the
            ' value reaches SQLite as its own .NET type, whereas the real SqlCeParameter converts
            ' it to the declared type.
            Real = type = SqlDbType.Real
        End Sub

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection
        Friend ReadOnly List As New List(Of SqlCeParameter)

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            List.Add(value)
            Return value
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            Add(CType(value, SqlCeParameter))
            Return List.Count - 1
        End Function

        Public Overrides Sub Clear()
            List.Clear()
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return List.FindIndex(Function(p) String.Equals(p.ParameterName.TrimStart("@"c), parameterName.TrimStart("@"c), StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return List.IndexOf(value)
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As Object) As Boolean
            Return List.Contains(value)
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return List(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return List(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            List(index) = value
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            List(IndexOf(parameterName)) = value
        End Sub

        Public Overrides Sub Insert(index As Integer, value As Object)
            List.Insert(index, value)
        End Sub

        Public Overrides Sub Remove(value As Object)
            List.Remove(value)
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            List.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            List.RemoveAt(IndexOf(parameterName))
        End Sub

        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(List, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return List.GetEnumerator()
        End Function

        Public Overrides ReadOnly Property SyncRoot As Object = New Object
    End Class

    ' Rows of a result already read whole; NextResult returns False and leaves the current rows alone.
    Public Class SqlCeDataReader
        Inherits DbDataReader
        Private ReadOnly R As DataTableReader

        Friend Sub New(table As DataTable)
            R = table.CreateDataReader()
        End Sub

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return R(name)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return R(ordinal)
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return R.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return R.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return R.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer = 0
        Public Overrides ReadOnly Property RecordsAffected As Integer = -1

        Public Overrides Function Read() As Boolean
            Return R.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return False
        End Function

        Public Overrides Sub Close()
            R.Close()
        End Sub

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return R.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Return R.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return R.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return R.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return R.GetOrdinal(name)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return R.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return R.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return R.GetSchemaTable()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return R.GetEnumerator()
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return R.GetString(ordinal)
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return R.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return R.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return R.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return R.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return R.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return R.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return R.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return R.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return R.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return R.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return R.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return R.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return R.GetInt64(ordinal)
        End Function
    End Class

    Module Dates
        ' Dates are stored as text, both 'yyyy-MM-dd HH:mm:ss.fff' and the unpadded 'yyyy-M-d' the program writes.
        Function ParseDate(value As Object) As Object
            Dim d As Date
            If TypeOf value Is Date Then Return value
            If TypeOf value Is String AndAlso Date.TryParse(value, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Return DBNull.Value
        End Function
    End Module

    ' The SQL functions of SQL CE that SQLite lacks, registered for every connection.
    <SqliteFunction(Name:="newid", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class NewId
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' newid() yields the Guid as text here, while SQL CE's newid() yields a
            ' uniqueidentifier value.
            Return Guid.NewGuid().ToString()
        End Function
    End Class

    <SqliteFunction(Name:="getdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class GetDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' This gives local time as text in the stored date format, while SQL CE's getdate()
            ' gives a datetime value; Load turns it back through ParseDate only for a Date column.
            Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        End Function
    End Class

    <SqliteFunction(Name:="datepart", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class DatePart
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d = ParseDate(args(1))
            If d Is DBNull.Value Then Return d
            ' Only year, month and day are known here, while SQL CE's DATEPART also accepts parts
            ' such as hour, minute, week and weekday.
            Select Case LCase(args(0))
                Case "year", "yy", "yyyy" : Return d.Year
                Case "month", "mm", "m" : Return d.Month
                Case "day", "dd", "d" : Return d.Day
            End Select
            Return New ArgumentException("datepart: unsupported part " & args(0))
        End Function
    End Class

    <SqliteFunction(Name:="ce_div0", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class Div0
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If (TypeOf args(0) Is Long OrElse TypeOf args(0) Is Double) AndAlso args(0) = 0 Then Return New DivideByZeroException("Divide by zero error encountered.")
            Return args(0)
        End Function
    End Class

    ' LIKE that ignores case beyond ASCII too (Greek titles), as SQL CE's default collation does.
    <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class LikeCI
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If args(0) Is DBNull.Value OrElse args(1) Is DBNull.Value Then Return DBNull.Value
            ' Only % and _ act as wildcards. Regex.Escape makes [ literal, so the pattern '[a-c]%'
            ' matches only text beginning with the five characters [a-c], whereas SQL CE reads
            ' [a-c] as a character range.
            Dim pattern = "^" & Regex.Escape(CStr(args(0))).Replace("%", ".*").Replace("_", ".") & "$"
            Return If(Regex.IsMatch(CStr(args(1)), pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline), 1, 0)
        End Function
    End Class
End Namespace
