' Supplies Norwegian holiday names and adds 1 May, 17 May and the last Sunday of October to the
' Easter-relative, New Year and Christmas days the base class already checks.
#Region "HolidaysNo"
Public Class HolidaysNo
  Inherits Holidays

  ''' <summary>
  ''' Friend, so code outside this assembly gets an instance only through Holidays.CreateInstance
  ''' with a Norwegian culture.
  ''' </summary>
  Friend Sub New()
  End Sub

  ''' <summary>
  ''' First match wins, and the 1 May and 17 May checks come before Ascension Day. When Easter falls
  ''' on 8 April, Ascension is 17 May and the date is named Grunnlovsdag.
  ''' </summary>
  Protected Overrides Function GetHolidayLocalized(ByVal pDate As Date, ByVal pEasterDay As Date) As String
    If pEasterDay = pDate Then
      Return "Påskedag"
    ElseIf pEasterDay.AddDays(-7) = pDate Then
      Return "Palmesøndag"
    ElseIf pEasterDay.AddDays(-3) = pDate Then
      Return "Skjærtorsdag"
    ElseIf pEasterDay.AddDays(-2) = pDate Then
      Return "Langfredag"
    ElseIf pEasterDay.AddDays(1) = pDate Then
      Return "2. påskedag"
    ElseIf pDate = New DateTime(pDate.Year, 1, 1) Then
      Return "Nyttårsdag"
    ElseIf pEasterDay.AddDays(-49) = pDate Then
      Return "Fastelavenssøndag"
    ElseIf pDate = New DateTime(pDate.Year, 5, 1) Then
      Return "Offentlig høytidsdag"
    ElseIf pDate = New DateTime(pDate.Year, 5, 17) Then
      Return "Grunnlovsdag"
    ElseIf pEasterDay.AddDays(39) = pDate Then
      Return "Kristi himmelfartsdag"
    ElseIf pEasterDay.AddDays(49) = pDate Then
      Return "Pinsedag"
    ElseIf pEasterDay.AddDays(50) = pDate Then
      Return "2. pinsedag"
    ElseIf pDate = GetLastSundayInOctober(pDate.Year) Then
      Return "Bots- og bededag"
    ElseIf pDate = New DateTime(pDate.Year, 12, 25) Then
      Return "Juledag"
    ElseIf pDate = New DateTime(pDate.Year, 12, 26) Then
      Return "2. juledag"
    Else
      Return String.Empty
    End If
  End Function
End Class
#End Region
