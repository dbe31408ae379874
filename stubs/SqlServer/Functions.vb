' Stand-in for SQL Server: the T-SQL functions eCar2011's statements call, registered in SQLite:
' GETDATE(), FORMAT(d, fmt), DATEPART(part, d), DATENAME(part, d), YEAR(d), MONTH(d), DAY(d),
' SCOPE_IDENTITY().
' TSql.Translate quotes the part name and wraps the numeric ones in CAST(... AS INTEGER).
' STANDIN_DATE(v) is the stand-in's own: the schema's triggers keep dates in the sortable text form.
' So are STANDIN_NUMBER(v, type), text converted for a number column, and STANDIN_IDENTITY(n), which
' keeps the IDENTITY number a trigger hands out for SCOPE_IDENTITY().
Imports System.Globalization
Imports Mono.Data.Sqlite

Friend Module Functions
    Private ReadOnly UsEnglish As New CultureInfo("en-US")

    Public Sub Register()
        SqliteFunction.RegisterFunction(GetType(GetDateFunction))
        SqliteFunction.RegisterFunction(GetType(FormatFunction))
        SqliteFunction.RegisterFunction(GetType(DatePartFunction))
        SqliteFunction.RegisterFunction(GetType(DateNameFunction))
        SqliteFunction.RegisterFunction(GetType(YearFunction))
        SqliteFunction.RegisterFunction(GetType(MonthFunction))
        SqliteFunction.RegisterFunction(GetType(DayFunction))
        SqliteFunction.RegisterFunction(GetType(DateTextFunction))
        SqliteFunction.RegisterFunction(GetType(NumberTextFunction))
        SqliteFunction.RegisterFunction(GetType(IdentityFunction))
        SqliteFunction.RegisterFunction(GetType(ScopeIdentityFunction))
    End Sub

    ''' <summary>The IDENTITY number last handed out (one SQLite connection serves every client).</summary>
    Public LastIdentity As Object = DBNull.Value

    Public Function Part(name As Object, v As Object) As Object
        Dim d As Object = TypeMap.ToDate(v)
        If d Is DBNull.Value Then Return DBNull.Value
        Dim dt As Date = CDate(d)
        Select Case CStr(name).ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return dt.Year
            Case "quarter", "qq", "q" : Return (dt.Month - 1) \ 3 + 1
            Case "month", "mm", "m" : Return dt.Month
            Case "dayofyear", "dy", "y" : Return dt.DayOfYear
            Case "day", "dd", "d" : Return dt.Day
            ' Week and weekday always count from Sunday here, SQL Server's us_english default,
            ' whatever SET DATEFIRST says.
            Case "week", "wk", "ww" : Return UsEnglish.Calendar.GetWeekOfYear(dt, CalendarWeekRule.FirstDay, DayOfWeek.Sunday)
            Case "weekday", "dw" : Return CInt(dt.DayOfWeek) + 1
            Case "hour", "hh" : Return dt.Hour
            Case "minute", "mi", "n" : Return dt.Minute
            Case "second", "ss", "s" : Return dt.Second
        End Select
        ' An exception must not leave a SQLite callback; an unknown part gives NULL.
        Return DBNull.Value
    End Function

    Public Function Name(partName As Object, v As Object) As Object
        Dim d As Object = TypeMap.ToDate(v)
        If d Is DBNull.Value Then Return DBNull.Value
        Select Case CStr(partName).ToLowerInvariant()
            ' Month and weekday names are always English here, where SQL Server's DATENAME follows
            ' the session's language setting.
            Case "month", "mm", "m" : Return CDate(d).ToString("MMMM", UsEnglish)
            Case "weekday", "dw" : Return CDate(d).ToString("dddd", UsEnglish)
        End Select
        Return Convert.ToString(Part(partName, v), CultureInfo.InvariantCulture)
    End Function

    Public Function FormatValue(v As Object, fmt As Object) As Object
        If v Is DBNull.Value OrElse fmt Is DBNull.Value Then Return DBNull.Value
        Dim d As Object = TypeMap.ToDate(v)
        ' Always en-US and only two arguments here; SQL Server also takes a culture argument and
        ' otherwise follows the session language.
        If d IsNot DBNull.Value Then Return CDate(d).ToString(CStr(fmt), UsEnglish)
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return Convert.ToDecimal(v).ToString(CStr(fmt), UsEnglish)
        Return DBNull.Value
    End Function
End Module

<SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class GetDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        ' Returns the local time as text through TypeMap.DateText, where SQL Server's GETDATE
        ' returns a datetime value.
        Return TypeMap.DateText(Date.Now)
    End Function
End Class

<SqliteFunction(Name:="FORMAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FormatFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Return Functions.FormatValue(args(0), args(1))
    End Function
End Class

<SqliteFunction(Name:="DATEPART", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class DatePartFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Return Functions.Part(args(0), args(1))
    End Function
End Class

<SqliteFunction(Name:="DATENAME", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class DateNameFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Return Functions.Name(args(0), args(1))
    End Function
End Class

<SqliteFunction(Name:="YEAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class YearFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Return Functions.Part("year", args(0))
    End Function
End Class

<SqliteFunction(Name:="MONTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class MonthFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Return Functions.Part("month", args(0))
    End Function
End Class

<SqliteFunction(Name:="DAY", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class DayFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Return Functions.Part("day", args(0))
    End Function
End Class

<SqliteFunction(Name:="STANDIN_DATE", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class DateTextFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        If Not TypeOf args(0) Is String Then Return args(0)
        Dim d As Object = TypeMap.ToDate(args(0))
        Return If(d Is DBNull.Value, args(0), TypeMap.DateText(CDate(d)))
    End Function
End Class

<SqliteFunction(Name:="STANDIN_NUMBER", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class NumberTextFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        If Not TypeOf args(0) Is String Then Return args(0)
        Return If(TypeMap.TextToNumber(CStr(args(1)), CStr(args(0))), DBNull.Value)
    End Function
End Class

<SqliteFunction(Name:="STANDIN_IDENTITY", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class IdentityFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Functions.LastIdentity = args(0)
        Return args(0)
    End Function
End Class

<SqliteFunction(Name:="SCOPE_IDENTITY", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class ScopeIdentityFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        ' Shared by every connection, so this gives the last number any client got; SQL Server
        ' keeps SCOPE_IDENTITY per session and scope, NULL where none was made.
        Return Functions.LastIdentity
    End Function
End Class
