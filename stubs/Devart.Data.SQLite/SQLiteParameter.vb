' Stand-in for Devart's commercial SQLite provider; hands the work on to Mono.Data.Sqlite.
' SQLiteParameter only holds what the table adapters set. SQLiteCommand copies name and
' value into a fresh Mono parameter at each execution; DbType and SQLiteType are not passed
' on, so Mono binds by the value's own type (IsNull_ parameters with value 1 stay integers).

Namespace Devart.Data.SQLite

    ''' <summary>
    ''' Every property is a plain stored field with no checks or inference. Size stays 0 unless it
    ''' is set and is never derived from Value. A null ParameterName or SourceColumn is kept as an
    ''' empty string, and ResetDbType goes back to String.
    ''' </summary>
    Public Class SQLiteParameter
        Inherits Global.Devart.Common.DbParameterBase

        Private _parameterName As String = ""
        Private _dbType As DbType = DbType.String
        Private _sqliteType As SQLiteType = SQLiteType.Text
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _isNullable As Boolean
        Private _size As Integer
        Private _sourceColumn As String = ""
        Private _sourceColumnNullMapping As Boolean
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _value As Object

        Public Sub New()
            MyBase.New()
        End Sub

        Public Overrides Property ParameterName() As String
            Get
                Return _parameterName
            End Get
            Set(value As String)
                _parameterName = If(value, "")
            End Set
        End Property

        Public Overrides Property DbType() As DbType
            Get
                Return _dbType
            End Get
            Set(value As DbType)
                _dbType = value
            End Set
        End Property

        ' Stored only; it does not change DbType.
        Public Property SQLiteType() As SQLiteType
            Get
                Return _sqliteType
            End Get
            Set(value As SQLiteType)
                _sqliteType = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _dbType = DbType.String
        End Sub

        Public Overrides Property Direction() As ParameterDirection
            Get
                Return _direction
            End Get
            Set(value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return _isNullable
            End Get
            Set(value As Boolean)
                _isNullable = value
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return _size
            End Get
            Set(value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return _sourceColumnNullMapping
            End Get
            Set(value As Boolean)
                _sourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
            End Set
        End Property

    End Class

End Namespace
