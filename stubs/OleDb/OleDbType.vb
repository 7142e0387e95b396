' Stand-in for System.Data.OleDb.OleDbType (the Jet OLE DB provider is not served on this platform; the database is
' SQLite through Mono.Data.Sqlite): the members the TableAdapters name, with the values of the real enumeration.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        WChar = 130
        VarWChar = 202
        LongVarWChar = 203
    End Enum

End Namespace
