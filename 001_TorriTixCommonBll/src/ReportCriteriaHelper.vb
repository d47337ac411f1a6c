' Builds a readable summary of report filter criteria. Each Add method turns a plain text, a
' labelled value, a date condition or a time condition into one text entry in a list.
' GetFormattedCriteria then joins that list with commas or new lines. The date and time methods
' take the comparison as a string holding the integer database code and get the localized field
' and keyword texts through LanguageLib. Every Add method writes through the public ListOfCriteria
' property, so entries go into whichever list is currently assigned there.
Imports CommonRes

Public Class ReportCriteriaHelper
    Private m_ListOfCriteria As List(Of String)

    Public Property ListOfCriteria() As Global.System.Collections.Generic.List(Of String)
        Get
            Return m_ListOfCriteria
        End Get
        Set(ByVal value As Global.System.Collections.Generic.List(Of String))
            m_ListOfCriteria = value
        End Set
    End Property

    Public Sub New()
        m_ListOfCriteria = New List(Of String)
    End Sub

    ''' <summary>
    ''' Adds the text exactly as given. The date and time methods also end here, so an unmatched
    ''' condition still adds an empty entry.
    ''' </summary>
    Public Sub AddCriteria(ByVal pCriteria As String)
        Me.ListOfCriteria.Add(pCriteria)
    End Sub

    ''' <summary>
    ''' Produces "label: value"; for example, label Price and value 100 give "Price: 100".
    ''' </summary>
    Public Sub AddCriteria(ByVal pLabel As String, ByVal pCriteria As String)
        Dim text As String = pLabel & ": " & pCriteria
        Me.ListOfCriteria.Add(text)
    End Sub

    ''' <summary>
    ''' CInt needs pComparation to be a numeric string; a non-numeric one throws
    ''' InvalidCastException. Equal, LowerThan and GreaterThan read only pDate1, while Between needs
    ''' both dates. Dates print with ToShortDateString, so their format follows the current culture.
    ''' </summary>
    Public Sub AddDateCriteria(ByVal pComparation As String, ByVal pDate1 As Object, ByVal pDate2 As Object)

        Dim formattedCriterion As String = String.Empty

        Select Case CInt(pComparation)
            Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.Equal
                If pDate1 IsNot Nothing Then
                    formattedCriterion = LanguageLib.GetGlossaryResText(GlossaryResKeys.Date) & " = " & CDate(pDate1).ToShortDateString
                End If

            Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.LowerThan
                If pDate1 IsNot Nothing Then
                    formattedCriterion = LanguageLib.GetGlossaryResText(GlossaryResKeys.Date) & " < " & CDate(pDate1).ToShortDateString
                End If

            Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.GreaterThan
                If pDate1 IsNot Nothing Then
                    formattedCriterion = LanguageLib.GetGlossaryResText(GlossaryResKeys.Date) & " > " & CDate(pDate1).ToShortDateString
                End If

            Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.Between
                If pDate1 IsNot Nothing AndAlso pDate2 IsNot Nothing Then
                    ' Gives the localized Date, Between and And words around the two dates, in the
                    ' form "Date Between d1 And d2".
                    formattedCriterion = LanguageLib.GetGlossaryResText(GlossaryResKeys.Date) & " " & LanguageLib.GetGlossaryResText(GlossaryResKeys.Between) & " " & CDate(pDate1).ToShortDateString & " " & LanguageLib.GetGlossaryResText(GlossaryResKeys._And) & " " & CDate(pDate2).ToShortDateString
                End If

        End Select

        ' An unknown operator code or a missing date leaves the text empty, and that empty text is
        ' still added as an entry.
        Me.AddCriteria(formattedCriterion)
    End Sub

    ''' <summary>
    ''' Follows the same scheme as AddDateCriteria but prints only TimeOfDay, a TimeSpan; for
    ''' example, 14:30 prints as "14:30:00".
    ''' </summary>
    Public Sub AddTimeCriteria(ByVal pComparation As String, ByVal pTime1 As Object, ByVal pTime2 As Object)

        Dim formattedCriterion As String = String.Empty

        Select Case CInt(pComparation)
            Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.Equal
                If pTime1 IsNot Nothing Then
                    formattedCriterion = LanguageLib.GetGlossaryResText(GlossaryResKeys.Time) & " = " & CDate(pTime1).TimeOfDay.ToString
                End If

            Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.LowerThan
                If pTime1 IsNot Nothing Then
                    formattedCriterion = LanguageLib.GetGlossaryResText(GlossaryResKeys.Time) & " < " & CDate(pTime1).TimeOfDay.ToString
                End If

            Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.GreaterThan
                If pTime1 IsNot Nothing Then
                    formattedCriterion = LanguageLib.GetGlossaryResText(GlossaryResKeys.Time) & " > " & CDate(pTime1).TimeOfDay.ToString
                End If

            Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.Between
                If pTime1 IsNot Nothing AndAlso pTime2 IsNot Nothing Then
                    ' Appending to the still-empty string has the same effect as a plain
                    ' assignment.
                    formattedCriterion &= LanguageLib.GetGlossaryResText(GlossaryResKeys.Time) & " " & LanguageLib.GetGlossaryResText(GlossaryResKeys.Between) & " " & CDate(pTime1).TimeOfDay.ToString & " " & LanguageLib.GetGlossaryResText(GlossaryResKeys._And) & " " & CDate(pTime2).TimeOfDay.ToString
                End If

        End Select

        Me.AddCriteria(formattedCriterion)
    End Sub

    ''' <summary>
    ''' Separates entries with ", ", or with ControlChars.NewLine when pNewLine is True.
    ''' </summary>
    Public Function GetFormattedCriteria(Optional ByVal pNewLine As Boolean = False) As String

        Dim charBetween As String = ", "

        If pNewLine Then
            charBetween = ControlChars.NewLine
        End If

        Dim result As String = String.Empty
        Dim token As String

        ' Each entry is followed by the separator, and the trailing separator is then cut off. For
        ' example, entries A and B give "A, B, " and then "A, B". An empty list returns an empty
        ' string. Empty entries still get separators, so the entries "" and A give ", A".
        For Each token In Me.ListOfCriteria
            result = result & token & charBetween
        Next

        If result.Length > 0 Then
            result = result.Substring(0, result.Length - charBetween.Length)
        End If

        Return result
    End Function

End Class
