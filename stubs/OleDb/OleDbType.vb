' Stand-in for the Jet OLE DB provider (System.Data.OleDb): the parameter types that the
' program and its TableAdapters name; values are bound by their own type (see README).
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        Empty
        [Boolean]
        BigInt
        Binary
        [Char]
        Currency
        [Date]
        [Decimal]
        [Double]
        [Integer]
        LongVarBinary
        LongVarChar
        LongVarWChar
        Numeric
        [Single]
        SmallInt
        UnsignedTinyInt
        VarBinary
        VarChar
        VarWChar
        WChar
    End Enum

End Namespace
