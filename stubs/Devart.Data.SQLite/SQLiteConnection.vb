' Stand-in for Devart's commercial SQLite provider; hands the work on to Mono.Data.Sqlite.
' SQLiteConnection wraps a Mono SqliteConnection (Mono's classes are sealed).

Namespace Devart.Data.SQLite

    Public Class SQLiteConnection
        Inherits Global.Devart.Common.DbConnectionBase

        Private ReadOnly _inner As New Global.Mono.Data.Sqlite.SqliteConnection()
        Private _connectionString As String = ""

        Public Sub New()
            MyBase.New()
        End Sub

        Friend ReadOnly Property Inner() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                Return _inner
            End Get
        End Property

        ' Setting a new string closes the connection first (Mono refuses a change while open).
        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                If _inner.State <> ConnectionState.Closed Then
                    _inner.Close()
                End If
                _connectionString = If(value, "")
                _inner.ConnectionString = TranslateConnectionString(_connectionString)
            End Set
        End Property

        ' "DataSource=" (which Mono does not know) becomes "Data Source=", and the Windows
        ' backslashes in the path become "/" (the native library opens the file itself).
        Friend Shared Function TranslateConnectionString(ByVal value As String) As String
            Dim parts() As String = value.Split(";"c)
            For i As Integer = 0 To parts.Length - 1
                Dim eq As Integer = parts(i).IndexOf("="c)
                If eq > 0 Then
                    Dim key As String = parts(i).Substring(0, eq).Trim()
                    If String.Equals(key.Replace(" ", ""), "DataSource", StringComparison.OrdinalIgnoreCase) Then
                        parts(i) = "Data Source=" & parts(i).Substring(eq + 1).Replace("\"c, "/"c)
                    End If
                End If
            Next
            Return String.Join(";", parts)
        End Function

        Public Overrides ReadOnly Property Database() As String
            Get
                Return _inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return _inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return _inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return _inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            _inner.Open()
        End Sub

        Public Overrides Sub Close()
            _inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            _inner.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return _inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Dim command As New SQLiteCommand()
            command.Connection = Me
            Return command
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                _inner.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        ' Used before a database file is copied, moved or deleted: let go of every file handle.
        Public Shared Sub ClearAllPools(ByVal waitForClearing As Boolean)
            Global.Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End Sub

    End Class

End Namespace
