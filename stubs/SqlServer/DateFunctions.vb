' Stands in for SQL Server's date functions YEAR, MONTH, DAY and CAST(... AS DATETIME) on SQLite, where dates are text.
Partial Friend Class TdsSession

    ' CAST(expression AS DATETIME) becomes DATETIME_CAST(expression), and a literal or parameter it is compared with is cast too.
    Private Shared Function CastDates(pSql As String) As String
        Dim vStart = Regex.Match(pSql, "\bCAST\s*\(", RegexOptions.IgnoreCase)
        While vStart.Success
            Dim vDepth = 0
            Dim i = vStart.Index + vStart.Length - 1
            Do
                If pSql(i) = "'"c Then
                    i = pSql.IndexOf("'"c, i + 1)
                ElseIf pSql(i) = "("c Then
                    vDepth += 1
                ElseIf pSql(i) = ")"c Then
                    vDepth -= 1
                End If
                i += 1
            Loop While vDepth > 0 AndAlso i > 0 AndAlso i < pSql.Length
            If vDepth <> 0 OrElse i <= 0 Then Exit While
            Dim vInner = pSql.Substring(vStart.Index + vStart.Length, i - 1 - vStart.Index - vStart.Length)
            Dim vAs = Regex.Match(vInner, "\s+AS\s+DATETIME\s*$", RegexOptions.IgnoreCase)
            If vAs.Success Then
                Dim vCompared = Regex.Match(pSql.Substring(i), "^\s*(=|<>|<=|>=|<|>)\s*('(?:[^']|'')*'|@\w+)")
                Dim vTail = pSql.Substring(i)
                If vCompared.Success Then vTail = vCompared.Value.Substring(0, vCompared.Groups(2).Index) & "DATETIME_CAST(" & vCompared.Groups(2).Value & ")" & vTail.Substring(vCompared.Length)
                pSql = pSql.Substring(0, vStart.Index) & "DATETIME_CAST(" & vInner.Substring(0, vAs.Index) & ")" & vTail
            End If
            vStart = New Regex("\bCAST\s*\(", RegexOptions.IgnoreCase).Match(pSql, vStart.Index + 1)
        End While
        Return pSql
    End Function

    Friend Shared Function ParseDate(pValue As Object) As DateTime?
        If pValue Is Nothing OrElse IsDBNull(pValue) Then Return Nothing
        If TypeOf pValue Is DateTime Then Return CDate(pValue)
        Dim vDate As DateTime
        If DateTime.TryParse(Convert.ToString(pValue, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture, DateTimeStyles.None, vDate) Then Return vDate
        Return Nothing
    End Function
End Class

<SqliteFunction(Name:="DATETIME_CAST", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class DateTimeCastFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(pArgs() As Object) As Object
        Dim vDate = TdsSession.ParseDate(pArgs(0))
        ' Text that does not parse as a date gives NULL here, where SQL Server's CAST to DATETIME
        ' fails with a conversion error.
        If vDate Is Nothing Then Return Nothing
        ' Milliseconds are written as parsed, without the rounding to steps of about 3 ms that SQL
        ' Server applies to DATETIME.
        Return vDate.Value.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function
End Class

' YEAR, MONTH and DAY of a date held as text.
Friend MustInherit Class DatePartFunction
    Inherits SqliteFunction

    Protected MustOverride Function Part(pDate As DateTime) As Integer

    Public Overrides Function Invoke(pArgs() As Object) As Object
        Dim vDate = TdsSession.ParseDate(pArgs(0))
        ' YEAR, MONTH and DAY of unparseable text give NULL, where SQL Server raises a conversion
        ' error.
        Return If(vDate Is Nothing, Nothing, CObj(Part(vDate.Value)))
    End Function

    Public Shared Sub RegisterAll()
        For Each vType In {GetType(DateTimeCastFunction), GetType(YearFunction), GetType(MonthFunction), GetType(DayFunction)}
            SqliteFunction.RegisterFunction(vType)
        Next
    End Sub
End Class

<SqliteFunction(Name:="YEAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class YearFunction
    Inherits DatePartFunction

    Protected Overrides Function Part(pDate As DateTime) As Integer
        Return pDate.Year
    End Function
End Class

<SqliteFunction(Name:="MONTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class MonthFunction
    Inherits DatePartFunction

    Protected Overrides Function Part(pDate As DateTime) As Integer
        Return pDate.Month
    End Function
End Class

<SqliteFunction(Name:="DAY", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class DayFunction
    Inherits DatePartFunction

    Protected Overrides Function Part(pDate As DateTime) As Integer
        Return pDate.Day
    End Function
End Class
