''' <summary>
''' Holds one column's validation settings: type flags, not-null and uniqueness, a pattern, a
''' character-length limit with its comparison kind, an error message, and min/max bounds kept as
''' text with inclusive flags. When IsDate is on, the bounds are also parsed into MinDate and
''' MaxDate through ParseDate, whether IsDate or the bound is set last. The CharLength, MinValue and
''' MaxValue setters take an optional argument that records a second setting alongside the value.
''' </summary>
Public Class ValidateRule
    Private m_ColName As String
    Private m_IsDate As Boolean
    Private m_IsNumeric As Boolean
    Private m_IsInteger As Boolean
    Private m_NotNull As Boolean
    Private m_ErrMsg As String
    Private m_IsUsingCustomErrorMessage As Boolean = False
    Private m_Pattern As String = String.Empty
    Private m_MaxValue As String = String.Empty
    Private m_MinValue As String = String.Empty
    ''' <summary>
    ''' Starts at -1 until CharLength is assigned.
    ''' </summary>
    Private m_CharLength As Integer = -1
    Private m_IncludeMaxValueInRange As Boolean
    Private m_IncludeMinValueInRange As Boolean
    Private m_Unique As Boolean
    Private m_CharLengthType As CommonValidate.CharLength


    Public Property Colname() As String
        Get
            Return m_ColName
        End Get
        Set(ByVal value As String)
            m_ColName = value
        End Set
    End Property
    Public Property IsDate() As Boolean
        Get
            Return m_IsDate
        End Get
        Set(ByVal value As Boolean)
            ' Stored range strings are re-parsed when set to True, so MinValue and MaxValue
            ' may be set before or after IsDate; a malformed one throws here.
            m_IsDate = value
            If value AndAlso m_MinValue <> String.Empty Then
                m_MinDate = ParseDate(m_MinValue)
            End If
            If value AndAlso m_MaxValue <> String.Empty Then
                m_MaxDate = ParseDate(m_MaxValue)
            End If
        End Set
    End Property
    Public Property IsNumeric() As Boolean
        Get
            Return m_IsNumeric
        End Get
        Set(ByVal value As Boolean)
            m_IsNumeric = value
        End Set
    End Property
    Public Property IsInteger() As Boolean
        Get
            Return m_IsInteger
        End Get
        Set(ByVal value As Boolean)
            m_IsInteger = value
        End Set
    End Property

    Public Property [NotNull]() As Boolean
        Get
            Return m_NotNull
        End Get
        Set(ByVal value As Boolean)
            m_NotNull = value
        End Set
    End Property

    Public Property Unique() As Boolean
        Get
            Return m_Unique
        End Get
        Set(ByVal value As Boolean)
            m_Unique = value
        End Set
    End Property

    ''' <summary>
    ''' Every assignment also records the comparison kind from the optional argument, so a plain
    ''' assignment resets CharLengthType to SmallerThan; write CharLength(kind) = n to keep another
    ''' kind.
    ''' </summary>
    Public Property CharLength(Optional ByVal lengthType As CommonValidate.CharLength = CommonValidate.CharLength.SmallerThan) As Integer
        Get
            Return m_CharLength
        End Get
        Set(ByVal value As Integer)
            m_CharLength = value
            m_CharLengthType = lengthType
        End Set
    End Property

    Public Property ErrMsg() As String
        Get
            Return m_ErrMsg
        End Get
        Set(ByVal value As String)
            m_ErrMsg = value
        End Set
    End Property
    Public Property IsUsingCustomErrorMessage() As Boolean
        Get
            Return m_IsUsingCustomErrorMessage
        End Get
        Set(ByVal value As Boolean)
            m_IsUsingCustomErrorMessage = value
        End Set
    End Property

    ''' <summary>
    ''' Changes only through the CharLength setter.
    ''' </summary>
    Public ReadOnly Property CharLengthType() As CommonValidate.CharLength
        Get
            Return m_CharLengthType
        End Get
    End Property

    Public Property Pattern() As String
        Get
            Return m_Pattern
        End Get
        Set(ByVal value As String)
            m_Pattern = value
        End Set
    End Property

    ''' <summary>
    ''' A plain assignment such as rule.MinValue = x marks the bound inclusive, since the argument
    ''' defaults to True; rule.MinValue(False) = x makes it exclusive. IncludeMinValueInRange can
    ''' still change the flag afterwards.
    ''' </summary>
    Public Property MinValue(Optional ByVal includeValueInRange As Boolean = True) As String
        Get
            Return m_MinValue
        End Get
        Set(ByVal value As String)
            ' The text is stored before parsing, so it stays set even when ParseDate throws below.
            m_MinValue = value
            m_IncludeMinValueInRange = includeValueInRange
            If IsDate Then
                m_MinDate = ParseDate(value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads day, month and year in that order: text before the first separator is the day, text
    ''' between the first two separators is the month, and the rest is the year. A dot wins over a
    ''' slash if both occur.
    ''' </summary>
    Private Function ParseDate(ByVal value As String) As DateTime
        'dd/MM/yyyy
        Dim dateSeparator As String = ""
        If value.IndexOf(".") <> -1 Then
            dateSeparator = "."
        ElseIf value.IndexOf("/") <> -1 Then
            dateSeparator = "/"
        End If
        Dim day As String, month As String, year As String
        day = value.Substring(0, value.IndexOf(dateSeparator))
        value = value.Substring(value.IndexOf(dateSeparator) + 1)
        month = value.Substring(0, value.IndexOf(dateSeparator))
        value = value.Substring(value.IndexOf(dateSeparator) + 1)
        year = value
        ' Out-of-range parts, such as month 13, make the DateTime constructor throw
        ' ArgumentOutOfRangeException.
        Return New DateTime(Integer.Parse(year), Integer.Parse(month), Integer.Parse(day))
    End Function

    Public Property MaxValue(Optional ByVal includeValueInRange As Boolean = True) As String
        Get
            Return m_MaxValue
        End Get
        Set(ByVal value As String)
            m_MaxValue = value
            ' As with MinValue, every assignment sets the inclusive flag from the optional
            ' argument, True by default.
            m_IncludeMaxValueInRange = includeValueInRange
            If IsDate Then
                m_MaxDate = ParseDate(value)
            End If
        End Set
    End Property

    Public Property IncludeMinValueInRange() As Boolean
        Get
            Return m_IncludeMinValueInRange
        End Get
        Set(ByVal value As Boolean)
            m_IncludeMinValueInRange = value
        End Set
    End Property

    Public Property IncludeMaxValueInRange() As Boolean
        Get
            Return m_IncludeMaxValueInRange
        End Get
        Set(ByVal value As Boolean)
            m_IncludeMaxValueInRange = value
        End Set
    End Property


    ''' <summary>
    ''' Keeps DateTime's default until a min bound is parsed, which happens only while IsDate is
    ''' True.
    ''' </summary>
    Private m_MinDate As DateTime

    Public ReadOnly Property MinDate() As DateTime
        Get
            Return m_MinDate
        End Get
    End Property

    ''' <summary>
    ''' Filled the same way as m_MinDate, from MaxValue.
    ''' </summary>
    Private m_MaxDate As DateTime

    Public ReadOnly Property MaxDate() As DateTime
        Get
            Return m_MaxDate
        End Get
    End Property

End Class
