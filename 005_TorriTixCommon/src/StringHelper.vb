Imports System.Text.RegularExpressions
Imports TorriTix.Common.DevTypes

Public Class StringHelper

    ''' <summary>
    ''' Removes spaces, tabs, CR and LF everywhere, not just at the ends, so " 12 34" + vbCrLf
    ''' gives "1234". str must not be Nothing.
    ''' </summary>
    Public Shared Function RemoveWhiteSpace(ByVal str As String) As String
        Dim vStr As String = str.Trim()
        vStr = vStr.Replace(" ", String.Empty)
        vStr = vStr.Replace(vbTab, String.Empty)
        vStr = vStr.Replace(vbCr, String.Empty)
        vStr = vStr.Replace(vbLf, String.Empty)
        Return vStr
    End Function

    ''' <summary>
    ''' Foretar en regex-sjekk for å se om en streng kun inneholder
    ''' sifre fra 0 til og med 9. Heltall og reelle tall som manipuleres
    ''' ved diverse innstillinger kan inneholde andre elementer enn rene
    ''' tall. Eksempel: Negative tall f.eks. -10, desimaltall, f.eks. 2,5,
    ''' og det har oppstått problemer med visse andre innstillinger hvor
    ''' strengen i visningsverdi f.eks. inneholder ".", ",", "(", ")" osv.
    ''' Denne funksjonen kontrollerer hvorvidt en streng kun inneholder rene sifre.
    ''' </summary>
    ''' <param name="str">Strengen som eventuelt inneholder sifre og andre tegn.</param>
    ''' <returns>Hvorvidt strengen kun inneholder rene sifre.</returns>
    Public Shared Function IsOnlyDigits(ByVal str As String) As Boolean
        ' An empty string contains no non-digit and returns True, so callers must reject empty
        ' input first, as pvCInt does. "-10", "2,5" and "(3)" return False.
        Dim vNonDigit As New Regex("[^0-9]")
        Return Not vNonDigit.IsMatch(str)
    End Function

    ''' <summary>
    ''' Henter ut første sammenhengende sekvens av sifre fra 0 til og med 9 i en streng.
    ''' Heltall og reelle tall som manipuleres ved diverse innstillinger kan inneholde
    ''' andre elementer enn rene tall. Eksempel: Negative tall f.eks. -10, desimaltall,
    ''' f.eks. 2,5, og det har oppstått problemer med visse andre innstillinger hvor
    ''' strengen i visningsverdi f.eks. inneholder ".", ",", "(", ")" osv.
    ''' Denne funksjonen henter ut tallet som eventuelt finnes i strengen,
    ''' og returnerer kun dette hvor fortegn og desimaler er borte.
    ''' </summary>
    ''' <returns>Hvis det ikke er noe tall i inngangsparameteren
    ''' vil en empty string bli returnert.</returns>
    ''' <remarks>Denne funksjonen gjør at feilformatert data
    ''' ikke sprenger hele applikasjonen.
    ''' </remarks>
    Public Shared Function GetNumberPartOnly(ByVal str As String) As String
        ' For example, "-12,5 kg" gives "12".
        Dim vNumberList As List(Of String) = GetNumberPartsOnly(str)
        If vNumberList.Count > 0 Then
            Return vNumberList(0)
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Returns every run of digits in order: "-12,5 (3)" gives "12", "5" and "3". Input with no
    ''' digits gives an empty list.
    ''' </summary>
    Public Shared Function GetNumberPartsOnly(ByVal str As String) As List(Of String)
        Dim vNumberList As New List(Of String)
        Dim vNumbers As New Regex("[0-9]+")
        For Each vMatch As Match In vNumbers.Matches(str)
            vNumberList.Add(vMatch.Value)
        Next
        Return vNumberList
    End Function

    ''' <summary>
    ''' With includeNorwegianLetters, the letters æøåÆØÅ are stripped before the ASCII check, so
    ''' they pass. Other accented letters always fail. An empty string returns True.
    ''' </summary>
    Public Shared Function IsOnlyDigitsAndLetters(ByVal str As String, Optional ByVal includeNorwegianLetters As Boolean = True, Optional ByVal includeUnderscore As Boolean = False) As Boolean
        Dim vIsMatch As Boolean = False

        If includeNorwegianLetters Then
            str = str.Replace("æ", "")
            str = str.Replace("ø", "")
            str = str.Replace("å", "")
            str = str.Replace("Æ", "")
            str = str.Replace("Ø", "")
            str = str.Replace("Å", "")
            Dim vInvalidChar As Regex
            If includeUnderscore Then
                vInvalidChar = New Regex("[^a-zA-Z0-9_]")
            Else
                vInvalidChar = New Regex("[^a-zA-Z0-9]")
            End If
            vIsMatch = Not vInvalidChar.IsMatch(str)
        Else
            Dim vInvalidChar As Regex
            If includeUnderscore Then
                vInvalidChar = New Regex("[^a-zA-Z0-9_]")
            Else
                vInvalidChar = New Regex("[^a-zA-Z0-9]")
            End If
            vIsMatch = Not vInvalidChar.IsMatch(str)
        End If
        Return vIsMatch
    End Function

    ''' <summary>
    ''' Each letter is replaced by a single letter, so the length is kept and "Blåbær" becomes
    ''' "Blaber".
    ''' </summary>
    Public Shared Function ReplaceNorwegianLetters(ByVal str As String) As String
        str = str.Replace("æ", "e")
        str = str.Replace("ø", "o")
        str = str.Replace("å", "a")

        str = str.Replace("Æ", "E")
        str = str.Replace("Ø", "O")
        str = str.Replace("Å", "A")

        Return str
    End Function

    ''' <summary>
    ''' True when any of æøåÆØÅ occurs. str must not be Nothing.
    ''' </summary>
    Public Shared Function HasNorwegianLetters(ByVal str As String) As Boolean
        Dim vHasNorwegianLetter As Boolean = False

        If str.Contains("æ") Or str.Contains("Æ") Then
            vHasNorwegianLetter = True
        ElseIf str.Contains("ø") Or str.Contains("Ø") Then
            vHasNorwegianLetter = True
        ElseIf str.Contains("å") Or str.Contains("Å") Then
            vHasNorwegianLetter = True
        End If
        Return vHasNorwegianLetter
    End Function

    ''' <summary>
    ''' Longer input is cut to length. Shorter input is padded with padChar, on the right for
    ''' PadAfter and on the left for any other type, so ("AB", 4, PadAfter) gives "AB  ".
    ''' Nothing or empty input returns length spaces, ignoring padChar and type.
    ''' </summary>
    Public Shared Function PadStr(ByVal invalue As String, ByVal length As Integer, ByVal type As PadType, Optional ByVal padChar As String = " ") As String

        If String.IsNullOrEmpty(invalue) Then
            invalue = ""
            For iteration As Integer = 0 To length - 1
                invalue = invalue & " "
            Next
            Return invalue
        End If

        If invalue.Length > length Then
            Return invalue.Substring(0, length)
        ElseIf type = PadType.PadAfter Then
            Return invalue.PadRight(length, padChar)
        Else
            Return invalue.PadLeft(length, padChar)
        End If
    End Function

    ''' <summary>
    ''' Overwrites rather than shifts, so the length is unchanged: ("ABCDEF", "xy", 2) gives
    ''' "ABxyEF". startpos plus the length of insertStr must not exceed the length of source, or
    ''' Substring throws. Nothing or empty input returns source as is.
    ''' </summary>
    Public Shared Function InsertText(ByVal source As String, ByVal insertStr As String, ByVal startpos As Integer) As String
        If String.IsNullOrEmpty(insertStr) OrElse String.IsNullOrEmpty(source) Then
            Return source
        End If
        Dim retval As String
        If startpos = 0 Then
            retval = insertStr & source.Substring(insertStr.Length)
        Else
            retval = source.Substring(0, startpos) & insertStr & source.Substring(startpos + insertStr.Length)
        End If
        Return retval
    End Function

    ''' <summary>
    ''' Fletter inn en collection med parametre inn i en gitt streng.
    ''' Funksjonen virker i forbindelse med den interne brevveksleren som ikke
    ''' benytter seg av WDS men ren tekst. Denne inneholder enkle krøllparenteser
    ''' som placeholder.
    ''' Eksempel: "En abstrakt streng med {0} placeholdere for {1} innfletning"
    ''' </summary>
    ''' <param name="pSourceText">Abstrakt tekst med en eller flere krøllparenteser
    ''' for innfletning av en eller flere verdier.</param>
    ''' <param name="pIsZeroIndexed">Gir hvorvidt indekseringen for innfletning skal være zero-indexed eller ikke.
    ''' Settes denne til true starter indekseringen på 0 og en sekvens med 0, 1, 2 ... kan brukes i
    ''' forbindelse med innfletningen. Settes denne til false starter indekseringen på 1 og en sekvens
    ''' med 1, 2, 3... kan brukes i forbindelse med innfletningen.</param>
    ''' <param name="pParameters">
    ''' Collection med parametere som skal flettes inn i den abstrakte teksten.
    ''' Disse oversendes til pParameters som et ParamArray.
    ''' </param>
    ''' <returns>Komplett streng med innfletnings-verdier. Eksempel "En abstrakt streng med flere Placeholdere for vanlig innfletning"</returns>
    Public Shared Function MergeText(ByVal pSourceText As String,
                                     ByVal pIsZeroIndexed As Boolean,
                                     ByVal pIsRichTextFormat As Boolean,
                        ByVal ParamArray pParameters() As String) As String

        ' On any exception the text merged so far is returned, so later placeholders stay
        ' unfilled.
        Dim lText As String = pSourceText
        Try

            For iParameter As Integer = 0 To pParameters.Length - 1
                Dim lParamIndex As Integer
                ' With pIsZeroIndexed False, the first parameter fills {1}. The braces are
                ' part of the search, so replacing {1} leaves {10} untouched.
                lParamIndex = IIf(pIsZeroIndexed, iParameter, iParameter + 1)      ' Reelt indexparameter som benyttes i MergeText

                If pIsRichTextFormat Then

                    ' The parameter becomes a full RTF document. Group 3 cuts out only the
                    ' text after the font control words and before the closing \par, so it can
                    ' sit inside the existing RTF.
                    Dim lTmpRichText As String = ToRichTextFormat(pParameters(iParameter))
                    Dim lRegexSearchText As String = "({.+}\s*)(\\.+\\f\d+\\fs\d+\s?)(.+)(\\par\s+})"
                    Dim lRegexMatches As List(Of String) = GetRegexGroupsIfMatch(lRegexSearchText, lTmpRichText, 3)

                    If lRegexMatches.Count = 1 Then
                        ' RTF escapes literal braces, so the placeholder appears in RTF source
                        ' as \{n\}.
                        lText = lText.Replace("\{" & lParamIndex & "\}", lRegexMatches(0))

                    Else
                        ' When the pattern does not match, the whole RTF document is
                        ' substituted.
                        lText = lText.Replace("\{" & lParamIndex & "\}", lTmpRichText)

                    End If
                Else
                    ' Every occurrence of {n} is replaced. Placeholders without a matching
                    ' parameter stay as they are.
                    lText = lText.Replace("{" & lParamIndex & "}", pParameters(iParameter))
                End If
            Next
        Catch
            ' Legg inn eventuell feilhåndtering her. Denne
            ' koden skal være robust mot alle typer feil,
            ' i.e. den skal ALDRI slå ut (f.eks. være
            ' i stand til å terminere programmet).
        End Try
        Return lText
    End Function

    ''' <summary>
    ''' Konverterer rich text format med forekomst av en eller flere formateringsstrenger
    ''' til vanlig streng uten formatering
    ''' </summary>
    ''' <param name="pRichText">RichText med forekomst av formateringsstrenger</param>
    ''' <returns>Vanlig tekst</returns>
    Public Shared Function FromRichTextFormat(ByVal pRichText As String) As String
        Dim lPlainText As String
        ' A RichTextBox is created on each call, so this must run on a thread that can create
        ' Windows Forms controls. Text that is not valid RTF makes the Rtf setter throw
        ' ArgumentException.
        Using lTextBox As New RichTextBox()
            lTextBox.Rtf = pRichText
            lPlainText = lTextBox.Text
        End Using
        Return lPlainText
    End Function

    ''' <summary>
    ''' Konverterer vanlig streng uten formateringsstrenger til rich text format
    ''' </summary>
    ''' <param name="pSourceText">Vanlig tekst uten forekomst av formateringsstrenger</param>
    ''' <returns>Rich text format med forekomst av formatstreng</returns>
    Public Shared Function ToRichTextFormat(ByVal pSourceText As String) As String
        Dim lRichText As String
        ' Uses a RichTextBox as in FromRichTextFormat, with the same thread requirement.
        Using lTextBox As New RichTextBox()
            lTextBox.Text = pSourceText
            lRichText = lTextBox.Rtf
        End Using
        Return lRichText
    End Function

    ''' <summary>
    ''' Slår sammen dag, måned og år og returnerer dette som en streng i
    ''' norsk datoformat dd.mm.yyyy.
    ''' </summary>
    ''' <param name="pDay">Dag av måned. Gyldige verdier er 1-31. 0 eller ingen verdi
    ''' utelater dagen.</param>
    ''' <param name="pMonth">Måned av år. Gyldige verdier er 1-12. 0 eller ingen verdi
    ''' utelater dag og måned.</param>
    ''' <param name="pYear">År. Gyldige verdier er 4 eller 2 siffer. 2-sifrede år
    ''' tolkes som 1900-tall eller 2000-tall. 0 eller ingen verdi gir "?".</param>
    ''' <returns>Returnerer en streng i format dd.mm.yyyy, mm.yyyy, yyyy eller "?".</returns>
    Public Shared Function FormatDateString(ByVal pDay As Integer?, _
                                            ByVal pMonth As Integer?, _
                                            ByVal pYear As Integer?) As String

        Dim vDay As String = String.Empty
        Dim vMonth As String = String.Empty
        Dim vYear As String = String.Empty

        ' Missing parts become 0, which the returns below treat as absent.
        If Not pDay.HasValue Then pDay = 0
        If Not pMonth.HasValue Then pMonth = 0
        If Not pYear.HasValue Then pYear = 0

        ' Pads to two digits, so 5 gives "05".
        If pDay.Value < 10 Then
            vDay = "0" & pDay.Value
        Else
            vDay = pDay.Value.ToString()
        End If
        If pMonth.Value < 10 Then
            vMonth = "0" & pMonth.Value
        Else
            vMonth = pMonth.Value
        End If
        ' Two-digit years 21-99 become 19xx and 10-20 become 20xx, so 85 gives 1985 and 15
        ' gives 2015. A one-digit year such as 5 has length 1 and stays "5".
        If Len(pYear.Value.ToString()) = 2 Then
            If pYear.Value > 20 And pYear.Value <= 99 Then
                vYear = "19" & pYear.Value
            Else
                vYear = "20" & pYear.Value
            End If
        Else
            vYear = pYear.Value
        End If
        ' Year 0 overrides everything. Month 0 also drops the day, so (5, 0, 2020) gives
        ' "2020".
        If pYear.Value = 0 Then
            Return "?"
        ElseIf pMonth.Value = 0 Then
            Return vYear
        ElseIf pDay.Value = 0 Then
            Return vMonth & "." & vYear
        Else
            Return vDay & "." & vMonth & "." & vYear
        End If

    End Function

    ''' <summary>
    ''' Tester om input-streng matcher mønster.
    ''' Hvis match: Hent string fra valgte Match, Group.
    ''' </summary>
    ''' <param name="pRegexPattern">RegEx-pattern for test og gruppering.</param>
    ''' <param name="pInput">Inputstreng som vurderes.</param>
    ''' <param name="pGroupNumbers">Matchgruppenummer som ønskes returnert.</param>
    ''' <returns>Returnerer en List(Of String) med Groups for første Match.</returns>
    Public Shared Function GetRegexGroupsIfMatch(ByVal pRegexPattern As String,
                                                 ByVal pInput As String,
                                                 ByVal ParamArray pGroupNumbers() As Integer) As List(Of String)
        ' Groups are taken from the first match only, and group 0 is the whole match. A group
        ' number the pattern lacks gives an empty string. No match gives an empty list.
        Dim lResultList As New List(Of String)
        Dim lRegex As New Regex(pRegexPattern)

        If lRegex.IsMatch(pInput) Then
            Dim vGroups As GroupCollection = lRegex.Match(pInput).Groups
            If vGroups.Count > 0 Then
                For Each i As Integer In pGroupNumbers
                    lResultList.Add(vGroups(i).Value)
                Next
            End If
        End If

        Return lResultList
    End Function

    ''' <summary>
    ''' One inner list per match, in input order, each holding the requested groups for that
    ''' match.
    ''' </summary>
    Public Shared Function GetRegexGroupsIfMatches(ByVal pRegexPattern As String,
                                                   ByVal pInput As String,
                                                   ByVal ParamArray pGroupNumbers() As Integer) _
        As List(Of List(Of String))
        Dim lResultGroupList As New List(Of List(Of String))
        Dim lRegex As New Regex(pRegexPattern)

        If lRegex.IsMatch(pInput) Then
            For Each lMatch As Match In lRegex.Matches(pInput)
                Dim lResultList As New List(Of String)
                Dim vGroups As GroupCollection = lMatch.Groups
                If vGroups.Count > 0 Then
                    For Each i As Integer In pGroupNumbers
                        lResultList.Add(vGroups(i).Value)
                    Next
                End If
                lResultGroupList.Add(lResultList)
            Next
        End If
        Return lResultGroupList
    End Function


    ''' <summary>
    ''' Sammenlikning av strenger uten kulturell innflytning (ordinal sammenlikning).
    ''' </summary>
    Public Shared Function IsEqual(ByVal pString1 As String, ByVal pString2 As String) As Boolean
        ' Compares character codes without culture rules. Nothing equals Nothing but never a
        ' string.
        Return String.Equals(pString1, pString2, StringComparison.Ordinal)
    End Function

    ''' <summary>
    ''' Sammenlikning av strenger uten kulturell innflytning
    ''' og uten hensyn til store og små bokstaver.
    ''' </summary>
    Public Shared Function IsEqualIgnoreCase(ByVal pString1 As String, ByVal pString2 As String) As Boolean
        Return String.Equals(pString1, pString2, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Shared Function StartsWith(ByVal pSourceString As String, ByVal pStartString As String) As Boolean
        ' pSourceString must not be Nothing. The same applies to the other StartsWith and
        ' EndsWith helpers.
        Return pSourceString.StartsWith(pStartString, StringComparison.Ordinal)
    End Function

    Public Shared Function StartsWithIgnoreCase(ByVal pSourceString As String, ByVal pStartString As String) As Boolean
        Return pSourceString.StartsWith(pStartString, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Shared Function EndsWith(ByVal pSourceString As String, ByVal pEndString As String) As Boolean
        Return pSourceString.EndsWith(pEndString, StringComparison.Ordinal)
    End Function

    Public Shared Function EndsWithIgnoreCase(ByVal pSourceString As String, ByVal pEndString As String) As Boolean
        Return pSourceString.EndsWith(pEndString, StringComparison.OrdinalIgnoreCase)
    End Function
End Class
