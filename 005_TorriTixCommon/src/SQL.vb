''' <summary>
''' Builds SQL Server statement text by plain string concatenation. It has keyword helpers, date and
''' time literal formatters, and builders that assemble SELECT, UPDATE, DELETE and INSERT statements
''' and WHERE, AND, OR and LIKE clauses. Values are inserted as given, except where a builder is
''' told the value is a string, in which case apostrophes are doubled and the value is quoted. The
''' clause builders return fragments with leading spaces, meant to be appended after BuildSelect,
''' BuildUpdate or BuildDelete. SqlSelectFilter, a separate class, scans SQL text for data-changing
''' statements and reports the first match.
''' </summary>
Public Class SQL

    Public Shared Function fWILDCARD()
        Return "%"
    End Function

    Public Shared Function fSELECTCOUNTSTAR() As String
        Return "SELECT COUNT(*) "
    End Function

    Public Shared Function fUNION() As String
        Return "UNION "
    End Function

    Public Shared Function fSELECT() As String
        Return "SELECT "
    End Function

    Public Shared Function fDISTINCT() As String
        Return " DISTINCT "
    End Function

    Public Shared Function DOT() As String
        Return "."
    End Function

    Public Shared Function COMMA() As String
        Return ", "
    End Function

    Public Shared Function APOSTROPHE() As String
        Return "'"
    End Function

    Public Shared Function fSTAR() As String
        Return " * "
    End Function

    Public Shared Function JOIN() As String
        Return " JOIN "
    End Function

    Public Shared Function fIN() As String
        Return " IN "
    End Function

    Public Shared Function fAS() As String
        Return " AS "
    End Function

    Public Shared Function fINNERJOIN() As String
        Return " INNER JOIN "
    End Function

    Public Shared Function fLEFTJOIN() As String
        Return " LEFT JOIN "
    End Function

    Public Shared Function fLEFTOUTERJOIN() As String
        Return " LEFT OUTER JOIN "
    End Function

    Public Shared Function JoinON() As String
        Return " ON "
    End Function

    Public Shared Function fFROM() As String
        Return " FROM "
    End Function

    Public Shared Function fWHERE() As String
        Return " WHERE "
    End Function

    Public Shared Function fAND() As String
        Return " AND "
    End Function

    Public Shared Function f_OR() As String
        Return " Or "
    End Function

    Public Shared Function fLIKE() As String
        Return " LIKE "
    End Function

    Public Shared Function fEQUALS() As String
        Return " = "
    End Function

    Public Shared Function fGREATERTHAN()
        Return " > "
    End Function

    Public Shared Function fEQUALORGREATERTHAN()
        Return " >= "
    End Function

    Public Shared Function fNOT() As String
        Return " NOT "
    End Function

    Public Shared Function fLESSTHAN()
        Return " < "
    End Function

    Public Shared Function fOPENPARENTHESIS()
        Return " ( "
    End Function

    Public Shared Function fCLOSEPARENTHESIS()
        Return " ) "
    End Function

    Public Shared Function fTOP(ByVal pNumber As Integer) As String
        Return "TOP(" & pNumber.ToString & ") "
    End Function

    Public Shared Function fBETWEEN() As String
        Return " BETWEEN "
    End Function

    Public Shared Function fDELETE() As String
        Return " DELETE "
    End Function

    Public Shared Function fISNULL() As String
        Return " IS NULL "
    End Function

    Public Shared Function fISNOTNULL() As String
        Return " IS NOT NULL "
    End Function

    Public Shared Function fORDERBY() As String
        Return " ORDER BY "
    End Function

    'ColumnName should be of Type DateTime in SQL database, it converts to "yyyy/MM/dd"
    Public Shared Function fGETDATEPARTOFDATE(ByVal pColumnName As String) As String
        ' Casts year, month and day to text and back to DATETIME, so the time of day is dropped.
        ' Month and day are not zero-padded, for example "2024/3/5", so the outer CAST depends on
        ' the server parsing that form.
        Return "CAST(CAST(YEAR(" & pColumnName & ") AS VARCHAR(4)) + '/' +" &
                    "CAST(MONTH(" & pColumnName & ") AS VARCHAR(2)) + '/' +" &
                    "CAST(DAY(" & pColumnName & ") AS VARCHAR(2)) AS DATETIME)"
    End Function


    Public Shared Function fUPDATE() As String
        Return "UPDATE "
    End Function

    Public Shared Function fSET() As String
        Return " SET "
    End Function

    Public Shared Function fINSERT_INTO() As String
        Return "INSERT INTO "
    End Function

    Public Shared Function fVALUES() As String
        Return " VALUES "
    End Function

    Public Shared Function fUFN_BILLTOTAL(ByVal pID As String, ByVal pIncVAT As String)
        Return " (dbo.ufn_BillTotal(" & pID & ", " & pIncVAT & "))"
    End Function

    Public Shared Function fUFN_BILLISNOTPAID(ByVal pID As String)
        Return " (dbo.ufn_BillIsPaid(" & pID & ") = 0) "
    End Function

    Public Shared Function fUFN_JOURNALIDFORBILLSUB(ByVal pID As String)
        Return " (dbo.ufn_JournalIDForBillSubID(" & pID & ")) "
    End Function

    Public Shared Function fUFN_SALEIDFORBILLSUB(ByVal pID As String)
        Return " (dbo.ufn_SaleIDForBillSubID(" & pID & ")) "
    End Function

    ''' <summary>
    ''' In .NET custom formats "/" is the current culture's date separator, so the literal's
    ''' separators follow that culture.
    ''' </summary>
    Public Shared Function fD(ByVal vDate As Date) As String
        Return "'" & Format(vDate, "MM/dd/yyyy") & "'"
    End Function

    ''' <summary>
    ''' Adds days before formatting, so a negative count moves the date backwards. Month-end
    ''' rollover is handled by DateAdd.
    ''' </summary>
    Public Shared Function fDateAddDays(ByVal vDate As Date, ByVal vNumberOfDays As Integer) As String
        Dim ExtendedDate As DateTime
        ExtendedDate = DateAdd(DateInterval.Day, vNumberOfDays, vDate)
        Return "'" & Format(ExtendedDate, "MM/dd/yyyy") & "'"
    End Function

    Public Shared Function fT(ByVal vTime As Date) As String
        Return "'" & Format(vTime, "HH:mm:ss") & "'"
    End Function

    Public Shared Function fDateAndTime(ByVal vDate As Date) As String
        Dim lDatePart As String = Format(vDate, "MM/dd/yyyy")
        Dim lTimePart As String = Format(vDate, "HH:mm:ss")
        Return "'" & lDatePart & " " & lTimePart & "'"
    End Function

    Public Shared Function fTimeColumn(ByVal vColumn As String) As String
        'Correct data type is nvarchar(8) and style is 114 (for only milliseconds convert to string).
        Return "CONVERT(nvarchar(8)," & vColumn & ",114)"
    End Function

    ''' <summary>
    ''' values(0) and values(1) are concatenated as given, so callers quote them. Between needs two
    ''' values. Any operator other than the four handled here returns an empty string.
    ''' </summary>
    Public Shared Function fCompareSQL(ByVal compareValue As DevTypes.ComparativeOperators, ByVal columName As String, ByVal values As Object()) As String
        Dim rtnString As String = ""
        Select Case compareValue
            Case DevTypes.ComparativeOperators.GreaterThan
                rtnString = columName & fGREATERTHAN() & values(0)
            Case DevTypes.ComparativeOperators.LessThan
                rtnString = columName & fLESSTHAN() & values(0)
            Case DevTypes.ComparativeOperators.EqualTo
                rtnString = columName & fEQUALS() & values(0)
            Case DevTypes.ComparativeOperators.Between
                rtnString = columName & fBETWEEN() & values(0) & fAND() & values(1)
        End Select

        Return rtnString
    End Function

    ''' <summary>
    ''' Builds a query that fetches the record next to id in the direction given. Direction -1
    ''' searches downward, and any other value adds itself to id and searches upward. Example:
    ''' tbl_Sale, -1, 10, "A" gives "SELECT TOP 1 * FROM tbl_Sale WHERE col_ID &lt;= 9 AND
    ''' col_SalePrefix='A'  ORDER BY col_ID DESC".
    ''' </summary>
    Public Shared Function MoveOneRecordSql(ByVal tbl As String, ByVal direction As Integer, ByVal id As Integer, ByVal Optional pPrefix As String = "EVERTON") As String

        Dim sSQL As String = ""
        Dim Constraint As String = ""
        Dim ColName As String = ""

        ' The default prefix skips the prefix constraint entirely.
        If pPrefix = "EVERTON" Then GoTo Then_

        If tbl = "tbl_Journal" Then
            ColName = "col_JournalPrefix"

        ElseIf tbl = "tbl_Sale" Then
            ColName = "col_SalePrefix"

        End If

        ' The prefix filter applies only to the two tables named above. An empty prefix matches
        ' rows whose prefix column is NULL.
        If Not ColName = "" Then
            Constraint = " AND " & ColName & "='" & EscapeApostrophes(pPrefix) & "' "
            If pPrefix.Length = 0 Then Constraint = " AND " & ColName & " IS NULL "
        End If

Then_:
        If direction = -1 Then
            ' With id 0, moving back returns the highest id.
            If id = 0 Then
                sSQL = " WHERE 1=1 " & Constraint & " ORDER BY col_ID DESC"
            Else
                id += direction
                sSQL = " WHERE col_ID <= " & id & Constraint & " ORDER BY col_ID DESC"
            End If

        Else
            'direction = 1
            If id = 0 Then Return ""
            id += direction
            sSQL = " WHERE col_ID >= " & id & Constraint & " ORDER BY col_ID"

        End If

        Return "SELECT TOP 1 * FROM " & tbl & sSQL
    End Function


    Public Shared Function BuildSelect(ByVal pFromTable As String) As String
        Return fSELECT() & fSTAR() & fFROM() & pFromTable
    End Function

    ''' <summary>
    ''' Columns are joined with ", ". When none are passed it falls back to "*", so this matches the
    ''' one-argument overload.
    ''' </summary>
    Public Shared Function BuildSelect(ByVal pFromTable As String, ParamArray pColumns() As String) As String
        Dim sqlSelect As New System.Text.StringBuilder(128)
        sqlSelect.Append(fSELECT())
        If pColumns IsNot Nothing AndAlso pColumns.Length > 0 Then
            Dim sb As New System.Text.StringBuilder(128)
            Dim columnStr As String
            For Each columnStr In pColumns
                If sb.Length > 0 Then
                    sb.Append(COMMA())
                End If
                sb.Append(columnStr)
            Next
            sqlSelect.Append(sb.ToString())
        Else
            sqlSelect.Append(fSTAR())
        End If

        sqlSelect.Append(fFROM())
        sqlSelect.Append(pFromTable)
        Return sqlSelect.ToString()
    End Function

    ''' <summary>
    ''' pValues must have at least as many items as pColumns, or an index exception is raised.
    ''' Values are inserted unquoted. pWhere is appended directly, so it needs its own leading
    ''' space, as BuildWhere gives.
    ''' </summary>
    Public Shared Function BuildUpdate(pTableName As String, pColumns As String(), pValues As String(), pWhere As String) As String
      Dim sbSqlUpdate As New System.Text.StringBuilder(128)
      sbSqlUpdate.Append(fUPDATE())
      sbSqlUpdate.Append(pTableName)
      sbSqlUpdate.Append(fSET())
      Dim sb As New System.Text.StringBuilder(128)
      Dim i As Integer
      For i = 0 To pColumns.Length - 1
        If sb.Length > 0 Then
          sb.Append(COMMA())
        End If
        sb.Append(pColumns(i))
        sb.Append(fEQUALS())
        sb.Append(pValues(i))
      Next
      sbSqlUpdate.Append(sb)
      sbSqlUpdate.Append(pWhere)

      Return sbSqlUpdate.ToString()
    End Function

    ''' <summary>
    ''' pWhere must carry its own leading " WHERE ", or every row in the table is targeted.
    ''' </summary>
    Public Shared Function BuildDelete(ByVal pTableName As String, ByVal pWhere As String) As String
      Return fDELETE() & fFROM() & pTableName & pWhere
    End Function

    ''' <summary>
    ''' Each list is wrapped in parentheses only when it has items. With no columns the statement
    ''' relies on table column order, for example "INSERT INTO t VALUES (1, 'a')".
    ''' </summary>
    Public Shared Function BuildInsert(ByVal pTableName As String, ByVal pColumns As String(), ByVal pValues As String()) As String
      Dim sqlInsert As New System.Text.StringBuilder()
      Dim columnsStr As System.Text.StringBuilder

      sqlInsert.Append(fINSERT_INTO())
      sqlInsert.Append(pTableName)
      columnsStr = New System.Text.StringBuilder()
      Dim columnStr As String
      For Each columnStr In pColumns
        If columnsStr.Length = 0 Then
          columnsStr.Append(" (")
        Else
          columnsStr.Append(COMMA())
        End If

        columnsStr.Append(columnStr)
      Next
      If columnsStr.Length > 0 Then
        columnsStr.Append(") ")
      End If

      Dim sbValues As New System.Text.StringBuilder()
      Dim columnValue As String
      For Each columnValue In pValues
        If sbValues.Length = 0 Then
          sbValues.Append(fVALUES() & "(")
        Else
          sbValues.Append(COMMA())
        End If

        sbValues.Append(columnValue)
      Next
      If sbValues.Length > 0 Then
        sbValues.Append(")")
      End If

      sqlInsert.Append(columnsStr.ToString())
      sqlInsert.Append(sbValues.ToString())

      Return sqlInsert.ToString()
    End Function

    ''' <summary>
    ''' Example: BuildWhere("col_ID", Between, "1", "5") gives " WHERE col_ID BETWEEN 1 AND 5". With
    ''' pIsStringValue the values are quoted and have their apostrophes doubled.
    ''' </summary>
    Public Shared Function BuildWhere(pColumn As String, pOperator As DevTypes.ComparativeOperators, pValue As String,
                                      Optional pValue2 As String = Nothing,
                                      Optional pIsStringValue As Boolean = False) As String
      Return BuildWhereOrAnd(fWHERE(), pColumn, pOperator, pValue, pValue2, pIsStringValue)
    End Function

    Public Shared Function BuildOr(pColumn As String, pOperator As DevTypes.ComparativeOperators, pValue As String,
                                   Optional pValue2 As String = Nothing,
                                   Optional pIsStringValue As Boolean = False) As String
      Return BuildWhereOrAnd(" OR ", pColumn, pOperator, pValue, pValue2, pIsStringValue)
    End Function

    Public Shared Function BuildAnd(pColumn As String, pOperator As DevTypes.ComparativeOperators, pValue As String,
                                    Optional pValue2 As String = Nothing,
                                    Optional pIsStringValue As Boolean = False) As String
      Return BuildWhereOrAnd(" AND ", pColumn, pOperator, pValue, pValue2, pIsStringValue)
    End Function

    ''' <summary>
    ''' pValue2 is added only when given, and only the Between case reads it. It is ignored for the
    ''' other operators.
    ''' </summary>
    Private Shared Function BuildWhereOrAnd(pWhereOrAnd As String, pColumn As String, pOperator As DevTypes.ComparativeOperators, pValue As String,
                                           Optional pValue2 As String = Nothing,
                                           Optional pIsStringValue As Boolean = False) As String
      Dim sqlWhere As New System.Text.StringBuilder(128)
      sqlWhere.Append(pWhereOrAnd)

      Dim valuesToCompare As New List(Of Object)
      If pIsStringValue Then
        valuesToCompare.Add(APOSTROPHE() & EscapeApostrophes(pValue) & APOSTROPHE())
      Else
        valuesToCompare.Add(pValue)
      End If
      If pValue2 IsNot Nothing Then
        If pIsStringValue Then
          valuesToCompare.Add(APOSTROPHE() & EscapeApostrophes(pValue2) & APOSTROPHE())
        Else
          valuesToCompare.Add(pValue2)
        End If
      End If

      sqlWhere.Append(fCompareSQL(pOperator, pColumn, valuesToCompare.ToArray()))
      Return sqlWhere.ToString()
    End Function

    Public Shared Function BuildAndWithLikeOperator(pColumn As String, pValue As String,
                                                    Optional pAddWildcards As Boolean = True) As String
      Return BuildWhereOrAndWithLikeOperator(" AND ", pColumn, pValue, pAddWildcards)
    End Function

    Public Shared Function BuildOrWithLikeOperator(pColumn As String, pValue As String,
                                                    Optional pAddWildcards As Boolean = True) As String
      Return BuildWhereOrAndWithLikeOperator(" OR ", pColumn, pValue, pAddWildcards)
    End Function

    Public Shared Function BuildWhereWithLikeOperator(pColumn As String, pValue As String,
                                Optional pAddWildcards As Boolean = True) As String
      Return BuildWhereOrAndWithLikeOperator(" WHERE ", pColumn, pValue, pAddWildcards)
    End Function
    ''' <summary>
    ''' With wildcards on, any existing % is removed before wrapping, so "ab%c" becomes '%abc%'.
    ''' With wildcards off, the value is quoted as is, and wildcards the caller added are kept.
    ''' </summary>
    Private Shared Function BuildWhereOrAndWithLikeOperator(pWhereOrAnd As String, pColumn As String, pValue As String, _
                                Optional pAddWildcards As Boolean = True) As String
      If pAddWildcards Then
        If pValue.Contains("%") Then
          pValue = pValue.Replace("%", String.Empty)
        End If
        pValue = fWILDCARD() & pValue & fWILDCARD()
      End If
      ' Apostrophes are escaped after the wildcards are added, so the whole pattern stays inside a
      ' single literal.
      pValue = APOSTROPHE() & EscapeApostrophes(pValue) & APOSTROPHE()
      Dim sb As New System.Text.StringBuilder(16)
      sb.Append(pWhereOrAnd)
      sb.Append(pColumn)
      sb.Append(fLIKE())
      sb.Append(pValue)
      Return sb.ToString()
    End Function

    ''' <summary>
    ''' Doubles each apostrophe, so O'Neil becomes O''Neil inside a literal. Nothing is returned
    ''' unchanged.
    ''' </summary>
    Private Shared Function EscapeApostrophes(pValue As String) As String
      If pValue Is Nothing Then Return pValue
      Return pValue.Replace(APOSTROPHE(), APOSTROPHE() & APOSTROPHE())
    End Function
End Class

''' <summary>
''' Checks SQL text for UPDATE..SET, INSERT INTO..VALUES, DELETE FROM, ALTER and EXEC sp/xp
''' patterns. IsOk and BadPattern are set once, in the constructor.
''' </summary>
Public NotInheritable Class SqlSelectFilter

  ''' <summary>
  ''' Without SQL to test, the filter starts as not OK, so callers must use the other constructor to
  ''' get a passing result.
  ''' </summary>
  Public Sub New()
    Me.m_IsOk = False
    Me.m_BadPattern = String.Empty
  End Sub
  Public Sub New(pSql As String)
    'Returns String.Empty if test succeeds. Otherwise returns the offending string.
    Me.New()
    Dim sPattern As String
    Dim rx As System.Text.RegularExpressions.Regex
    Dim m As System.Text.RegularExpressions.Match
    sPattern = "(UPDATE\s[\w]+\sSET\s[\w\,\'\=]+)|(INSERT\sINTO\s[\d\w]+[\s\w\d\)\(\,]*\sVALUES\s\([\d\w\'\,\)]+)|(DELETE\sFROM\s[\d\w\'\=]+)|(ALTER(\s|\+)\w+)|(EXEC(\s|\+)+(s|x)p\w+)"
    ' IgnoreCase lets lowercase keywords match too. IgnorePatternWhitespace has no effect on this
    ' pattern, because it spells all whitespace as \s.
    rx = New System.Text.RegularExpressions.Regex(sPattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase Or _
                                                  System.Text.RegularExpressions.RegexOptions.Multiline Or _
                                                  System.Text.RegularExpressions.RegexOptions.IgnorePatternWhitespace Or _
                                                  System.Text.RegularExpressions.RegexOptions.CultureInvariant)
    m = rx.Match(pSql)
    If m.Success Then
      Me.m_IsOk = False
      ' Only the first match is kept, even when the text contains several matching statements.
      Me.m_BadPattern = m.ToString()
    Else
      Me.m_IsOk = True
    End If
  End Sub

  Private m_BadPattern As String
  Public ReadOnly Property BadPattern() As String
    Get
      Return m_BadPattern
    End Get
  End Property

  Private m_IsOk As Boolean
  Public ReadOnly Property IsOk() As Boolean
    Get
      Return m_IsOk
    End Get
  End Property
End Class
