' Stand-in for Devart's commercial SQLite provider; hands the work on to Mono.Data.Sqlite.
' SQLiteDataAdapter is a plain DbDataAdapter (TableMappings, Fill and Update come from the base);
' the typed command properties store into the base so that DbDataAdapter sees the commands.

Namespace Devart.Data.SQLite

    Public Class SQLiteDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
            MyBase.New()
        End Sub

        Public Shadows Property SelectCommand() As SQLiteCommand
            Get
                Return CType(MyBase.SelectCommand, SQLiteCommand)
            End Get
            Set(value As SQLiteCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As SQLiteCommand
            Get
                Return CType(MyBase.InsertCommand, SQLiteCommand)
            End Get
            Set(value As SQLiteCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As SQLiteCommand
            Get
                Return CType(MyBase.UpdateCommand, SQLiteCommand)
            End Get
            Set(value As SQLiteCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As SQLiteCommand
            Get
                Return CType(MyBase.DeleteCommand, SQLiteCommand)
            End Get
            Set(value As SQLiteCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

    End Class

End Namespace
