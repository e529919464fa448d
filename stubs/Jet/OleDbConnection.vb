' Stand-in for System.Data.OleDb.OleDbConnection and OleDbTransaction with the Microsoft Jet OLE DB
' provider, which is Windows-only: "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=<path>;..." opens the
' SQLite file at <path> (backslashes read as "/") through Mono.Data.Sqlite; the other keys are ignored.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Inner As SqliteConnection
        Private _connectionString As String = ""

        Shared Sub New()
            For Each t In {GetType(JetNz), GetType(JetYear), GetType(JetMonth), GetType(JetFormat), GetType(JetLike), GetType(JetDate), GetType(JetNow)}
                SqliteFunction.RegisterFunction(t)
            Next
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                For Each part In _connectionString.Split(";"c)
                    Dim kv = part.Split(New Char() {"="c}, 2)
                    ' A quoted value keeps its quotes here, and a semicolon inside quotes cuts it
                    ' short, unlike OleDbConnection, which parses quoted values in the connection
                    ' string.
                    If kv.Length = 2 AndAlso kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then Return kv(1).Trim().Replace("\", "/")
                Next
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This fixed version string is given even while the connection is closed;
                ' OleDbConnection asks the provider and throws InvalidOperationException on a
                ' closed connection.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner IsNot Nothing AndAlso Inner.State = ConnectionState.Open, ConnectionState.Open, ConnectionState.Closed)
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("La connexion est déjà ouverte.")
            Dim path = DataSource
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("Fichier introuvable : '" & path & "'.", path)
            Dim c As New SqliteConnection("Data Source=" & path & ";Version=3;FailIfMissing=True")
            Try
                c.Open()
                ' A file that is not a database fails here, as Jet refuses an unrecognized format.
                Using cmd As New SqliteCommand("SELECT count(*) FROM sqlite_master", c)
                    cmd.ExecuteScalar()
                End Using
            Catch
                c.Dispose()
                Throw
            End Try
            Inner = c
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Dispose()
            Inner = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' The isolation level is ignored here, unlike OleDbConnection, which passes it to the
        ''' provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            If Inner Is Nothing Then Throw New InvalidOperationException("La connexion est fermée.")
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        Friend ReadOnly Inner As SqliteTransaction
        Private ReadOnly _connection As OleDbConnection

        Friend Sub New(connection As OleDbConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
