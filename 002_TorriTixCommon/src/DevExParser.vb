Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.XtraReports
Imports DevExpress.XtraEditors.Mask

''' <summary>
''' Turns stored text settings into DevExpress print and report values, returning a fixed default
''' for each type when the text cannot be converted.
''' </summary>
Public Class DevExParser

    ' **************************************************************************************
    ' ***                        PRINTING CONTROL SECTION                                ***
    ' **************************************************************************************
    ''' <summary>
    ''' Will parse values into PageInfo
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseDevExPageInfo(ByVal value As String) As PageInfo
        ' Fallback when the text is Nothing, is not a member name, or the conversion below fails.
        Dim returnValue As PageInfo = PageInfo.Number

        Try
            ' Enum.Parse accepts either a member name (case-sensitive) or a number; a number with
            ' no defined member, e.g. "99", is still returned. The Byte conversion overflows for
            ' values above 255, e.g. "300", and that falls back to Number.
            returnValue = CType([Enum].Parse(GetType(PageInfo), value), Byte)
        Catch
            ' default
        End Try

        Return returnValue
    End Function

    ''' <summary>
    ''' Will parse values into HorzAlignment
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseDevExHorisontalAlignment(ByVal value As String) As HorzAlignment
        Dim returnValue As HorzAlignment = HorzAlignment.Default

        ' Only the digits "0" to "3", with surrounding spaces trimmed, are recognized; member
        ' names such as "Center" and any other text give Default.
        Select Case If(value, String.Empty).Trim.ToLower
            Case "0" : Return HorzAlignment.Default
            Case "1" : Return HorzAlignment.Near
            Case "2" : Return HorzAlignment.Center
            Case "3" : Return HorzAlignment.Far
        End Select

        Return returnValue
    End Function

    ''' <summary>
    ''' Will parse values into BorderStyles
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseDevExBorderStyle(ByVal value As String) As BorderStyles
        Dim returnValue As BorderStyles = BorderStyles.Default

        Try
            ' The parsed value goes through CInt and back to the enum type by implicit conversion;
            ' as with PageInfo, undefined numbers pass through unchanged. The remaining parsers
            ' follow the same pattern with their own defaults.
            returnValue = CInt([Enum].Parse(GetType(BorderStyles), value))
        Catch
            ' default
        End Try

        Return returnValue
    End Function

    ''' <summary>
    ''' Will parse values into LabelAutoSizeMode
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseDevExLabelAutoSizeMode(ByVal value As String) As LabelAutoSizeMode
        Dim returnValue As LabelAutoSizeMode = LabelAutoSizeMode.None

        Try
            returnValue = CInt([Enum].Parse(GetType(LabelAutoSizeMode), value))
        Catch
            ' default
        End Try

        Return returnValue
    End Function

    ' **************************************************************************************
    ' ***                        PRINTER SECTION                                         ***
    ' **************************************************************************************

    ''' <summary>
    ''' Trys to parse a PaddingInfo object.
    ''' </summary>
    ''' <param name="pValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParsePaddingInfo(ByVal pValue As String) As PaddingInfo
        ' Starts from PaddingInfo.Empty; if anything in the block throws, sides already copied
        ' keep their new values and the rest stay as in Empty.
        Dim returnValue As PaddingInfo = PaddingInfo.Empty

        Try
            Dim oPad As Padding = Parser.TryParsePadding(pValue)
            returnValue.Left = oPad.Left
            returnValue.Right = oPad.Right
            returnValue.Top = oPad.Top
            returnValue.Bottom = oPad.Bottom
        Catch
            ' default
        End Try

        Return returnValue
    End Function

    ''' <summary>
    ''' Trys to parse a TextAlignment Object.
    ''' </summary>
    ''' <param name="pValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseTextAlignment(ByVal pValue As String) As TextAlignment
        ' Fallback is TopLeft when the text is not a TextAlignment name or number.
        Dim returnValue As TextAlignment = TextAlignment.TopLeft

        Try
            returnValue = CInt([Enum].Parse(GetType(TextAlignment), pValue))
        Catch
            ' default
        End Try

        Return returnValue
    End Function

    ''' <summary>
    ''' Trys to parse a SumaryRunning object.
    ''' </summary>
    ''' <param name="pValue">The string to be converted.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseSummaryRunning(ByVal pValue As String) As SummaryRunning
        Dim returnValue As SummaryRunning = DevExpress.XtraReports.UI.SummaryRunning.None

        Try
            returnValue = CInt([Enum].Parse(GetType(DevExpress.XtraReports.UI.SummaryRunning), pValue))
        Catch
            ' default
        End Try

        Return returnValue
    End Function

    ''' <summary>
    ''' Trys to parse a ReportUnit object.
    ''' </summary>
    ''' <param name="pValue">The string to be converted.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseReportUnit(ByVal pValue As String) As ReportUnit
        ' Fallback is tenths of a millimeter, the unit used when the stored text cannot be read.
        Dim returnValue As ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter

        Try
            returnValue = CInt([Enum].Parse(GetType(DevExpress.XtraReports.UI.ReportUnit), pValue))

        Catch

        End Try

        Return returnValue
    End Function

    ''' <summary>
    ''' Trys to parse a ScriptLanguage object.
    ''' </summary>
    ''' <param name="pValue">The string to be converted.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseScriptLanguage(ByVal pValue As String) As ScriptLanguage
        ' Fallback is Visual Basic when the stored language text is missing or unknown.
        Dim returnValue As ScriptLanguage = ScriptLanguage.VisualBasic

        Try
            returnValue = CInt([Enum].Parse(GetType(ScriptLanguage), pValue))

        Catch

        End Try

        Return returnValue
    End Function

    ''' <summary>
    ''' Trys to parse a GroupUnion object.
    ''' </summary>
    ''' <param name="pValue">The string to be converted.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseGroupUnion(ByVal pValue As String) As GroupUnion
        Dim returnValue As GroupUnion = DevExpress.XtraReports.UI.GroupUnion.None

        Try
            returnValue = CInt([Enum].Parse(GetType(DevExpress.XtraReports.UI.GroupUnion), pValue))

        Catch

        End Try

        Return returnValue
    End Function

    ''' <summary>
    ''' Trys to parse a ImageSizeMode object.
    ''' </summary>
    ''' <param name="pValue">The string to be converted.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseImageSizeMode(ByVal pValue As String) As ImageSizeMode
        Dim returnValue As ImageSizeMode = ImageSizeMode.Normal

        Try
            returnValue = CInt([Enum].Parse(GetType(ImageSizeMode), pValue))

        Catch

        End Try

        Return returnValue
    End Function

    ''' <summary>
    ''' Trys to parse a MaskType object.
    ''' </summary>
    ''' <param name="pValue">The string to be converted.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseMaskType(ByVal pValue As String) As MaskType
        Dim returnValue As MaskType = MaskType.None

        Try
            returnValue = CInt([Enum].Parse(GetType(MaskType), pValue))

        Catch

        End Try

        Return returnValue
    End Function
End Class
