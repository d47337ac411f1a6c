Option Compare Binary

Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Public Class Parser

    ''' <summary>
    ''' Reads a "left,top,right,bottom" string. Each field is set only when the commas that bound it
    ''' are found, and any missing field stays 0. Example "1,2,3,4": the comma at 2 gives
    ''' Left=Val("1")=1, the comma at 4 gives Top=Val("2,")=2, the comma at 6 gives Right=3, and the
    ''' last character gives Bottom=4. Val stops at the trailing comma included in each Mid slice.
    ''' </summary>
    Public Shared Function TryParsePadding(ByVal pValue As String) As Padding
        Dim PartValue As Integer
        Dim ParsedValue As Padding
        Dim n As Integer

        ParsedValue = New Padding
        ParsedValue.Left = 0
        ParsedValue.Top = 0
        ParsedValue.Right = 0
        ParsedValue.Bottom = 0

        n = InStr(pValue, ",")
        If n > 0 Then
            PartValue = Val(Left$(pValue, n - 1))
            ParsedValue.Left = PartValue
        End If

        ' When the first comma was missing, n is 0, so this search starts at position 1.
        Dim n2 As Integer = InStr(n + 1, pValue, ",")
        If n2 > 0 Then
            PartValue = Val(Microsoft.VisualBasic.Mid$(pValue, n + 1, n2 - n))
            ParsedValue.Top = PartValue
        End If
        n = n2

        n2 = InStr(n + 1, pValue, ",")
        If n2 > 0 Then
            PartValue = Val(Microsoft.VisualBasic.Mid$(pValue, n + 1, n2 - n))
            ParsedValue.Right = PartValue
        End If
        n = n2

        ' Bottom is read only after a third comma has been found, so a string with two commas
        ' leaves Bottom at 0.
        If n2 > 0 Then
            PartValue = Val(Microsoft.VisualBasic.Right(pValue, pValue.Length - n))
            ParsedValue.Bottom = PartValue
        End If

        Return ParsedValue
    End Function

    ''' <summary>
    ''' Uses the same comma format as TryParsePadding and copies the four sides across field by
    ''' field, because Margins and Padding are unrelated types.
    ''' </summary>
    Public Shared Function TryParseMargins(ByVal pValue As String) As System.Drawing.Printing.Margins
        Dim ParsedValue As System.Drawing.Printing.Margins
        Dim tmpParsedValue As Padding

        ParsedValue = New System.Drawing.Printing.Margins
        tmpParsedValue = Common.Parser.TryParsePadding(pValue)
        ParsedValue.Left = tmpParsedValue.Left
        ParsedValue.Top = tmpParsedValue.Top
        ParsedValue.Right = tmpParsedValue.Right
        ParsedValue.Bottom = tmpParsedValue.Bottom

        Return ParsedValue
    End Function

    ''' <summary>
    ''' Integer.TryParse sets parsedValue to 0 on failure, so bad or null input returns 0 rather
    ''' than throwing. The same applies to the Decimal, Double and Boolean versions below, which
    ''' return 0 or False.
    ''' </summary>
    Public Shared Function TryParseInteger(ByVal value As String) As Integer
        Dim parsedValue As Integer = 0
        Integer.TryParse(value, parsedValue)
        Return parsedValue
    End Function

    Public Shared Function TryParseDecimal(ByVal value As String) As Decimal
        Dim parsedValue As Decimal = New Decimal()
        Decimal.TryParse(value, parsedValue)
        Return parsedValue
    End Function

    ''' <summary>
    ''' With no culture, the overload uses the current culture and its default number styles. With a
    ''' culture, thousands separators are also accepted, for example "1,234.5" under the invariant
    ''' culture.
    ''' </summary>
    Public Shared Function TryParseSingle(ByVal value As String, Optional ByVal pCi As Globalization.CultureInfo = Nothing) As Single
        Dim parsedValue As Single = 0.0!
        If pCi Is Nothing Then
            Single.TryParse(value, parsedValue)
        Else
            Single.TryParse(value, System.Globalization.NumberStyles.Float Or System.Globalization.NumberStyles.AllowThousands, pCi, parsedValue)
        End If

        Return parsedValue
    End Function

    Public Shared Function TryParseDouble(ByVal value As String) As Double
        Dim parsedValue As Double = 0.0
        Double.TryParse(value, parsedValue)
        Return parsedValue
    End Function

    Public Shared Function TryParseBoolean(ByVal value As String) As Boolean
        Dim parsedValue As Boolean = False
        Boolean.TryParse(value, parsedValue)
        Return parsedValue
    End Function

    ''' <summary>
    ''' Parse date string and return a System.DateTime value.
    ''' </summary>
    ''' <param name="value"></param>
    ''' <param name="pCi">For reading date string value from XML document, pass System.Globalization.CultureInfo.InvariantCulture</param>
    ''' <returns></returns>
    ''' <remarks>For reading date string value from XML document, pass System.Globalization.CultureInfo.InvariantCulture</remarks>
    Public Shared Function TryParseDate(ByVal value As String, Optional ByVal pCi As Globalization.CultureInfo = Nothing) As System.DateTime
        ' Nothing here is DateTime.MinValue, and TryParse also leaves it at MinValue on failure,
        ' so callers can test for that value to detect an unparsed date.
        Dim parsedValue As DateTime = Nothing
        If pCi Is Nothing Then
            DateTime.TryParse(value, parsedValue)
        Else
            DateTime.TryParse(value, pCi, Globalization.DateTimeStyles.None, parsedValue)
        End If

        Return parsedValue
    End Function

    ''' <summary>
    ''' Accepts a "{a,b}" or "a,b" string. X and Y are assigned only after both parts convert, so
    ''' any exception, such as a missing second part, returns (0,0).
    ''' </summary>
    Public Shared Function TryParsePoint(ByVal value As String) As System.Drawing.Point
        Dim parsedValue As New System.Drawing.Point(0, 0)
        Dim intValue1 As Integer
        Dim intValue2 As Integer
        Dim stringArray As String()
        Try
            If value.Contains("{") Then
                value = value.Replace("{", String.Empty)
            End If
            If value.Contains("}") Then
                value = value.Replace("}", String.Empty)
            End If

            stringArray = value.Split(New Char() {","c})
            intValue1 = CInt(Common.StringHelper.GetNumberPartOnly(stringArray(0)))
            intValue2 = CInt(Common.StringHelper.GetNumberPartOnly(stringArray(1)))
            parsedValue.X = intValue1
            parsedValue.Y = intValue2
        Catch e As Exception
        End Try

        Return parsedValue
    End Function

    ''' <summary>
    ''' Reads a two-part comma string into Width and Height, the same way TryParsePoint fills X and
    ''' Y. Any exception is swallowed and the result stays (0,0).
    ''' </summary>
    Public Shared Function TryParseSize(ByVal value As String) As System.Drawing.Size
        Dim parsedValue As New System.Drawing.Size(0, 0)
        Dim intValue1 As Integer
        Dim intValue2 As Integer
        Dim stringArray As String()
        Try
            If value.Contains("{") Then
                value.Replace("{", String.Empty)
            End If
            If value.Contains("}") Then
                value.Replace("}", String.Empty)
            End If

            stringArray = value.Split(New Char() {","c})
            intValue1 = CInt(Common.StringHelper.GetNumberPartOnly(stringArray(0)))
            intValue2 = CInt(Common.StringHelper.GetNumberPartOnly(stringArray(1)))
            parsedValue.Width = intValue1
            parsedValue.Height = intValue2
        Catch e As Exception
        End Try

        Return parsedValue
    End Function


    ''' <summary>
    ''' Only values 0 to 4 are accepted, and anything else maps to 0. Val reads a leading number, so
    ''' "3abc" gives 3. A fraction is converted implicitly using banker's rounding, so 2.5 becomes
    ''' 2.
    ''' </summary>
    Public Shared Function TryParseDash(ByVal pValue As String) As Integer
        Dim parsedValue As Integer = 0
        Dim dTmp As Double
        dTmp = Val(pValue)
        If dTmp >= 0 AndAlso dTmp <= 4 Then
            parsedValue = dTmp
        Else
            parsedValue = 0
        End If
        Return parsedValue
    End Function

    ''' <summary>
    ''' A value with commas must have exactly four parts, read as alpha, red, green and blue in that
    ''' order, or Nothing is returned. Each part must be 0 to 255, or FromArgb throws. A value
    ''' without commas is treated as a known color name.
    ''' </summary>
    Public Shared Function TryParseBrush(ByVal value As String) As System.Drawing.Brush
        Dim brush As System.Drawing.Brush = Nothing
        If value.Contains(","c) Then
            Dim intList As New System.Collections.Generic.List(Of Integer)
            For Each item As String In value.Split(New Char() {","c})
                intList.Add(TryParseInteger(Common.StringHelper.GetNumberPartOnly(item)))
            Next
            If intList.Count = 4 Then
                brush = New System.Drawing.SolidBrush(Global.System.Drawing.Color.FromArgb(intList(0), intList(1), intList(2), intList(3)))
            End If
        Else
            brush = New System.Drawing.SolidBrush(Global.System.Drawing.Color.FromName(value))
        End If

        Return brush
    End Function

    ''' <summary>
    ''' Same rules as TryParseBrush, but a comma list with a part count other than 4 leaves the
    ''' default White.
    ''' </summary>
    Public Shared Function TryParseColor(ByVal value As String) As System.Drawing.Color
        Dim parsedColor As System.Drawing.Color = Drawing.Color.White
        If value.Contains(","c) Then
            Dim intList As New Generic.List(Of Integer)
            For Each item As String In value.Split(New Char() {","c})
                intList.Add(TryParseInteger(Common.StringHelper.GetNumberPartOnly(item)))
            Next
            If intList.Count = 4 Then
                parsedColor = System.Drawing.Color.FromArgb(intList(0), intList(1), intList(2), intList(3))
            End If
        Else
            parsedColor = System.Drawing.Color.FromName(value)
        End If

        Return parsedColor
    End Function

    ''' <summary>
    ''' Enum.Parse is case-sensitive. It also accepts numeric strings and comma-separated member
    ''' names. Null, empty or unknown text makes it throw, and the exception is swallowed so the
    ''' default is returned. The same pattern holds for the four enum parsers below.
    ''' </summary>
    Public Shared Function TryParseVerticalOrientation(ByVal value As String) As DevTypes.VerticalOrientation
        Dim parsedOrientation As DevTypes.VerticalOrientation = DevTypes.VerticalOrientation.TopDown
        Try
            parsedOrientation = CType([Enum].Parse(GetType(DevTypes.VerticalOrientation), value), DevTypes.VerticalOrientation)
        Catch
        End Try

        Return parsedOrientation
    End Function

    Public Shared Function TryParseBorderStyle(ByVal value As String) As System.Windows.Forms.BorderStyle
        Dim parsedStyle As System.Windows.Forms.BorderStyle = System.Windows.Forms.BorderStyle.None
        Try
            parsedStyle = CType([Enum].Parse(GetType(System.Windows.Forms.BorderStyle), value), System.Windows.Forms.BorderStyle)
        Catch
        End Try

        Return parsedStyle
    End Function

    Public Shared Function TryParseScrollBars(ByVal value As String) As System.Windows.Forms.ScrollBars
        Dim parsedStyle As ScrollBars = ScrollBars.None
        Try
            parsedStyle = CType([Enum].Parse(GetType(ScrollBars), value), ScrollBars)
        Catch
        End Try

        Return parsedStyle
    End Function

    Public Shared Function TryParseDashStyle(pValue As String) As System.Drawing.Drawing2D.DashStyle
        Dim parsedStyle As System.Drawing.Drawing2D.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Try
            parsedStyle = [Enum].Parse(GetType(System.Drawing.Drawing2D.DashStyle), pValue)
        Catch
        End Try

        Return parsedStyle
    End Function

    Public Shared Function TryParsePaperKind(pValue As String) As System.Drawing.Printing.PaperKind
        Dim value As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
        Try
            value = [Enum].Parse(GetType(System.Drawing.Printing.PaperKind), pValue)
        Catch ex As Exception

        End Try
        Return value
    End Function

End Class
