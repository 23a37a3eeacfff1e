' Stand-in for Devart's commercial SQLite provider (assembly Devart.Data, namespace Devart.Common).
' The real work is handed on to Mono.Data.Sqlite by the classes in Devart.Data.SQLite; these
' are only the base classes that the table adapters cast to.

Namespace Devart.Common

    Public MustInherit Class DbConnectionBase
        Inherits DbConnection
    End Class

    Public MustInherit Class DbCommandBase
        Inherits DbCommand
    End Class

    Public MustInherit Class DbParameterBase
        Inherits DbParameter
    End Class

End Namespace
