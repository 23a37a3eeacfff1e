' Stand-in for Devart's commercial SQLite provider; hands the work on to Mono.Data.Sqlite.
' SQLiteType is only stored on SQLiteParameter; it never changes DbType and is not passed on.
' The member names are the ones the table adapters use; the values mean nothing.

Namespace Devart.Data.SQLite

    Public Enum SQLiteType
        None
        Unknown
        Null
        IsNull
        NullBool
        NullableInt
        [Integer]
        Int
        Int16
        Int32
        Int64
        BigInt
        BigInteger
        Bit
        [Boolean]
        Numeric
        [Decimal]
        Text
        [String]
        VarChar
        NVarChar
        Blob
        Binary
        [Variant]
        DateTime
    End Enum

End Namespace
