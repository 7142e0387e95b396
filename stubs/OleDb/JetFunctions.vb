' Stand-in for the Jet SQL functions Day, Month and DateValue that queries run through System.Data.OleDb use (the Jet OLE DB
' provider is not served on this platform): SQLite functions, which Mono.Data.Sqlite binds to every connection it opens
' (it registers the SqliteFunction classes of the assemblies that reference it). Dates arrive as the stored text.
Namespace Global.System.Data.OleDb

    <Global.Mono.Data.Sqlite.SqliteFunction(Name:="Day", Arguments:=1, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend NotInheritable Class JetDayFunction
        Inherits Global.Mono.Data.Sqlite.SqliteFunction

        Public Overrides Function Invoke(args As Object()) As Object
            If TypeOf args(0) Is Global.System.DBNull Then Return Global.System.DBNull.Value
            Return Global.System.Convert.ToDateTime(args(0), Global.System.Globalization.CultureInfo.InvariantCulture).Day
        End Function
    End Class

    <Global.Mono.Data.Sqlite.SqliteFunction(Name:="Month", Arguments:=1, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend NotInheritable Class JetMonthFunction
        Inherits Global.Mono.Data.Sqlite.SqliteFunction

        Public Overrides Function Invoke(args As Object()) As Object
            If TypeOf args(0) Is Global.System.DBNull Then Return Global.System.DBNull.Value
            Return Global.System.Convert.ToDateTime(args(0), Global.System.Globalization.CultureInfo.InvariantCulture).Month
        End Function
    End Class

    ' The date part, in the stored text form, so it compares with a Date parameter.
    <Global.Mono.Data.Sqlite.SqliteFunction(Name:="DateValue", Arguments:=1, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend NotInheritable Class JetDateValueFunction
        Inherits Global.Mono.Data.Sqlite.SqliteFunction

        Public Overrides Function Invoke(args As Object()) As Object
            If TypeOf args(0) Is Global.System.DBNull Then Return Global.System.DBNull.Value
            Return Global.System.Convert.ToDateTime(args(0), Global.System.Globalization.CultureInfo.InvariantCulture).Date.ToString("yyyy-MM-dd HH:mm:ss", Global.System.Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace
