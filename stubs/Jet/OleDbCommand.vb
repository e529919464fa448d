' Stand-in for System.Data.OleDb.OleDbCommand with the Microsoft Jet OLE DB provider (Windows-only):
' each statement runs on the connection's SQLite database, its Jet SQL translated where SQLite reads it
' otherwise, its positional ? parameters bound in order (dates as 'yyyy-MM-dd HH:mm:ss', booleans 1/0).
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' The timeout is never passed to the SQLite command, unlike OleDbCommand, which passes it
        ''' to the provider.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' CommandType is never read: text is always run as SQL, whereas OleDbCommand also handles
        ''' StoredProcedure and TableDirect.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        ''' <summary>
        ''' OleDbCommand defaults to Both; this stub defaults to None and never reads the value.
        ''' </summary>
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Does nothing here, whereas OleDbCommand tries to cancel the running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing here, whereas OleDbCommand prepares the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using c = ToSqlite()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim r As Object
            Using c = ToSqlite()
                r = c.ExecuteScalar()
            End Using
            ' Jet returns counts and AutoNumber keys as Int32.
            If TypeOf r Is Long AndAlso CLng(r) >= Integer.MinValue AndAlso CLng(r) <= Integer.MaxValue Then Return CInt(r)
            Return r
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Inner Is Nothing Then Throw New InvalidOperationException("La connexion n'est pas ouverte.")
            Dim c As New SqliteCommand(JetSql.Translate(CommandText), _connection.Inner)
            If _transaction IsNot Nothing Then c.Transaction = _transaction.Inner
            For Each p As OleDbParameter In _parameters
                c.Parameters.Add(New SqliteParameter() With {.Value = JetSql.Bind(p.Value)})
            Next
            Return c
        End Function
    End Class

    Friend Module JetSql
        Friend Const DateFormat = "yyyy-MM-dd HH:mm:ss"

        ' Rewrites, outside literals and quoted names, what SQLite reads otherwise: & concatenation,
        ' #dates#, @@IDENTITY, DISTINCTROW, TOP n. IIf, True/False are SQLite's own; Nz, Year, Month,
        ' Format, Date(), Now() and Like with * ? wildcards are functions registered on the connection.
        Function Translate(sql As String) As String
            Dim top As String = Nothing
            Dim parts = Regex.Split(sql, "('[^']*'|""[^""]*""|\[[^\]]*\]|`[^`]*`)")
            For i = 0 To parts.Length - 1 Step 2
                Dim s = parts(i).Replace("&", "||")
                s = Regex.Replace(s, "#([^#]+)#", Function(m) "'" & Date.Parse(m.Groups(1).Value, CultureInfo.InvariantCulture).ToString(DateFormat, CultureInfo.InvariantCulture) & "'")
                s = Regex.Replace(s, "@@IDENTITY", "last_insert_rowid()", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\bDISTINCTROW\b", "DISTINCT", RegexOptions.IgnoreCase)
                Dim t = Regex.Match(s, "\bTOP\s+(\d+)\s", RegexOptions.IgnoreCase)
                If t.Success AndAlso top Is Nothing Then
                    top = t.Groups(1).Value
                    s = s.Remove(t.Index, t.Length)
                End If
                parts(i) = s
            Next
            sql = String.Concat(parts)
            Return If(top Is Nothing, sql, sql.TrimEnd().TrimEnd(";"c) & " LIMIT " & top)
        End Function

        Function Bind(v As Object) As Object
            If v Is Nothing Then Return DBNull.Value
            If TypeOf v Is Date Then Return CDate(v).ToString(DateFormat, CultureInfo.InvariantCulture)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is Decimal Then Return CDbl(v)
            Return v
        End Function
    End Module

End Namespace
