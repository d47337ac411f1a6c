' Checks single column values of a DataRow against rules that callers register per column name:
' not null, unique, numeric, integer, date, text length, minimum, maximum and pattern. Each
' registration appends a ValidateRule to that column's list in m_Cols. Before calling Validate,
' the caller sets CurrentRow, CurrentCol and CurrentValue; Validate then runs CheckRule on that
' column's rules in order and stops at the first rule that fails. A failure is reported either
' into a ValueUpdatedEventArgs or as a column error on the row, and uniqueness is decided by
' whoever handles the CheckUnique event. ValidateRow repeats this for every column of a row, and
' shared helpers cover dirty checks, existence queries, day and month checks, and rolling column
' errors up into the row error.
Imports TorriTix.Common.Dal
Imports pvUserSetting
Imports CommonRes
Imports System.Resources

Public Class CommonValidate

#Region "   Declarations"
    ''' <summary>
    ''' Raised by CheckRule only for a Unique rule whose value is neither Nothing nor DBNull. The
    ''' handler receives the value, row and column name, sets ReturnValue so that Convert.ToBoolean
    ''' gives True when a duplicate exists, and may set ErrorText, which becomes the message when
    ''' the rule uses a custom error message.
    ''' </summary>
    Public Event CheckUnique(ByVal sender As Object, ByVal e As ValueUpdatedEventArgs)
    ''' <summary>
    ''' Maps each column name to an ArrayList of ValidateRule objects in the order they were
    ''' registered. Keys of a Visual Basic Collection compare without regard to case.
    ''' </summary>
    Dim m_Cols As New Collection
    Dim m_Rules As ArrayList
    Dim m_NotNullCols As New ArrayList
    Dim m_ErrorMsg As New ArrayList
    ''' <summary>
    ''' m_Row, m_Col and m_ColValue hold the row, column and value that the next Validate call
    ''' checks, so all three must be set first.
    ''' </summary>
    Dim m_Row As DataRow
    Dim m_Col As String
    Dim m_ColValue As Object
    Dim m_Rule As ValidateRule
#End Region

    ''' <summary>
    ''' RemoveRule has branches only for NotNull, Unique, CharLength, MinValue and MaxValue, so
    ''' passing any other member removes nothing.
    ''' </summary>
    Public Enum RuleType
        NotNull
        Unique
        IsDate
        IsNumeric
        CharLength
        MinValue
        MaxValue
        MinDate
        MaxDate
    End Enum

    ''' <summary>
    ''' CheckRule reads these as follows: SmallerThan requires the length to be below the limit,
    ''' BiggerThan requires it to be above, and Exact (or any other value) requires equality.
    ''' </summary>
    Public Enum CharLength
        Exact = 1
        BiggerThan = 2
        SmallerThan = 3
    End Enum


  ''' <summary>
    ''' This Enumerator is an extempt to set all the static ResourceStrings used in this class into One LocationsList.
    ''' When you add additional strings. Follow the current Standards
    ''' Namely the Enumator value should be named <like the key used in ResourceFiles>
    ''' these should be the only values loaded
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum ResourceStringKeys
        ''' <summary>
        ''' The Value entered is required. Make sure you enter a valid value
        ''' </summary>
        ValueRequired
        ''' <summary>
        ''' The Text is too long (blank spaces are also counted). Please rephrase and enter a text that is shorter than 20 letters
        ''' </summary>
        ValueTooLong
    End Enum

    ''' <summary>
    ''' Use this method when you need to get a Message from ResourceFiles.
    ''' Use this so that you are sure you are getting the correct String from the Enumerator
    ''' Do not change the location retrieved if you create a new Project. Instead update the Values in the ResourceFiles
    ''' </summary>
    ''' <param name="pKey">Enumerator Value for the Entry required from the ResourceFiles</param>
    ''' <returns>The relevant Value for the given key</returns>
    ''' <remarks>This method can become obsolite in next maintained versions, when all relevant Resources will be loaded from a Database</remarks>
    Public Function GetResourceStringKey(ByVal pKey As ResourceStringKeys) As String
        ' Every branch, including the fallback, returns the enum member's own name, which is the
        ' resource key. For a value that is not defined in the enum, Enum.GetName returns Nothing.
        Select Case pKey
            Case ResourceStringKeys.ValueRequired
                ''' <summary>
                ''' The Value entered is required. Make sure you enter a valid value
                ''' </summary>
                Return [Enum].GetName(GetType(ResourceStringKeys), ResourceStringKeys.ValueRequired)
            Case ResourceStringKeys.ValueTooLong
                ''' <summary>
                ''' The Text is too long (blank spaces are also counted). Please rephrase and enter a text that is shorter than 20 letters
                ''' </summary>
                Return [Enum].GetName(GetType(ResourceStringKeys), ResourceStringKeys.ValueTooLong)
        End Select
        Return [Enum].GetName(GetType(ResourceStringKeys), pKey)
    End Function


#Region "   Menathods and Properties"
    Public Sub AddNotNullCol(ByVal colName As String, ByVal errorString As String)
        Dim aRule As ValidateRule

        ' errorString is a resource key, and Validate resolves it through LanguageLib.GetText
        ' because this rule is not marked as using a custom message.
        aRule = AddRule(colName, errorString, False, False)
        aRule.NotNull = True
    End Sub

    Public Sub AddNotNullCol(ByVal pColumnName As String, ByVal pErrorsResKey As ErrorsResKeys)
        ' The enum member's name serves as the resource key.
        AddNotNullCol(pColumnName, pErrorsResKey.ToString())
    End Sub

    Public Sub AddUniqueCol(ByVal pColumnName As String, ByVal pIsUsingCustomErrorMessage As Boolean)
        Dim aRule As ValidateRule
        ' The message is left as Nothing. When pIsUsingCustomErrorMessage is True, CheckRule
        ' overwrites ErrMsg with the ErrorText set by the CheckUnique handler, and Validate shows
        ' that text as is.
        aRule = AddRule(pColumnName, Nothing, pIsUsingCustomErrorMessage, False)
        aRule.Unique = True
    End Sub

    Public Sub AddUniqueCol(ByVal colName As String, ByVal errorString As String)
        Dim aRule As ValidateRule
        aRule = AddRule(colName, errorString, False, False)
        aRule.Unique = True
    End Sub

    Public Sub AddUniqueCol(ByVal pColumnName As String, ByVal pErrorsResKey As ErrorsResKeys)
        AddUniqueCol(pColumnName, pErrorsResKey.ToString())
    End Sub

    Private Function GetList(ByVal colName As String) As ArrayList
        Dim colist As ArrayList
        ' Looking up a column that has no list creates an empty one as a side effect, even from
        ' RemoveRule. Validate treats an empty list the same as an unknown column and returns
        ' True.
        If m_Cols.Contains(colName) Then
            colist = CType(m_Cols.Item(colName), ArrayList)
        Else
            colist = New ArrayList
            m_Cols.Add(colist, colName)
        End If
        Return colist
    End Function

    Public Sub AddNotNullCol(ByVal colNames As String(), ByVal errMsg As String())
        Dim i As Integer
        Dim vList As ArrayList
        Dim vRule As ValidateRule

        ' Names and messages are paired by index. A name with no message at the same index still
        ' gets its list created, but no rule is added to it.
        If colNames.Length <= 0 Then Exit Sub
        For i = 0 To colNames.Length - 1
            vList = GetList(colNames(i))
            vRule = New ValidateRule
            vRule.NotNull = True
            If i <= errMsg.Length - 1 Then
                vRule.ErrMsg = errMsg(i)
                vList.Add(vRule)
            End If
        Next
    End Sub

    ''' <summary>
    ''' This Property defines the Max Length of a Column
    ''' </summary>
    ''' <value>int</value>
    ''' <remarks>
    ''' When you <b>Set</b>, you just need to specify the Integer value in this metod with an Errormessage<br></br>
    ''' </remarks>
    Default Public WriteOnly Property StringLength(ByVal colName As String, _
    ByVal errMsg As String, Optional ByVal lengthType As CharLength = CharLength.SmallerThan) As Integer
        Set(ByVal Value As Integer)
            Dim vRule As ValidateRule

            ' Because the property is the default one, validator(colName, msg) = 20 adds a length
            ' rule. CheckRule treats a CharLength(SmallerThan) value other than -1 as the sign
            ' that a length rule exists.
            vRule = AddRule(colName, errMsg, False)
            vRule.CharLength(lengthType) = Value
        End Set
    End Property

    ''' <summary>
    ''' Receives the column errors written by Validate and is handed to CheckUnique handlers through
    ''' the event arguments.
    ''' </summary>
    Public Property CurrentRow() As DataRow
        Get
            Return m_Row
        End Get
        Set(ByVal Value As DataRow)
            m_Row = Value
        End Set
    End Property
    ''' <summary>
    ''' Selects which rule list Validate runs, and is passed as the column name to CheckUnique
    ''' handlers.
    ''' </summary>
    Public Property CurrentCol() As String
        Get
            Return m_Col
        End Get
        Set(ByVal Value As String)
            m_Col = Value
        End Set
    End Property
    Public Property CurrentValue() As Object
        Get
            Return m_ColValue
        End Get
        Set(ByVal Value As Object)
            m_ColValue = Value
        End Set
    End Property

    Public WriteOnly Property MinValue(ByVal colName As String, _
    ByVal errMsg As String, Optional ByVal includeValueInRange As Boolean = True) As String
        Set(ByVal value As String)
            Dim vRule As ValidateRule
            ' Passing True copies the IsDate, IsNumeric and IsInteger flags from the column's
            ' existing rules, so CheckRule knows how to compare the bound. The type rule must
            ' therefore be registered before the minimum. Example: after IsNumber("Price", k),
            ' setting MinValue("Price", k2) = "0" yields a numeric rule, and a value of -5 then
            ' fails.
            vRule = AddRule(colName, errMsg, False, True)
            vRule.MinValue(True) = value
            vRule.IncludeMinValueInRange = includeValueInRange
        End Set
    End Property

    Public WriteOnly Property MaxValue(ByVal colName As String, _
    ByVal errMsg As String, Optional ByVal includeValueInRange As Boolean = True) As String
        Set(ByVal value As String)
            Dim vRule As ValidateRule
            vRule = AddRule(colName, errMsg, False, True)
            ' Same flag copying as MinValue. With the default inclusive range, a value equal to
            ' the bound passes.
            vRule.MaxValue(True) = value
            vRule.IncludeMaxValueInRange = includeValueInRange
        End Set
    End Property

    Public Sub IsDate(ByVal colName As String, ByVal errMsg As String)
        Dim vRule As ValidateRule
        vRule = AddRule(colName, errMsg, False)
        ' DBNull and Nothing pass this check. Any other value is converted with CStr and must
        ' parse with DateTime.TryParse using the current culture.
        vRule.IsDate = True
    End Sub

    Public Sub RemoveRule(ByVal pColumnName As String, ByVal pType As RuleType)
        Dim vList = GetList(pColumnName)
        Dim indicesToRemove As ArrayList

        ' Matching indices are collected first and then removed from the highest index down, so
        ' each removal does not shift positions that are still waiting to be removed.
        indicesToRemove = New ArrayList
        For i As Integer = 0 To vList.Count - 1
            If pType = RuleType.NotNull And CType(vList(i), ValidateRule).NotNull Then
                indicesToRemove.Add(i)
            ElseIf pType = RuleType.Unique And CType(vList(i), ValidateRule).Unique Then
                indicesToRemove.Add(i)
            ElseIf pType = RuleType.CharLength And CType(vList(i), ValidateRule).CharLength(CharLength.SmallerThan) <> -1 Then
                indicesToRemove.Add(i)
            ElseIf pType = RuleType.MinValue And Not String.IsNullOrEmpty(CType(vList(i), ValidateRule).MinValue(True).ToString) Then
                indicesToRemove.Add(i)
            ElseIf pType = RuleType.MaxValue And Not String.IsNullOrEmpty(CType(vList(i), ValidateRule).MaxValue(True).ToString) Then
                indicesToRemove.Add(i)
            End If
        Next
        For i As Integer = indicesToRemove.Count - 1 To 0 Step -1
            vList.RemoveAt(CInt(indicesToRemove(i)))
        Next
    End Sub

    Private Function AddRule(ByVal colName As String, _
           ByVal errMsg As String, ByVal pIsUsingCustomErrorMessage As Boolean, Optional ByVal vSetType As Boolean = False) As ValidateRule
        Dim index As Integer
        ' Each call appends a new rule and never merges it with an existing one. If a column has
        ' two rules of the same kind, Validate runs both.
        Dim aValidateRule As New ValidateRule
        Dim vList = GetList(colName)
        If vSetType AndAlso vList.Count > 0 Then
            For index = 0 To vList.Count - 1
                ' A flag set on any earlier rule is carried over. Within one earlier rule, IsDate
                ' is checked before IsNumeric, and IsNumeric before IsInteger.
                If CType(vList(index), ValidateRule).IsDate Then
                    aValidateRule.IsDate = True
                ElseIf CType(vList(index), ValidateRule).IsNumeric Then
                    aValidateRule.IsNumeric = True
                ElseIf CType(vList(index), ValidateRule).IsInteger Then
                    aValidateRule.IsInteger = True
                End If
            Next
        End If
        aValidateRule.ErrMsg = errMsg
        aValidateRule.IsUsingCustomErrorMessage = pIsUsingCustomErrorMessage
        vList.Add(aValidateRule)
        Return aValidateRule
    End Function

    Public WriteOnly Property Pattern(ByVal colName As String, _
    ByVal errMsg As String) As String
        Set(ByVal value As String)
            Dim vRule As ValidateRule
            vRule = AddRule(colName, errMsg, False)
            ' CheckRule tests this with Regex.IsMatch, which succeeds on a match anywhere in the
            ' text unless the pattern is anchored, for example ^[0-9]+$.
            vRule.Pattern = value
        End Set
    End Property

    Public Sub IsNumber(ByVal colName As String, ByVal errMsg As String)
        Dim vRule As ValidateRule
        vRule = AddRule(colName, errMsg, False)
        ' CheckRule uses Visual Basic IsNumeric for this flag, so DBNull and empty strings pass.
        vRule.IsNumeric = True
    End Sub

    Public Sub IsInteger(ByVal pColumnName As String, ByVal pErrorsResKeys As ErrorsResKeys)
        ' The enum member's name serves as the resource key.
        IsInteger(pColumnName, pErrorsResKeys.ToString())
    End Sub
    ''' <summary>
    ''' The <b>IsInteger</b> Property is used to enforce validation on a column to make sure that the user can only enter an integer value
    ''' entering a String/Alfabetic value will throw an error
    ''' </summary>
    ''' <param name="pColumnName">Type the Column name in this Parameter</param>
    ''' <param name="pErrorMessage">The <b>pErrorMessage</b> is the errormessage that will be shown to the user when a string value is entered</param>
    ''' <remarks>Example usage</remarks>
    Public Sub IsInteger(ByVal pColumnName As String, ByVal pErrorMessage As String)
        Dim vRule As ValidateRule

        ' In CheckRule, DBNull passes, a value typed as Integer passes, and a String must pass
        ' Integer.TryParse; any other type fails. Example: "12" passes, while "12.5" and a Long
        ' value fail.
        vRule = AddRule(pColumnName, pErrorMessage, False)
        vRule.IsInteger = True
    End Sub

    ''' <summary>
    ''' Returns True when m_ColValue satisfies the rule. Only one type branch runs, chosen by the
    ''' first flag set in this order: NotNull, Unique, IsNumeric, IsInteger, IsDate, length. If a
    ''' numeric or date check passes, execution continues into the range checks and then the pattern
    ''' check.
    ''' </summary>
    Private Function CheckRule(ByVal rule As ValidateRule) As Boolean
        If rule.NotNull Then
            If (m_ColValue Is DBNull.Value) Or (m_ColValue Is Nothing) Then Return False
            ' An empty string fails, but whitespace such as " " passes because its length is 1.
            If m_ColValue.ToString.Length = 0 Or m_ColValue.ToString = "" Then Return False
            Return True
        ElseIf rule.Unique Then
            ' Missing values pass the uniqueness check, so an empty column is reported only if it
            ' also has a NotNull rule.
            If m_ColValue Is Nothing OrElse m_ColValue Is DBNull.Value Then
                Return True
            Else
                Dim vArgs As New ValueUpdatedEventArgs(m_ColValue)
                vArgs.Row = m_Row
                vArgs.ColumnName = CurrentCol
                RaiseEvent CheckUnique(Me, vArgs)
                If rule.IsUsingCustomErrorMessage Then
                    rule.ErrMsg = vArgs.ErrorText
                End If
                ' A ReturnValue of True from the handler means a duplicate was found, so the rule
                ' fails.
                If Convert.ToBoolean(vArgs.ReturnValue) Then
                    Return False
                Else
                    Return True
                End If
            End If
        ElseIf rule.IsNumeric Then
            If m_ColValue Is DBNull.Value Then Return True
            ' CStr turns Nothing into an empty string, so Nothing and "" both pass this check.
            ' Only non-empty text that IsNumeric rejects fails.
            If Not IsNumeric(m_ColValue) And Not String.IsNullOrEmpty(CStr(m_ColValue)) Then Return False
        Else
            If rule.IsInteger Then
                If m_ColValue Is DBNull.Value Then Return True
                If TypeOf m_ColValue Is Integer Then
                    Return True
                ElseIf TypeOf m_ColValue Is String Then
                    Dim aInt As Integer
                    If Not Integer.TryParse(CStr(m_ColValue), aInt) Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Return False
                End If
            ElseIf rule.IsDate Then
                If Not (m_ColValue Is DBNull.Value Or m_ColValue Is Nothing) Then
                    Dim adate As DateTime
                    If Not DateTime.TryParse(CStr(m_ColValue), adate) Then
                        Return False
                    End If
                End If
            ElseIf rule.CharLength(CharLength.SmallerThan) <> -1 Then
                If m_ColValue Is DBNull.Value Then Return True
                If rule.CharLengthType = CharLength.SmallerThan Then
                    If CStr(m_ColValue).Length >= rule.CharLength(CharLength.SmallerThan) Then Return False
                ElseIf rule.CharLengthType = CharLength.BiggerThan Then
                    If CStr(m_ColValue).Length <= rule.CharLength(CharLength.SmallerThan) Then Return False
                Else
                    If CStr(m_ColValue).Length <> rule.CharLength(CharLength.SmallerThan) Then Return False
                End If
                Return True
            End If
        End If

        ' MinValue, MaxValue and Pattern are each set by their own setter on a newly added rule,
        ' so one rule normally carries only one of them. That is why the minimum branch returns
        ' without reaching the maximum or pattern checks.
        If rule.MinValue(True) <> String.Empty Then
            If rule.IsDate Then
                If rule.IncludeMinValueInRange Then
                    If m_ColValue IsNot DBNull.Value Then
                        ' For an inclusive minimum, the value is compared with rule.MinDate. A
                        ' Compare result of -1 means the value is earlier, so a date equal to the
                        ' bound passes.
                        If DateTime.Compare(DateTime.Parse(CStr(m_ColValue)), rule.MinDate) = -1 Then
                            Return False
                        End If
                    End If
                Else
                    ' For an exclusive minimum, a date equal to the bound fails as well.
                    If m_ColValue IsNot DBNull.Value AndAlso DateTime.Compare(DateTime.Parse(CStr(m_ColValue)), CDate(rule.MinValue(True))) <= 0 Then
                        Return False
                    End If
                End If
            ElseIf rule.IsNumeric Then
                ' Example with minimum "10": when inclusive, 10 passes and 9.5 fails; when
                ' exclusive, 10 also fails. An empty value passes.
                If String.IsNullOrEmpty(CStr(m_ColValue)) Then
                    Return True
                ElseIf rule.IncludeMinValueInRange Then
                    If CDbl(m_ColValue) < CDbl(rule.MinValue(True)) Then
                        Return False
                    End If
                Else
                    If CDbl(m_ColValue) <= CDbl(rule.MinValue(True)) Then
                        Return False
                    End If
                End If
            ElseIf rule.IsInteger Then
                If String.IsNullOrEmpty(CStr(m_ColValue)) Then
                    Return True
                ElseIf rule.IncludeMinValueInRange Then
                    ' Both the value and the bound are converted with CInt, which rounds
                    ' fractional values before the comparison.
                    If CInt(m_ColValue) < CInt(rule.MinValue(True)) Then
                        Return False
                    End If
                Else
                    If CInt(m_ColValue) <= CInt(rule.MinValue(True)) Then
                        Return False
                    End If
                End If
            Else
                If rule.IsDate Then
                    If rule.IncludeMinValueInRange Then
                        If CDate(m_ColValue) < CDate(rule.MinValue(True)) Then
                            Return False
                        End If
                    Else
                        If CDate(m_ColValue) <= CDate(rule.MinValue(True)) Then
                            Return False
                        End If
                    End If
                End If
            End If
            Return True
        ElseIf rule.MaxValue(True) <> String.Empty Then
            If rule.IsDate Then
                If rule.IncludeMaxValueInRange Then
                    If m_ColValue IsNot DBNull.Value Then
                        ' A Compare result of 1 means the value is later than the bound. When the
                        ' range is inclusive, a date equal to the bound passes.
                        If DateTime.Compare(DateTime.Parse(CStr(m_ColValue)), CDate(rule.MaxValue(True))) = 1 Then
                            Return False
                        End If
                    End If
                Else
                    If m_ColValue IsNot DBNull.Value AndAlso _
                     DateTime.Compare(DateTime.Parse(CStr(m_ColValue)), CDate(rule.MaxValue(True))) >= 0 Then
                        Return False
                    End If
                End If
            ElseIf rule.IsNumeric Then
                If String.IsNullOrEmpty(CStr(m_ColValue)) Then
                    Return True
                ElseIf rule.IncludeMaxValueInRange Then
                    ' Example with maximum "100": when inclusive, 100 passes and 100.01 fails;
                    ' when exclusive, 100 also fails.
                    If CDbl(m_ColValue) > CDbl(rule.MaxValue(True)) Then
                        Return False
                    End If
                Else
                    If CDbl(m_ColValue) >= CDbl(rule.MaxValue(True)) Then
                        Return False
                    End If
                End If
            ElseIf rule.IsInteger Then
                If String.IsNullOrEmpty(CStr(m_ColValue)) Then
                    Return True
                ElseIf rule.IncludeMaxValueInRange Then
                    If CInt(m_ColValue) > CInt(rule.MaxValue(True)) Then
                        Return False
                    End If
                Else
                    If CInt(m_ColValue) >= CInt(rule.MaxValue(True)) Then
                        Return False
                    End If
                End If
            End If
            Return True
        ElseIf rule.Pattern.Length > 0 Then
            ' The value is converted with CStr and must match the pattern. Rules without a
            ' pattern, range or failing type check fall through to True.
            If Not System.Text.RegularExpressions.Regex.IsMatch(CStr(m_ColValue), rule.Pattern) Then
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Validates the current row, The input validation is handled by the technichie, but the
    ''' validate row function will not throw errors. These are handled by the UI
    ''' If needed you can have an Errors variable and throw new errors
    ''' </summary>
    ''' <param name="ValidateArgs">
    ''' Container class for passing the data back to the caller outside the Module
    ''' </param>
    ''' <remarks>
    ''' A common error while using has been noticed that you have to check for the error
    ''' status, before you call the function to update to the database. Example:
    ''' <code>
    ''' If cmValidator1.Validate(args) = False Then
    '''   Exit Sub
    ''' End If
    ''' </code>
    ''' This is a must when you are using Git Types of errors</remarks>
    Public Function Validate(Optional ByVal ValidateArgs As ValueUpdatedEventArgs = Nothing) As Boolean
        Dim aList As ArrayList = New ArrayList
        Dim i As Integer
        Dim columnRules As ArrayList
        Dim colRule As ValidateRule
        Dim strErrText As String

        ' A column with no registered rules is reported as valid, and its existing column error is
        ' left unchanged.
        If m_Cols.Contains(m_Col) Then
            columnRules = CType(m_Cols.Item(m_Col), ArrayList)
        Else
            Return True
        End If
        If columnRules.Count = 0 Then Return True

        For i = 0 To columnRules.Count - 1
            colRule = CType(columnRules(i), ValidateRule)
            ' Rules run in registration order, and the first one that fails ends the call, so only
            ' one message is produced per call.
            If Not CheckRule(colRule) Then
                If ValidateArgs Is Nothing Then
                    strErrText = Nothing
                    If colRule.IsUsingCustomErrorMessage Then
                        strErrText = colRule.ErrMsg
                    Else
                        ' A message that is not custom is treated as a resource key and resolved
                        ' from CommonRes.
                        strErrText = LanguageLib.GetText(colRule.ErrMsg, DevTypes.ResourcesType.CommonRes)
                    End If
                    ' Without args, the failure is written onto the row as a column error, which
                    ' SetError appends to any text already there.
                    SetError(m_Row, m_Col, strErrText)
                    Return False
                Else
                    ' With args, the status and text go back to the caller and the row's errors
                    ' are not touched on failure.
                    ValidateArgs.ValidateStatus = False
                    If colRule.IsUsingCustomErrorMessage Then
                        ValidateArgs.ErrorText = colRule.ErrMsg
                    Else
                        ValidateArgs.ErrorText = LanguageLib.GetText(colRule.ErrMsg, DevTypes.ResourcesType.CommonRes)
                    End If
                    Return False
                End If
            End If
            aList.Add(colRule)
        Next

        ' When every rule passes, the column's error is cleared on both paths, including when args
        ' were supplied. m_Row must therefore be set at this point.
        SetError(m_Row, m_Col, String.Empty)
        Return True
    End Function

    Private Sub SetError(ByVal row As DataRow, ByVal column As String, ByVal errortext As String)
        Dim sBuilder As New System.Text.StringBuilder(1024)
        ' Empty text clears the column error. New text is appended after ", " unless the existing
        ' error already contains it as a substring. Example: with "A" present, adding "B" gives
        ' "A, B", and adding "A" again leaves it unchanged.
        If row.GetColumnError(column).Length > 0 Then
            If errortext.Length = 0 Then
                row.SetColumnError(column, errortext)
            ElseIf row.GetColumnError(column).IndexOf(errortext) = -1 Then
                row.SetColumnError(column, row.GetColumnError(column) & ", " & errortext)
            End If
        Else
            row.SetColumnError(column, errortext)
        End If
        row.RowError = ""

        ' The row error is rebuilt with each non-empty column error on its own line, so it always
        ' mirrors the current column errors.
        For Each c As DataColumn In row.GetColumnsInError
            If row.GetColumnError(c) <> String.Empty Then
                sBuilder.AppendLine(row.GetColumnError(c))
            End If
        Next
        row.RowError = sBuilder.ToString
    End Sub

    Public Sub ValidateRow(ByVal row As DataRow, Optional ByVal showException As Boolean = True)
        Me.CurrentRow = row
        For Each c As DataColumn In row.Table.Columns
            ' Every column of the table is validated, including columns without rules. Those
            ' return at once and keep any errors they already had.
            Me.m_Col = c.ColumnName
            Me.CurrentValue = row.Item(c.ColumnName)
            Me.Validate()
        Next
        ' HasErrors also reflects errors set before this call. When it is True, the thrown
        ' exception carries the combined row error text.
        If row.HasErrors And showException Then
            Throw New TorriTixException(row.RowError)
        End If
    End Sub

    Public Shared Function IsDirty _
    (ByVal myEdit As Boolean, ByVal myLastDataRow As DataRow, ByVal myDelete As Boolean) _
      As Boolean

        ' Returns True for a row that is Modified, Added or Deleted, or when myDelete or myEdit is
        ' True. If the row is Nothing, the result is False whatever the flags are.
        If Not myLastDataRow Is Nothing Then
            If myLastDataRow.RowState = DataRowState.Modified Or _
            myLastDataRow.RowState = DataRowState.Added Or _
             myLastDataRow.RowState = DataRowState.Deleted Or myDelete Then
                Return True
            Else
                If myEdit Then Return True
            End If
        End If

        Return False
    End Function

    Public Shared Function HasError(ByVal myDataSet As DataSet) As Boolean
        ' Returns True when any row in any table of the DataSet has errors.
        Return myDataSet.HasErrors
    End Function

    Public Shared Function CheckIfExist(ByVal value As Object, _
                                               ByVal table As String, _
                                               ByVal field As String, _
                                               ByVal id As String, _
                                               ByVal row As DataRow, _
                                               ByVal errorText As String, _
                                               Optional ByVal idField As String = "col_ID", _
                                               Optional ByVal setRowError As Boolean = True, _
                                               Optional ByVal showException As Boolean = True, _
                                               Optional ByVal languageCode As String = "", _
                                               Optional ByVal idFieldSame As Boolean = False) As Boolean
        Dim strSQL As String
        Dim result As Integer
        Dim aConnStr As String = Misc.GetConnectionString()
        Dim operatorUsed As String

        ' By default the query counts other records, those whose idField differs from id, so the
        ' record being edited does not count as its own duplicate. idFieldSame switches the test
        ' to that same record.
        operatorUsed = " <> "
        If idFieldSame Then
            operatorUsed = " = "
        End If
        ' table, field and idField are placed into the SQL text as written, so they must be
        ' identifiers. id, value and languageCode are sent as parameters.
        strSQL = "SELECT count(*) FROM " & table & " WHERE " & idField & operatorUsed & " @Id  AND " & field & " = @value"
        If languageCode IsNot Nothing AndAlso languageCode.Length > 0 Then
            strSQL &= " AND col_LanguageCode= @languageCode"
        End If

        ' The @languageCode parameter is always sent but is only referenced when a language filter
        ' was added above.
        result = CInt(SqlHelper.ExecuteScalar(aConnStr, CommandType.Text, strSQL, New SqlClient.SqlParameter("@id", id) _
                                         , New SqlClient.SqlParameter("@value", value) _
                                         , New SqlClient.SqlParameter("@languageCode", If(languageCode, String.Empty))))
        ' Example: editing record "5" with value "ABC" while one other row has "ABC" gives a count
        ' of 1, so the result is True, meaning the value exists.
        Return Not result = 0
    End Function

    Public Shared Function ValidateDate(ByVal pDay As Object, _
    ByVal pMonth As Object, _
    ByVal pYear As Object, _
    ByVal pRow As DataRow, _
    ByVal pColumnName As String) As Boolean
        Dim vDay As Integer = 0
        Dim vRowIsValid As Boolean = True

        ' The check runs only when both month and day pass pvCInt as non-zero. Otherwise the date
        ' is accepted.
        If StdLib.pvCInt(pMonth, 0) <> 0 And StdLib.pvCInt(pDay, 0) <> 0 Then
            ' A month outside 1 to 12 records DateOutOfRange on the column and returns at once.
            If StdLib.pvCInt(pMonth, 0) > 12 Or StdLib.pvCInt(pMonth, 0) < 1 Then
                CommonValidate.SetRowError(pRow, pColumnName, LanguageLib.GetText("DateOutOfRange", DevTypes.ResourcesType.CommonRes))
                Return False
            End If
            ' The day count is taken for the given month in the current year. It is used only for
            ' months other than February, which is handled separately below.
            vDay = Date.DaysInMonth(Date.Today.Year, CInt(pMonth))
            If StdLib.pvCInt(pMonth, 0) <> 2 Then
                ' Example: day 31 with month 4 exceeds the 30 days of April and is flagged. The
                ' method does not return here, so vRowIsValid carries the result.
                If StdLib.pvCInt(pDay, 0) > vDay Then
                    CommonValidate.SetRowError(pRow, pColumnName, LanguageLib.GetText("DateOutOfRange", DevTypes.ResourcesType.CommonRes))
                    vRowIsValid = False
                End If
            Else
                If StdLib.pvCInt(pYear, 0) <> 0 Then
                    ' Example: day 29 in February of a non-leap year fails here, while day 29
                    ' passes in a leap year.
                    If Date.IsLeapYear(CInt(pYear)) = True Then
                        If StdLib.pvCInt(pDay, 0) > 29 Then
                            CommonValidate.SetRowError(pRow, pColumnName, LanguageLib.GetText("DateOutOfRange", DevTypes.ResourcesType.CommonRes))
                            vRowIsValid = False
                        End If
                    Else
                        If StdLib.pvCInt(pDay, 0) > 28 Then
                            CommonValidate.SetRowError(pRow, pColumnName, LanguageLib.GetText("DateOutOfRange", DevTypes.ResourcesType.CommonRes))
                            vRowIsValid = False
                        End If
                    End If
                Else
                    ' Without a year, February allows up to 29 days.
                    If StdLib.pvCInt(pDay, 0) > 29 Then
                        CommonValidate.SetRowError(pRow, pColumnName, LanguageLib.GetText("DateOutOfRange", DevTypes.ResourcesType.CommonRes))
                        vRowIsValid = False
                    End If
                End If
            End If
        End If

        Return vRowIsValid

    End Function

    ''' <summary>
    ''' Unlike the private SetError, this replaces the column's existing error instead of appending
    ''' to it, then rebuilds the row error from all column errors.
    ''' </summary>
    Public Shared Sub SetRowError(ByVal row As DataRow, ByVal column As String, ByVal errortext As String)
        Dim sBuilder As New System.Text.StringBuilder(1024)
        row.SetColumnError(column, errortext)
        row.RowError = ""

        For Each c As DataColumn In row.GetColumnsInError
            If row.GetColumnError(c) <> String.Empty Then
                sBuilder.AppendLine(row.GetColumnError(c))
            End If
        Next
        row.RowError = sBuilder.ToString
    End Sub

    Public Shared Sub ClearError(ByVal pRow As DataRow)
        pRow.RowError = ""
        ' GetColumnsInError returns an array, so clearing errors inside the loop does not affect
        ' the iteration.
        For Each c As DataColumn In pRow.GetColumnsInError
            pRow.SetColumnError(c.ColumnName, "")
        Next
    End Sub

#End Region

End Class
