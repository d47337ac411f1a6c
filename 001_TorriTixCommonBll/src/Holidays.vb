' Computes Easter Sunday for a year by arithmetic and names the holiday, if any, on a given date.
' Movable feasts are day offsets from that Easter, and fixed feasts are matched on month and day.
' CreateInstance picks the class by culture, and subclasses change only the naming and weekly-rest
' rules through the overridable members. IsHoliday counts a date as a holiday when the weekly-rest
' check passes or GetHolidayLocalized returns a non-empty name, so an empty string is the only "no
' holiday" signal.
#Region "HolidayLib"
Public Class Holidays

  ''' <summary>
  ''' Protected, so outside callers get instances through CreateInstance while subclasses can still
  ''' construct.
  ''' </summary>
  Protected Sub New()
  End Sub

  ''' <summary>
  ''' Uses the thread's formatting culture (CurrentCulture), not CurrentUICulture.
  ''' </summary>
  Public Shared Function CreateInstance() As Holidays
    Return CreateInstance(System.Threading.Thread.CurrentThread.CurrentCulture)
  End Function

  Public Shared Function CreateInstance(pCultureInfo As System.Globalization.CultureInfo) As Holidays
    ' Matching uses only the two-letter code. Norwegian ("no", Bokmål "nb", Nynorsk "nn") selects
    ' HolidaysNo, and every other culture gets the generic English names.
    Select Case pCultureInfo.TwoLetterISOLanguageName
      Case "no", "nb", "nn"
        Return New HolidaysNo
      Case Else
        Return New Holidays
    End Select
  End Function

  ''' <summary>
  ''' val21 runs from 21 to 50 and drops by one when above 48, and the result is an offset from 1
  ''' March, so 31 or more lands in April. For 2024: 2024 Mod 19 = 10, (255 - 110 - 21) Mod 30 + 21
  ''' = 25, then 31 - (2556 Mod 7 = 1) = 30, giving 31 March.
  ''' </summary>
  Public Function GetEasterDay(ByVal pYear As Integer) As Date
    Dim first As New DateTime(pYear, 3, 1)
    Dim daysToAdd As Integer = 0
    Dim val21 As Integer = (255 - (11 * (pYear Mod 19)) - 21) Mod 30 + 21
    If val21 > 48 Then
      daysToAdd = -1
    End If
    Return first.AddDays((val21 + daysToAdd + 6) - ((pYear + (pYear \ 4) + val21 + daysToAdd + 1) Mod 7))
  End Function

  Public Function GetHoliday(ByVal pDate As Date) As String
    Dim easterDay As Date = GetEasterDay(pDate.Year)
    If easterDay = Nothing Then
      Throw New TorriTixException(String.Format("Unable to calculate easter day for the given year {0}", pDate.Year))
    End If
    Return GetHolidayLocalized(pDate, easterDay)
  End Function

  Public Function IsHoliday(ByVal pDate As Date, pIncludeEveryWeekHoliday As Boolean) As Boolean
    If pIncludeEveryWeekHoliday AndAlso IsHolidayLocalized(pDate, pIncludeEveryWeekHoliday) Then
      Return True
    Else
      Return Not String.IsNullOrEmpty(GetHoliday(pDate))
    End If
  End Function

  ''' <summary>
  ''' The Saturday and Sunday checks run first, and the holiday-name lookup runs only when neither
  ''' applies.
  ''' </summary>
  Public Function IsHoliday(ByVal pDate As Date, pIncludeEveryWeekHoliday As Boolean, pIncludeSaturday As Boolean) As Boolean
    If IsHolidayLocalized(pDate, pIncludeEveryWeekHoliday, pIncludeSaturday) Then
      Return True
    Else
      Return Not String.IsNullOrEmpty(GetHoliday(pDate))
    End If
  End Function

  Protected Overridable Function IsHolidayLocalized(pDate As Date, pIncludeEveryWeekHoliday As Boolean) As Boolean
    If pIncludeEveryWeekHoliday AndAlso pDate.DayOfWeek = DayOfWeek.Sunday Then
      Return True
    Else
      Return False
    End If
  End Function

  Protected Overridable Function IsHolidayLocalized(pDate As Date, pIncludeEveryWeekHoliday As Boolean, pIncludeSaturday As Boolean) As Boolean
    If pIncludeSaturday AndAlso pDate.DayOfWeek = DayOfWeek.Saturday Then
      Return True
    End If

    ' Goes through the two-argument overload, which a subclass may override, so the subclass's
    ' weekly rule also applies here.
    If pIncludeEveryWeekHoliday AndAlso IsHolidayLocalized(pDate, pIncludeEveryWeekHoliday) Then
      Return True
    End If

    Return False
  End Function

  ''' <summary>
  ''' Checks run in order and the first match wins. Easter-relative days use the offsets -49, -7,
  ''' -3, -2, +1, +39, +49 and +50, so Easter on 31 March 2024 puts Ascension Day on 9 May.
  ''' </summary>
  Protected Overridable Function GetHolidayLocalized(ByVal pDate As Date, ByVal pEasterDay As Date) As String
    If pEasterDay = pDate Then
      Return "Easter day"
    ElseIf pEasterDay.AddDays(-7) = pDate Then
      Return "Palm Sunday"
    ElseIf pEasterDay.AddDays(-3) = pDate Then
      Return "Maundy Thursday"
    ElseIf pEasterDay.AddDays(-2) = pDate Then
      Return "Good Friday"
    ElseIf pEasterDay.AddDays(1) = pDate Then
      Return "Easter Monday"
    ElseIf pDate = New DateTime(pDate.Year, 1, 1) Then
      Return "New Year's Day"
    ElseIf pEasterDay.AddDays(-49) = pDate Then
      Return "Quinquagesima Sunday, Sunday before Lent"
    ElseIf pEasterDay.AddDays(39) = pDate Then
      Return "Ascension Day"
    ElseIf pEasterDay.AddDays(49) = pDate Then
      Return "Whitsunday"
    ElseIf pEasterDay.AddDays(50) = pDate Then
      Return "Whit Monday"
    ElseIf pDate = New DateTime(pDate.Year, 12, 25) Then
      Return "Christmas Day, first day of Christmas"
    ElseIf pDate = New DateTime(pDate.Year, 12, 26) Then
      Return "Boxing Day, second day of Christmas"
    Else
      Return String.Empty
    End If
  End Function

  ''' <summary>
  ''' Starts at 31 October and steps back at most six days. In 2024, 31 October is a Thursday, so
  ''' the result is 27 October.
  ''' </summary>
  Protected Function GetLastSundayInOctober(pYear As Integer) As DateTime
    Dim date1 As DateTime = New DateTime(pYear, 10, 31)
    Dim foundSunday As Boolean = date1.DayOfWeek = DayOfWeek.Sunday

    Do While foundSunday = False
      date1 = date1.AddDays(-1)
      foundSunday = date1.DayOfWeek = DayOfWeek.Sunday
    Loop

    Return date1
  End Function

End Class
#End Region
