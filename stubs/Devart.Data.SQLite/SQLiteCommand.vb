' Stand-in for Devart's commercial SQLite provider; hands the work on to Mono.Data.Sqlite.
' SQLiteCommand keeps text, connection and parameters itself and, at each execution, builds a
' fresh Mono SqliteCommand from them: the parameters' names and values are copied (Mono infers
' the type from the value), and each "?" marker becomes a fresh named marker ":__pN".

Namespace Devart.Data.SQLite

    Public Class SQLiteCommand
        Inherits Global.Devart.Common.DbCommandBase

        Private _connection As SQLiteConnection
        Private ReadOnly _parameters As New SQLiteParameterCollection()
        Private _transaction As DbTransaction
        Private _commandText As String = ""
        Private _commandTimeout As Integer = 30
        Private _commandType As CommandType = CommandType.Text
        Private _designTimeVisible As Boolean = True
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SQLiteConnection)
            MyBase.New()
            Me.CommandText = commandText
            _connection = connection
        End Sub

        Public Shadows Property Connection() As SQLiteConnection
            Get
                Return _connection
            End Get
            Set(value As SQLiteConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, SQLiteConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As SQLiteParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = value
            End Set
        End Property

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return _commandTimeout
            End Get
            Set(value As Integer)
                _commandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                Return _commandType
            End Get
            Set(value As CommandType)
                _commandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return _designTimeVisible
            End Get
            Set(value As Boolean)
                _designTimeVisible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Empty in this stub, unlike Devart's provider, whose Prepare compiles the statement
        ''' before execution; here each Execute call builds and compiles a new Mono command anyway.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SQLiteParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using inner As Global.Mono.Data.Sqlite.SqliteCommand = CreateInnerCommand()
                Return inner.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using inner As Global.Mono.Data.Sqlite.SqliteCommand = CreateInnerCommand()
                Return inner.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As SQLiteDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As SQLiteDataReader
            Dim inner As Global.Mono.Data.Sqlite.SqliteCommand = CreateInnerCommand()
            Try
                Return New SQLiteDataReader(inner.ExecuteReader(behavior), inner)
            Catch
                inner.Dispose()
                Throw
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ' Builds the Mono command for one execution. Named markers (":name", "@name", "$name") bind
        ' to the parameter of that name. The parameters whose names no named marker references are
        ' bound, in collection order, to the "?" markers from left to right; each "?" is rewritten to
        ' a fresh ":__pN" (a parameter's own name could also be a column or another marker).
        Private Function CreateInnerCommand() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim referenced As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Dim positions As New List(Of Integer)()
            ScanMarkers(_commandText, referenced, positions)

            Dim inner As New Global.Mono.Data.Sqlite.SqliteCommand()
            Dim added As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Dim unreferenced As New List(Of SQLiteParameter)()
            For i As Integer = 0 To _parameters.Count - 1
                Dim p As SQLiteParameter = _parameters(i)
                Dim name As String = p.ParameterName.TrimStart(":"c, "@"c, "$"c)
                If referenced.Contains(name) Then
                    If added.Add(name) Then
                        AddInnerParameter(inner, name, p.Value)
                    End If
                Else
                    unreferenced.Add(p)
                End If
            Next

            Dim text As String = _commandText
            If positions.Count > 0 Then
                Dim sb As New System.Text.StringBuilder()
                Dim last As Integer = 0
                Dim counter As Integer = 0
                For k As Integer = 0 To positions.Count - 1
                    Dim fresh As String
                    Do
                        fresh = "__p" & counter.ToString(Globalization.CultureInfo.InvariantCulture)
                        counter += 1
                    Loop While referenced.Contains(fresh) OrElse added.Contains(fresh)
                    added.Add(fresh)
                    sb.Append(_commandText, last, positions(k) - last)
                    sb.Append(":"c).Append(fresh)
                    last = positions(k) + 1
                    If k < unreferenced.Count Then
                        AddInnerParameter(inner, fresh, unreferenced(k).Value)
                    End If
                Next
                sb.Append(_commandText, last, _commandText.Length - last)
                text = sb.ToString()
            End If

            inner.CommandText = text
            inner.CommandTimeout = _commandTimeout
            If _connection IsNot Nothing Then
                inner.Connection = _connection.Inner
            End If
            ' Only a Mono transaction is handed on to the inner command. A transaction of any
            ' other type set on this command is ignored without an error, whereas Devart's command
            ' runs within the transaction it is given.
            Dim monoTransaction As Global.Mono.Data.Sqlite.SqliteTransaction = TryCast(_transaction, Global.Mono.Data.Sqlite.SqliteTransaction)
            If monoTransaction IsNot Nothing Then
                inner.Transaction = monoTransaction
            End If
            Return inner
        End Function

        Private Shared Sub AddInnerParameter(ByVal inner As Global.Mono.Data.Sqlite.SqliteCommand, ByVal name As String, ByVal value As Object)
            Dim p As New Global.Mono.Data.Sqlite.SqliteParameter()
            p.ParameterName = name
            p.Value = If(value, DBNull.Value)
            inner.Parameters.Add(p)
        End Sub

        ' Collects the names of named markers and the positions of bare "?" markers, skipping
        ' string literals, quoted identifiers and comments.
        Friend Shared Sub ScanMarkers(ByVal sql As String, ByVal names As HashSet(Of String), ByVal positions As List(Of Integer))
            Dim i As Integer = 0
            Dim n As Integer = sql.Length
            While i < n
                Dim c As Char = sql(i)
                Select Case c
                    Case "'"c, """"c, "`"c, "["c
                        Dim closing As Char = If(c = "["c, "]"c, c)
                        i += 1
                        While i < n
                            If sql(i) = closing Then
                                If closing <> "]"c AndAlso i + 1 < n AndAlso sql(i + 1) = closing Then
                                    i += 2
                                    Continue While
                                End If
                                Exit While
                            End If
                            i += 1
                        End While
                        i += 1
                    Case "-"c
                        If i + 1 < n AndAlso sql(i + 1) = "-"c Then
                            While i < n AndAlso sql(i) <> ControlChars.Lf
                                i += 1
                            End While
                        Else
                            i += 1
                        End If
                    Case "/"c
                        If i + 1 < n AndAlso sql(i + 1) = "*"c Then
                            Dim endComment As Integer = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                            i = If(endComment < 0, n, endComment + 2)
                        Else
                            i += 1
                        End If
                    Case "?"c
                        If i + 1 < n AndAlso Char.IsDigit(sql(i + 1)) Then
                            i += 1
                        Else
                            positions.Add(i)
                            i += 1
                        End If
                    Case ":"c, "@"c, "$"c
                        If c = "$"c AndAlso i > 0 AndAlso (Char.IsLetterOrDigit(sql(i - 1)) OrElse sql(i - 1) = "_"c OrElse sql(i - 1) = "$"c) Then
                            i += 1 ' "$" inside an identifier
                            Continue While
                        End If
                        Dim start As Integer = i + 1
                        Dim j As Integer = start
                        While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                            j += 1
                        End While
                        If j > start Then
                            names.Add(sql.Substring(start, j - start))
                        End If
                        i = j
                    Case Else
                        i += 1
                End Select
            End While
        End Sub

    End Class

End Namespace
