' Stands in for Microsoft SQL Server's query engine: T-SQL turned into SQLite's dialect, run, and answered as TDS result tokens.
Partial Friend Class TdsSession
    Private Const Options As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline

    ' An error to answer with SQL Server's number.
    Private Class SqlError
        Inherits Exception
        Public ReadOnly m_Number As Integer
        Public ReadOnly m_Class As Integer

        Public Sub New(pNumber As Integer, pClass As Integer, pMessage As String)
            MyBase.New(pMessage)
            m_Number = pNumber
            m_Class = pClass
        End Sub
    End Class

    ' A result column's TDS type: Kind (INTN, BITN, FLTN, DATETIMN, DECIMALN, NVARCHAR, BIGVARBINARY, BIGBINARY), Size (-1 = max), Scale.
    Private Class ColumnType
        Public m_Kind, m_Size, m_Scale As Integer

        Public Sub New(pKind As Integer, pSize As Integer, Optional pScale As Integer = 0)
            m_Kind = pKind
            m_Size = pSize
            m_Scale = pScale
        End Sub
    End Class

    ' Runs the statements of a batch, a DONE (or DONEINPROC) after each; returns the RETURN value of a procedure body.
    Public Function RunBatch(pSql As String, pParams As Dictionary(Of String, Object), pDone As Integer) As Integer?
        m_LastError = Nothing
        Try
            If Regex.IsMatch(pSql, "^\s*(CREATE|ALTER)\s+PROC", Options) Then
                CreateProcedure(pSql.Trim())
                Done(pDone, 1, 0, 0)
                Return Nothing
            End If
            For Each vStatement In Statements(pSql)
                Dim vReturn = RunStatement(vStatement, pParams, pDone)
                If vReturn.HasValue Then Return vReturn
            Next
        Catch ex As SqliteException
            Dim vError = MapError(ex)
            Message(False, vError.m_Number, vError.m_Class, vError.Message)
            Done(pDone, 3, 0, 0)
        Catch ex As SqlError
            Message(False, ex.m_Number, ex.m_Class, ex.Message)
            Done(pDone, 3, 0, 0)
        End Try
        Return Nothing
    End Function

    ' The batch split at ; (and before RETURN / around SET NOCOUNT), each statement in SQLite's dialect.
    Private Function Statements(pSql As String) As List(Of String)
        Dim vPieces As New List(Of String) ' code at even, string literals at odd places
        Dim vCode As New StringBuilder
        Dim i = 0
        While i < pSql.Length
            Dim c = pSql(i)
            If c = "'"c Then
                If vCode.Length > 0 AndAlso Char.ToUpper(vCode(vCode.Length - 1)) = "N"c AndAlso (vCode.Length = 1 OrElse Not Char.IsLetterOrDigit(vCode(vCode.Length - 2)) AndAlso vCode(vCode.Length - 2) <> "_"c) Then vCode.Length -= 1
                Dim j = i + 1
                Do
                    j = pSql.IndexOf("'"c, j)
                    If j < 0 Then j = pSql.Length - 1 : Exit Do
                    If j + 1 < pSql.Length AndAlso pSql(j + 1) = "'"c Then j += 2 Else Exit Do
                Loop
                vPieces.Add(vCode.ToString())
                vPieces.Add(pSql.Substring(i, j + 1 - i))
                vCode.Clear()
                i = j + 1
            ElseIf c = "["c AndAlso pSql.IndexOf("]"c, i) > 0 Then
                Dim j = pSql.IndexOf("]"c, i)
                vCode.Append("""" & pSql.Substring(i + 1, j - i - 1) & """")
                i = j + 1
            ElseIf c = "-"c AndAlso i + 1 < pSql.Length AndAlso pSql(i + 1) = "-"c Then
                i = pSql.IndexOf(vbLf, i)
                If i < 0 Then i = pSql.Length
            ElseIf c = "/"c AndAlso i + 1 < pSql.Length AndAlso pSql(i + 1) = "*"c Then
                i = pSql.IndexOf("*/", i + 2)
                i = If(i < 0, pSql.Length, i + 2)
                vCode.Append(" ")
            Else
                vCode.Append(c)
                i += 1
            End If
        End While
        vPieces.Add(vCode.ToString())

        Dim vResult As New List(Of String)
        Dim vStatement As New List(Of String)
        For k = 0 To vPieces.Count - 1
            If k Mod 2 = 1 Then vStatement.Add(vPieces(k)) : Continue For
            Dim s = Regex.Replace(vPieces(k), "\bRETURN\b", ";RETURN", Options)
            ' A SELECT that starts a line after an INSERT's VALUES (...) is the next statement (LINQ to SQL's identity query)
            s = Regex.Replace(s, "(\bVALUES\s*\((?>[^()]+|\((?<d>)|\)(?<-d>))*(?(d)(?!))\))(\s*\n\s*SELECT\b)", "$1;$2", Options)
            s = Regex.Replace(s, "\bSET\s+NOCOUNT\s+(ON|OFF)\b", ";SET NOCOUNT $1;", Options)
            Dim vParts = s.Split(";"c)
            vStatement.Add(vParts(0))
            For p = 1 To vParts.Length - 1
                vResult.Add(Translate(vStatement))
                vStatement = New List(Of String) From {vParts(p)}
            Next
        Next
        vResult.Add(Translate(vStatement))
        vResult.RemoveAll(Function(s) s = "")
        Return vResult
    End Function

    ' One statement's pieces (code, literal, code, ...) in SQLite's dialect.
    Private Function Translate(pPieces As List(Of String)) As String
        Dim vCreate = Regex.IsMatch(pPieces(0), "^\s*(CREATE|ALTER)\s+TABLE\b", Options)
        Dim vTriggers As New StringBuilder
        Dim vTable = Regex.Match(Regex.Replace(pPieces(0), "(""dbo""|\bdbo)\.", "", Options), "TABLE\s+(""[^""]+""|[\w.]+)", Options).Groups(1).Value
        Dim vLimit As String = Nothing
        Dim vResult As New StringBuilder
        For k = 0 To pPieces.Count - 1
            Dim s = pPieces(k)
            If k Mod 2 = 1 Then vResult.Append(s) : Continue For
            If k > 0 Then s = Regex.Replace(s, "^\s*\+", " ||")
            If k < pPieces.Count - 1 Then s = Regex.Replace(s, "\+\s*$", "|| ")
            s = Regex.Replace(s, "(""dbo""|\bdbo)\.", "", Options)
            s = Regex.Replace(s, "\bWITH\s*\(\s*NOLOCK\s*\)", "", Options)
            If vCreate Then
                s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", "(strftime('%Y-%m-%d %H:%M:%f','now','localtime'))", Options)
                ' IDENTITY's seed and increment are dropped, so IDENTITY(100,5) numbers rows 1, 2,
                ' 3 here, where SQL Server gives 100, 105, 110.
                s = Regex.Replace(s, "\b(int|bigint)(\s+NOT\s+NULL)?\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?", "INTEGER PRIMARY KEY AUTOINCREMENT", Options)
                s = Regex.Replace(s, "\b(n?varchar|n?char|n?text|sysname)\b(\s*\(\s*(\d+|max)\s*\))?", "$0 COLLATE NOCASE", Options)
                s = Regex.Replace(s, "\b(NON)?CLUSTERED\b", "", Options)
                ' A rowversion here is 8 random bytes, renewed by a trigger on each update, where
                ' SQL Server's values rise across the whole database, so ordering by it means
                ' nothing.
                s = Regex.Replace(s, "(""[^""]+""|\w+)\s+(rowversion|timestamp)\b(\s+NOT\s+NULL)?",
                                  Function(m)
                                      vTriggers.Append("; CREATE TRIGGER ""rv_" & vTable.Trim(""""c) & "_" & m.Groups(1).Value.Trim(""""c) & """ AFTER UPDATE ON " & vTable & " FOR EACH ROW BEGIN UPDATE " & vTable & " SET " & m.Groups(1).Value & " = randomblob(8) WHERE rowid = NEW.rowid; END")
                                      Return m.Groups(1).Value & " rowversion NOT NULL DEFAULT (randomblob(8))"
                                  End Function, Options)
            End If
            ' The moment of translation is fixed as text, so SYSDATETIME() or CURRENT_TIMESTAMP in
            ' a table's DEFAULT gives every later row the creation time, where SQL Server
            ' evaluates it at each insert.
            s = Regex.Replace(s, "\b(GETDATE|SYSDATETIME)\s*\(\s*\)|\bCURRENT_TIMESTAMP\b", "'" & DateText(DateTime.Now) & "'", Options)
            s = Regex.Replace(s, "\(\s*max\s*\)", "(2147483647)", Options)
            s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", Options)
            ' T-SQL has no TRUE or FALSE: a bare one names a column, as SQLite's [...] keeps it
            s = Regex.Replace(s, "\b(TRUE|FALSE)\b", "[$1]", Options)
            ' SQLite's LENGTH counts trailing spaces, where SQL Server's LEN leaves them out: 'ab
            ' ' gives 4 here and 2 there.
            s = Regex.Replace(s, "\bLEN\s*\(", "LENGTH(", Options)
            ' Both become the connection's last inserted rowid, so SCOPE_IDENTITY() is 0 before
            ' any insert rather than NULL, and the scope is not told apart from @@IDENTITY.
            s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", Options)
            s = Regex.Replace(s, "\bCONVERT\s*\(\s*(\w+(?:\s*\(\s*\d+\s*\))?)\s*,((?>[^()]+|\((?<d>)|\)(?<-d>))*(?(d)(?!)))\)", "CAST($2 AS $1)", Options)
            ' changes() counts only rows of the last INSERT, UPDATE or DELETE, where SQL Server's
            ' @@ROWCOUNT after a SELECT is the number of rows returned.
            s = Regex.Replace(s, "@@ROWCOUNT\b", "changes()", Options)
            s = Regex.Replace(s, "@@VERSION\b", "'Microsoft SQL Server 2019 (stand-in on SQLite)'", Options)
            s = Regex.Replace(s, "@@SERVERNAME\b", "'" & Environment.MachineName & "\" & m_Instance & "'", Options)
            s = Regex.Replace(s, "\bDB_NAME\s*\(\s*\)", "'" & m_Database & "'", Options)
            s = Regex.Replace(s, "\bTRAN\b", "TRANSACTION", Options)
            s = Regex.Replace(s, "(?<![@\w])@(\w+)", Function(m) "@" & m.Groups(1).Value.ToLowerInvariant())
            ' Only the statement's first TOP is taken and becomes a LIMIT at its very end, so a
            ' TOP inside a subquery limits the outer query instead.
            Dim vTop = Regex.Match(s, "\bTOP\s*\(?\s*(\d+|@\w+)\s*\)?", Options)
            If vTop.Success AndAlso vLimit Is Nothing Then
                vLimit = vTop.Groups(1).Value
                s = s.Remove(vTop.Index, vTop.Length)
            End If
            vResult.Append(s)
        Next
        If vLimit IsNot Nothing Then vResult.Append(" LIMIT " & vLimit)
        Return CastDates((vResult.ToString() & vTriggers.ToString()).Trim())
    End Function

    ' Dates are stored as text, at DATETIME's precision, so that what a client reads back compares equal.
    Private Shared Function DateText(pDate As DateTime) As String
        ' A date before 1753 is kept as it is, where SQL Server's DATETIME refuses it as out of
        ' range.
        If pDate.Year >= 1753 Then pDate = New SqlDateTime(pDate).Value
        Return pDate.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    Private Function RunStatement(pSql As String, pParams As Dictionary(Of String, Object), pDone As Integer) As Integer?
        Dim vWord = Regex.Match(pSql, "^\w+").Value.ToUpperInvariant()
        Dim m As Match
        Select Case vWord
            Case "USE"
                Dim vName = pSql.Substring(3).Trim().Trim(""""c)
                If DatabaseFile(vName) Is Nothing Then Throw New SqlError(911, 16, "Database '" & vName & "' does not exist. Make sure that the name is entered correctly.")
                Dim vOld = m_Database
                UseDatabase(vName)
                EnvChange(1, m_Database, vOld)
                Message(True, 5701, 0, "Changed database context to '" & m_Database & "'.")
                Done(pDone, 1, 0, 0)
                Return Nothing
            Case "SET"
                m = Regex.Match(pSql, "^SET\s+NOCOUNT\s+(ON|OFF)", Options)
                If m.Success Then m_NoCount = m.Groups(1).Value.ToUpperInvariant() = "ON"
                ' Any other SET without a variable, such as SET XACT_ABORT ON or SET ANSI_NULLS
                ' OFF, is accepted, has no effect and sends no DONE token.
                If m.Success OrElse Not pSql.Contains("@") Then Return Nothing
            Case "RETURN"
                Dim vExpression = pSql.Substring(6).Trim()
                Return If(vExpression = "", 0, Convert.ToInt32(Scalar("SELECT " & vExpression, pParams)))
            Case "BACKUP"
                Backup(pSql, pParams, pDone)
                Return Nothing
            Case "CREATE", "DROP"
                m = Regex.Match(pSql, "^(CREATE|DROP)\s+DATABASE\s+""?([\w ]+)""?\s*$", Options)
                If m.Success AndAlso m.Groups(1).Value.ToUpperInvariant() = "CREATE" Then
                    If DatabaseFile(m.Groups(2).Value) IsNot Nothing Then Throw New SqlError(1801, 16, "Database '" & m.Groups(2).Value & "' already exists. Choose a different database name.")
                    OpenDatabase(Path.Combine(m_DataFolder, m.Groups(2).Value & ".db")).Dispose()
                    Done(pDone, 1, 0, 0)
                    Return Nothing
                End If
                m = Regex.Match(pSql, "^DROP\s+PROC(EDURE)?\s+(""?[\w.]+""?)", Options)
                If m.Success Then
                    ' Dropping a procedure that does not exist succeeds silently once __procedures
                    ' exists, where SQL Server raises an error.
                    Scalar("DELETE FROM __procedures WHERE name = @name", New Dictionary(Of String, Object) From {{"name", ProcedureName(m.Groups(2).Value)}})
                    Done(pDone, 1, 0, 0)
                    Return Nothing
                End If
        End Select

        If Regex.IsMatch(pSql, "\bsys""?\.""?databases\b", Options) Then
            Execute("CREATE TEMP TABLE IF NOT EXISTS sys_databases (name nvarchar(128) COLLATE NOCASE, database_id int, create_date datetime, state int, state_desc nvarchar(60)); DELETE FROM temp.sys_databases")
            ' Only master (id 1) and the folder's databases (ids from 5, by name) are listed; SQL
            ' Server's tempdb, model and msdb are absent.
            Dim vId = 4
            For Each vName In DatabaseNames()
                vId += 1
                Scalar("INSERT INTO temp.sys_databases VALUES (@name, @id, @date, 0, 'ONLINE')", New Dictionary(Of String, Object) From {{"name", vName}, {"id", If(vName = "master", 1, vId)}, {"date", DateText(File.GetCreationTime(DatabaseFile(vName)))}})
            Next
            pSql = Regex.Replace(pSql, "(""?master""?\.)?""?sys""?\.""?databases""?", "temp.sys_databases", Options)
        End If

        Using vCommand = Command(pSql, pParams)
            If vWord = "SELECT" OrElse vWord = "WITH" OrElse vWord = "PRAGMA" OrElse vWord = "VALUES" Then
                Using vReader = vCommand.ExecuteReader()
                    Dim vCount = SendRows(vReader)
                    Done(pDone, If(m_NoCount, 1, &H11), &HC1, vCount)
                End Using
            Else
                Dim vCount = vCommand.ExecuteNonQuery()
                Dim vCurCmd = If(vWord = "INSERT", &HC3, If(vWord = "DELETE", &HC4, If(vWord = "UPDATE", &HC5, 0)))
                Done(pDone, If(vCurCmd = 0 OrElse m_NoCount, 1, &H11), vCurCmd, If(vCurCmd = 0, 0, vCount))
            End If
        End Using
        Return Nothing
    End Function

    Private Function Command(pSql As String, pParams As Dictionary(Of String, Object)) As SqliteCommand
        Dim vCommand As New SqliteCommand(pSql, Connection)
        For Each vName In Regex.Matches(pSql, "(?<![@\w])@(\w+)").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).Distinct()
            If Not pParams.ContainsKey(vName) Then Throw New SqlError(137, 15, "Must declare the scalar variable ""@" & vName & """.")
            Dim v = pParams(vName)
            If TypeOf v Is DateTime Then v = DateText(CDate(v))
            If TypeOf v Is Boolean Then v = If(CBool(v), 1L, 0L)
            ' A decimal is passed as a double, so digits beyond about 15 significant ones are
            ' lost, where SQL Server keeps the decimal exactly.
            If TypeOf v Is Decimal Then v = CDbl(v)
            If TypeOf v Is Guid OrElse TypeOf v Is TimeSpan Then v = v.ToString()
            vCommand.Parameters.Add(New SqliteParameter("@" & vName, v))
        Next
        Return vCommand
    End Function

    Private Function Scalar(pSql As String, pParams As Dictionary(Of String, Object)) As Object
        Using vCommand = Command(pSql, pParams)
            Return vCommand.ExecuteScalar()
        End Using
    End Function

    ' COLMETADATA and ROW tokens of a result set; returns the row count.
    Private Function SendRows(pReader As SqliteDataReader) As Integer
        Dim n = pReader.FieldCount
        Dim vRows As New List(Of Object())
        While pReader.Read()
            Dim vRow(n - 1) As Object
            For i = 0 To n - 1
                Try
                    vRow(i) = pReader.GetValue(i)
                Catch ex As FormatException
                    vRow(i) = DBNull.Value
                End Try
            Next
            vRows.Add(vRow)
        End While
        If n = 0 Then Return vRows.Count
        Dim vTypes(n - 1) As ColumnType
        WB(&H81)
        WUS(n)
        For i = 0 To n - 1
            vTypes(i) = WireType(pReader.GetDataTypeName(i), vRows, i)
            m_W.Write(0)
            WUS(9)
            WB(vTypes(i).m_Kind)
            Select Case vTypes(i).m_Kind
                Case &H6A
                    ' Precision is always sent as 38, whatever the column declared, where SQL
                    ' Server reports the declared precision.
                    WB(17) : WB(38) : WB(vTypes(i).m_Scale)
                Case &HE7
                    WUS(If(vTypes(i).m_Size < 0, &HFFFF, vTypes(i).m_Size * 2))
                    m_W.Write(Collation)
                Case &HA5, &HAD
                    WUS(If(vTypes(i).m_Size < 0, &HFFFF, vTypes(i).m_Size))
                Case Else
                    WB(vTypes(i).m_Size)
            End Select
            BVarChar(m_W, pReader.GetName(i))
        Next
        For Each vRow In vRows
            WB(&HD1)
            For i = 0 To n - 1
                WriteValue(vTypes(i), vRow(i))
            Next
        Next
        Return vRows.Count
    End Function

    ' The wire type from the declared column type, else from the values.
    Private Shared Function WireType(pDeclared As String, pRows As List(Of Object()), pColumn As Integer) As ColumnType
        Dim m = Regex.Match(If(pDeclared, "").ToLowerInvariant(), "^\s*(\w+)\s*(\(\s*(\w+)\s*(,\s*(\d+))?)?")
        Dim vSize = If(m.Groups(3).Value = "max" OrElse m.Groups(3).Value = "", -1, CInt(Val(m.Groups(3).Value)))
        Select Case m.Groups(1).Value
            Case "int", "integer" : Return New ColumnType(&H26, 4)
            Case "bigint" : Return New ColumnType(&H26, 8)
            Case "smallint" : Return New ColumnType(&H26, 2)
            Case "tinyint" : Return New ColumnType(&H26, 1)
            Case "bit" : Return New ColumnType(&H68, 1)
            Case "float", "real", "double" : Return New ColumnType(&H6D, 8)
            ' date and datetime2 go out as DATETIME, not with the TDS types, ranges and precisions
            ' SQL Server uses for them.
            Case "datetime", "smalldatetime", "date", "datetime2" : Return New ColumnType(&H6F, 8)
            Case "decimal", "numeric" : Return New ColumnType(&H6A, 17, CInt(Val(m.Groups(5).Value)))
            ' money and smallmoney go out as decimal with scale 4, and uniqueidentifier below as
            ' 36-character text, not as the MONEY and GUID types SQL Server sends.
            Case "money", "smallmoney" : Return New ColumnType(&H6A, 17, 4)
            Case "nvarchar", "varchar", "nchar", "char" : Return New ColumnType(&HE7, If(vSize > 4000, -1, vSize))
            Case "ntext", "text", "xml" : Return New ColumnType(&HE7, -1)
            Case "sysname" : Return New ColumnType(&HE7, 128)
            Case "uniqueidentifier" : Return New ColumnType(&HE7, 36)
            Case "varbinary", "binary", "image", "blob" : Return New ColumnType(&HA5, If(vSize > 8000, -1, vSize))
            Case "rowversion", "timestamp" : Return New ColumnType(&HAD, 8)
        End Select
        Dim vValues = pRows.Select(Function(r) r(pColumn)).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)).ToList()
        If vValues.Count = 0 Then Return New ColumnType(&H26, 4)
        If vValues.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer) Then Return New ColumnType(&H26, If(vValues.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), 4, 8))
        If vValues.All(Function(v) TypeOf v Is Boolean) Then Return New ColumnType(&H68, 1)
        If vValues.All(Function(v) TypeOf v Is DateTime) Then Return New ColumnType(&H6F, 8)
        If vValues.All(Function(v) TypeOf v Is Decimal) Then Return New ColumnType(&H6A, 17, 4)
        If vValues.All(Function(v) TypeOf v Is Double OrElse TypeOf v Is Long OrElse TypeOf v Is Integer) Then Return New ColumnType(&H6D, 8)
        If vValues.All(Function(v) TypeOf v Is Byte()) Then Return New ColumnType(&HA5, -1)
        Return New ColumnType(&HE7, If(vValues.All(Function(v) ToText(v).Length <= 4000), 4000, -1))
    End Function

    Private Shared Function ToText(pValue As Object) As String
        If TypeOf pValue Is DateTime Then Return DateText(CDate(pValue))
        If TypeOf pValue Is Boolean Then Return If(CBool(pValue), "1", "0")
        Return Convert.ToString(pValue, CultureInfo.InvariantCulture)
    End Function

    Private Sub WriteValue(pType As ColumnType, pValue As Object)
        Dim vNull = pValue Is Nothing OrElse IsDBNull(pValue)
        If vNull AndAlso pType.m_Kind < &HA0 Then WB(0) : Return
        Select Case pType.m_Kind
            Case &H26
                WB(pType.m_Size)
                Dim v = Convert.ToInt64(pValue, CultureInfo.InvariantCulture)
                Select Case pType.m_Size
                    Case 1 : WB(CInt(v))
                    Case 2 : m_W.Write(CShort(v))
                    Case 4 : m_W.Write(CInt(v))
                    Case Else : m_W.Write(v)
                End Select
            Case &H68
                WB(1)
                WB(If(Convert.ToBoolean(pValue, CultureInfo.InvariantCulture), 1, 0))
            Case &H6D
                WB(8)
                m_W.Write(Convert.ToDouble(pValue, CultureInfo.InvariantCulture))
            Case &H6F
                Dim d = New SqlDateTime(If(TypeOf pValue Is DateTime, CDate(pValue), DateTime.Parse(CStr(pValue), CultureInfo.InvariantCulture)))
                WB(8)
                m_W.Write(d.DayTicks)
                m_W.Write(d.TimeTicks)
            Case &H6A
                ' Decimal.Round rounds a half to even, so 2.00005 at scale 4 gives 20000.5, then
                ' 20000, i.e. 2.0000, where SQL Server rounds a half away from zero to 2.0001.
                Dim v = Decimal.Round(Convert.ToDecimal(pValue, CultureInfo.InvariantCulture) * CDec(Math.Pow(10, pType.m_Scale)))
                WB(17)
                WB(If(v < 0, 0, 1))
                v = Math.Abs(v)
                For k = 1 To 4
                    Dim vHigh = Decimal.Floor(v / 4294967296D)
                    m_W.Write(CUInt(v - vHigh * 4294967296D))
                    v = vHigh
                Next
            Case Else
                Dim b As Byte() = Nothing
                If Not vNull Then b = If(pType.m_Kind = &HE7, Encoding.Unicode.GetBytes(ToText(pValue)), If(TryCast(pValue, Byte()), Encoding.Unicode.GetBytes(ToText(pValue))))
                If pType.m_Size >= 0 Then
                    If b Is Nothing Then WUS(&HFFFF) Else WUS(b.Length) : m_W.Write(b)
                ElseIf b Is Nothing Then
                    m_W.Write(ULong.MaxValue)
                Else
                    m_W.Write(CULng(b.Length))
                    If b.Length > 0 Then m_W.Write(b.Length) : m_W.Write(b)
                    m_W.Write(0)
                End If
        End Select
    End Sub

    ' SQLite's constraint and name errors as SQL Server's numbers.
    Private Function MapError(pException As SqliteException) As SqlError
        Dim vText = pException.Message
        Dim m = Regex.Match(vText, "(UNIQUE|NOT NULL) constraint failed: (\w+)\.(\w+)")
        If vText.Contains("FOREIGN KEY constraint failed") OrElse vText.Contains("CHECK constraint failed") Then Return New SqlError(547, 16, "The statement conflicted with a " & If(vText.Contains("CHECK"), "CHECK", "FOREIGN KEY") & " constraint. The conflict occurred in database """ & m_Database & """.")
        ' A primary key and a unique index violation both give 2627 naming a UNIQUE KEY, where SQL
        ' Server names a PRIMARY KEY for a key and gives 2601 for a unique index.
        If m.Success AndAlso m.Groups(1).Value = "UNIQUE" Then Return New SqlError(2627, 14, "Violation of UNIQUE KEY constraint. Cannot insert duplicate key in object 'dbo." & m.Groups(2).Value & "'. (" & m.Groups(3).Value & ")")
        If m.Success Then Return New SqlError(515, 16, "Cannot insert the value NULL into column '" & m.Groups(3).Value & "', table '" & m_Database & ".dbo." & m.Groups(2).Value & "'; column does not allow nulls.")
        m = Regex.Match(vText, "no such (table|column): (\S+)")
        If m.Success Then Return New SqlError(If(m.Groups(1).Value = "table", 208, 207), 16, If(m.Groups(1).Value = "table", "Invalid object name '", "Invalid column name '") & m.Groups(2).Value & "'.")
        If vText.Contains("syntax error") Then Return New SqlError(102, 15, "Incorrect syntax: " & vText.Replace(vbCrLf, " "))
        If vText.Contains("locked") OrElse vText.Contains("busy") Then Return New SqlError(1222, 16, "Lock request time out period exceeded.")
        Return New SqlError(50000, 16, vText.Replace(vbCrLf, " "))
    End Function

    ' ---- stored procedures (kept in the table __procedures of their database) ----
    Private Shared Function ProcedureName(pName As String) As String
        Return Regex.Replace(pName.Replace("[", "").Replace("]", "").Replace("""", ""), "^dbo\.", "", RegexOptions.IgnoreCase)
    End Function

    Private Sub CreateProcedure(pSql As String)
        Dim m = Regex.Match(pSql, "^(CREATE|ALTER)\s+PROC(EDURE)?\s+(?<name>[^\s(]+)\s*(?<params>.*?)\s*\bAS\b\s*(?<body>.*)$", Options)
        If Not m.Success Then Throw New SqlError(102, 15, "Incorrect syntax near 'PROCEDURE'.")
        Dim vName = ProcedureName(m.Groups("name").Value)
        Dim vBody = Regex.Replace(m.Groups("body").Value, "^BEGIN\b(.*)\bEND\s*;?\s*$", "$1", Options)
        Execute("CREATE TABLE IF NOT EXISTS __procedures (name nvarchar(128) PRIMARY KEY COLLATE NOCASE, params text, body text)")
        Dim vParams As New Dictionary(Of String, Object) From {{"name", vName}, {"params", Regex.Replace(m.Groups("params").Value.Trim(), "^\((.*)\)$", "$1", Options)}, {"body", vBody}}
        ' ALTER of a procedure that does not exist creates it here, where SQL Server raises an
        ' error.
        If m.Groups(1).Value.ToUpperInvariant() = "CREATE" AndAlso CLng(Scalar("SELECT count(*) FROM __procedures WHERE name = @name", vParams)) > 0 Then Throw New SqlError(2714, 16, "There is already an object named '" & vName & "' in the database.")
        Scalar("INSERT OR REPLACE INTO __procedures (name, params, body) VALUES (@name, @params, @body)", vParams)
    End Sub

    ' Runs a stored procedure with the RPC's arguments (by name, else by place); returns its RETURN value (0 without one).
    Private Function RunProcedure(pName As String, pArgs As List(Of KeyValuePair(Of String, Object))) As Integer?
        Dim vRow As New List(Of Object)
        Try
            Execute("CREATE TABLE IF NOT EXISTS __procedures (name nvarchar(128) PRIMARY KEY COLLATE NOCASE, params text, body text)")
            Using vCommand = Command("SELECT params, body FROM __procedures WHERE name = @name", New Dictionary(Of String, Object) From {{"name", ProcedureName(pName)}})
                Using vReader = vCommand.ExecuteReader()
                    If vReader.Read() Then vRow.Add(vReader.GetString(0)) : vRow.Add(vReader.GetString(1))
                End Using
            End Using
            If vRow.Count = 0 Then Throw New SqlError(2812, 16, "Could not find stored procedure '" & pName & "'.")
        Catch ex As SqlError
            Message(False, ex.m_Number, ex.m_Class, ex.Message)
            Return Nothing
        End Try
        Dim vParams As New Dictionary(Of String, Object)
        Dim vPlace = 0
        For Each vDeclaration In Regex.Split(CStr(vRow(0)), ",(?![^(]*\))")
            Dim m = Regex.Match(vDeclaration, "^\s*@(\w+)\s+[\w]+(\s*\([^)]*\))?\s*(=\s*(.+?))?\s*(OUT|OUTPUT)?\s*$", Options)
            If Not m.Success Then Continue For
            Dim vName = m.Groups(1).Value.ToLowerInvariant()
            Dim vArg = pArgs.FirstOrDefault(Function(a) a.Key = vName)
            If vArg.Key Is Nothing AndAlso vPlace < pArgs.Count AndAlso pArgs(vPlace).Key = "" Then vArg = pArgs(vPlace)
            vPlace += 1
            ' A parameter with neither an argument nor a default becomes NULL, where SQL Server
            ' refuses the call with error 201.
            vParams(vName) = If(vArg.Key IsNot Nothing, vArg.Value, If(m.Groups(4).Success, Scalar(Statements("SELECT " & m.Groups(4).Value)(0), vParams), DBNull.Value))
        Next
        Dim vReturn = RunBatch(CStr(vRow(1)), vParams, &HFF)
        If m_LastError IsNot Nothing Then Return Nothing
        Return If(vReturn, 0)
    End Function

    ' BACKUP DATABASE x TO DISK = '...': a copy of the SQLite file, with SQL Server's progress messages while it runs.
    Private Sub Backup(pSql As String, pParams As Dictionary(Of String, Object), pDone As Integer)
        ' Variables (sp_executesql) may stand for the database and the file: BACKUP DATABASE @db TO DISK = @file
        pSql = Regex.Replace(pSql, "(?<![@\w])@(\w+)", Function(v) "'" & CStr(pParams(v.Groups(1).Value)).Replace("'", "''") & "'")
        Dim m = Regex.Match(pSql, "^BACKUP\s+(DATABASE|LOG)\s+[""']?([^""'\s]+)[""']?\s+TO\s+DISK\s*=\s*'((?:[^']|'')*)'(.*)$", Options)
        If Not m.Success Then Throw New SqlError(102, 15, "Incorrect syntax near 'BACKUP'.")
        Dim vName = m.Groups(2).Value
        Dim vFile = DatabaseFile(vName)
        If vFile Is Nothing Then Throw New SqlError(911, 16, "Database '" & vName & "' does not exist. Make sure that the name is entered correctly.")
        ' A path on the (Windows) server: its backslashes are this machine's separators.
        Dim vTarget = m.Groups(3).Value.Replace("''", "'").Replace("\"c, Path.DirectorySeparatorChar)
        If Not Directory.Exists(Path.GetDirectoryName(Path.GetFullPath(vTarget))) Then
            Message(False, 3201, 16, "Cannot open backup device '" & vTarget & "'. Operating system error 3(The system cannot find the path specified.).")
            Throw New SqlError(3013, 16, "BACKUP DATABASE is terminating abnormally.")
        End If
        Dim vTemporary = vTarget & ".tmp"
        File.Delete(vTemporary)
        Dim vWatch = Stopwatch.StartNew()
        Using vSource = OpenDatabase(vFile), vCommand As New SqliteCommand("VACUUM INTO @file", vSource)
            vCommand.Parameters.Add(New SqliteParameter("@file", vTemporary))
            vCommand.ExecuteNonQuery()
        End Using
        Dim vStats = Regex.Match(m.Groups(4).Value, "\bSTATS\s*=\s*(\d+)", Options)
        Dim vStep = If(vStats.Success, Math.Max(1, CInt(vStats.Groups(1).Value)), 10)
        For vPercent = vStep To 100 Step vStep
            ' The copy is already complete here; the percent messages only follow a fixed pause of
            ' m_BackupStepMs per step, not real progress.
            Thread.Sleep(m_BackupStepMs)
            If Cancelled() Then
                File.Delete(vTemporary)
                Throw New OperationCanceledException()
            End If
            Message(True, 3211, 0, vPercent & " percent processed.")
            Flush(False)
        Next
        File.Delete(vTarget)
        File.Move(vTemporary, vTarget)
        Dim vPages = New FileInfo(vTarget).Length \ 8192 + 1
        Dim vSeconds = Math.Max(0.001, vWatch.Elapsed.TotalSeconds)
        Message(True, 4035, 0, "Processed " & vPages & " pages for database '" & vName & "', file '" & vName & "' on file 1.")
        Message(True, 3014, 0, String.Format(CultureInfo.InvariantCulture, "BACKUP DATABASE successfully processed {0} pages in {1:0.000} seconds ({2:0.000} MB/sec).", vPages, vSeconds, vPages * 8192 / 1048576.0 / vSeconds))
        Done(pDone, 1, 0, 0)
    End Sub
End Class
