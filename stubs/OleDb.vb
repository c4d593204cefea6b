' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement and no
' machine here has. It keeps the OleDb class names the program uses and hands the work to SQLite
' through Mono.Data.Sqlite. The data file keeps its name, Datastore.mdb, but is an SQLite file,
' created from Datastore.sql beside the program when it does not exist. The program's Jet SQL is
' run as written: JetSql.Translate makes the few Jet-only constructs it uses mean the same on
' SQLite, and the functions below give Jet's Date() and its text comparison.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String
        Friend ReadOnly Inner As New SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim m As Match = Regex.Match(_connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase)
                Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                Return m.Groups(1).Value.Trim().Replace("|DataDirectory|", dir & "\").Replace("\", Path.DirectorySeparatorChar)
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
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Like OleDb, opening a connection that is already open throws.
        ''' </summary>
        Public Overrides Sub Open()
            If Inner.State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            JetSql.Register()
            Dim file As String = DataSource
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Inner.ConnectionString = "Data Source=" & file & ";DateTimeFormat=JulianDay"
            Inner.Open()
            If isNew Then
                Using create As New SqliteCommand(IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datastore.sql")), Inner)
                    create.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function
    End Class

    ''' <summary>
    ''' The values of ? placeholders, bound by position as OleDb does; the names are ignored.
    ''' </summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub Clear()
            Values.Clear()
        End Sub

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection
        Private ReadOnly _inner As New SqliteCommand()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _inner.Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqliteParameter()
        End Function

        ''' <summary>
        ''' Readies the SQLite command: the translated text, this connection and the ? values in order.
        ''' </summary>
        Private Function Ready() As SqliteCommand
            _inner.Connection = _connection.Inner
            _inner.CommandText = JetSql.Translate(CommandText)
            _inner.Parameters.Clear()
            For Each value As Object In _parameters.Values
                _inner.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return _inner
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Ready().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Ready().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Ready().ExecuteScalar()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub
    End Class

    ''' <summary>
    ''' Jet's Date(): today as a day number, which DATETIME columns hold on this connection.
    ''' </summary>
    <SqliteFunction(Name:="Date", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Public Class JetDate
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return JetSql.DayNumber(Today)
        End Function
    End Class

    ''' <summary>
    ''' Jet compares text without regard to case or trailing blanks; the schema's text columns use
    ''' this collation.
    ''' </summary>
    <SqliteFunction(Name:="JET", FuncType:=FunctionType.Collation)>
    Public Class JetCollation
        Inherits SqliteFunction

        Public Overrides Function Compare(ByVal param1 As String, ByVal param2 As String) As Integer
            Return String.Compare(param1.TrimEnd(" "c), param2.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    Friend Module JetSql
        Private _registered As Boolean

        Sub Register()
            If _registered Then Return
            SqliteFunction.RegisterFunction(GetType(JetDate))
            SqliteFunction.RegisterFunction(GetType(JetCollation))
            _registered = True
        End Sub

        Function DayNumber(ByVal d As Date) As Double
            Return d.ToOADate() + 2415018.5
        End Function

        ''' <summary>
        ''' Rewrites the Jet-only constructs the program's SQL uses, leaving text literals alone:
        ''' DELETE *, the unbracketed Transaction keyword as a qualifier, table-qualified SET
        ''' targets, &amp; joining text, and an alias used again later in the same SELECT list.
        ''' </summary>
        Function Translate(ByVal sql As String) As String
            Dim literals As New List(Of String)
            Dim s As String = Regex.Replace(sql, "'(?:[^']|'')*'", Function(m)
                                                                       literals.Add(m.Value)
                                                                       Return ChrW(1) & (literals.Count - 1) & ChrW(2)
                                                                   End Function)
            s = Regex.Replace(s, "^\s*DELETE\s*\*\s*FROM", "DELETE FROM", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "(?<![\[\w])Transaction\.", "[Transaction].", RegexOptions.IgnoreCase)
            s = s.Replace("&", "||")
            Dim upd As Match = Regex.Match(s, "^\s*UPDATE\s+(\[?\w+\]?)\s+SET\s+(.*?)(\sWHERE\s.*)?$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If upd.Success Then
                Dim table As String = Regex.Escape(upd.Groups(1).Value.Trim("["c, "]"c))
                Dim targets As String = Regex.Replace(upd.Groups(2).Value, "(^|,)\s*\[?" & table & "\]?\.", "$1 ", RegexOptions.IgnoreCase)
                s = s.Substring(0, upd.Groups(2).Index) & targets & upd.Groups(3).Value
            End If
            s = ResolveAliases(s)
            Return Regex.Replace(s, ChrW(1) & "(\d+)" & ChrW(2), Function(m) literals(CInt(m.Groups(1).Value)))
        End Function

        Private Function ResolveAliases(ByVal s As String) As String
            Dim sel As Match = Regex.Match(s, "\bSELECT\s(.*?)\sFROM\b", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not sel.Success Then Return s
            Dim items As New List(Of String)
            Dim depth As Integer, start As Integer
            Dim list As String = sel.Groups(1).Value
            For i As Integer = 0 To list.Length - 1
                If list(i) = "("c Then depth += 1
                If list(i) = ")"c Then depth -= 1
                If list(i) = ","c AndAlso depth = 0 Then items.Add(list.Substring(start, i - start)) : start = i + 1
            Next
            items.Add(list.Substring(start))
            Dim aliases As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For i As Integer = 0 To items.Count - 1
                For Each pair As KeyValuePair(Of String, String) In aliases
                    items(i) = Regex.Replace(items(i), "(?<![\.\[\w])" & Regex.Escape(pair.Key) & "(?![\w\]])(?=.*\sas\s)", "(" & pair.Value & ")", RegexOptions.IgnoreCase)
                Next
                Dim named As Match = Regex.Match(items(i), "^(.*)\sas\s+\[?(\w+)\]?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                If named.Success Then aliases(named.Groups(2).Value) = named.Groups(1).Value
            Next
            Return s.Substring(0, sel.Groups(1).Index) & String.Join(",", items) & s.Substring(sel.Groups(1).Index + list.Length)
        End Function
    End Module

End Namespace
