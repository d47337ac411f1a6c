' Stand-in for DevExpress (XtraReports, XtraPrinting): report settings enums, a report of bands and labels, and a plain PDF export of its text.

Namespace DevExpress.XtraPrinting

    Public Enum PageInfo As Byte
        None
        Number
        NumberOfTotal
        RomLowNumber
        RomHiNumber
        DateTime
        UserName
        Total
    End Enum

    Public Enum TextAlignment
        TopLeft = 1
        TopCenter = 2
        TopRight = 4
        MiddleLeft = 16
        MiddleCenter = 32
        MiddleRight = 64
        BottomLeft = 256
        BottomCenter = 512
        BottomRight = 1024
    End Enum

    Public Enum ImageSizeMode
        Normal
        StretchImage
        AutoSize
        CenterImage
        ZoomImage
        Squeeze
        Tile
    End Enum

    Public Structure PaddingInfo
        Public Shared ReadOnly Empty As New PaddingInfo()
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Structure

End Namespace

Namespace DevExpress.XtraReports

    Public Enum ScriptLanguage
        CSharp
        VisualBasic
        JScript
    End Enum

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
        Pixels
    End Enum

    Public Enum GroupUnion
        None
        WholePage
        WithFirstDetail
    End Enum

    Public Class XRControl
        Inherits Component
        Public Property Name As String
        Public Property Text As String = String.Empty
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRSubreport
        Inherits XRControl
        Public Property ReportSource As XtraReport
    End Class

    Public Class Band
        Inherits Component
        Public Property Name As String
        Public ReadOnly Property Controls As New List(Of XRControl)
    End Class

    Public Class XtraReportBase
        Inherits Component
        Public Property Name As String
        Public ReadOnly Property Bands As New List(Of Band)

        ''' <summary>Text of the labels in band order, a sub-report's lines in its place.</summary>
        Friend Function GetTextLines() As List(Of String)
            Dim lines As New List(Of String)
            For Each b As Band In Bands
                For Each c As XRControl In b.Controls
                    Dim sub_ As XRSubreport = TryCast(c, XRSubreport)
                    ' A sub-report's text lines are inlined where its control stands, whereas
                    ' DevExpress renders the sub-report with its own layout.
                    If sub_ IsNot Nothing AndAlso sub_.ReportSource IsNot Nothing Then lines.AddRange(sub_.ReportSource.GetTextLines()) Else lines.Add(c.Text)
                Next
            Next
            Return lines
        End Function
    End Class

    Public Class XtraReport
        Inherits XtraReportBase

        ''' <summary>Writes a one-page A4 PDF holding the report's text lines in Helvetica.</summary>
        Public Sub ExportToPdf(pPath As String)
            ' Only the Text of each band control is written, one per line, down a single A4 page
            ' from y 800 at 14-point leading, so text past about 57 lines runs off the page.
            ' DevExpress exports the report's full layout over as many pages as it needs.
            Dim content As New StringBuilder("BT /F1 11 Tf 50 800 Td 14 TL")
            For Each line As String In GetTextLines()
                content.Append(" (").Append(line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)")).Append(") '")
            Next
            content.Append(" ET")
            Dim objects As String() = {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 4 0 R >> >> /Contents 5 0 R >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                "<< /Length " & Encoding.GetEncoding(1252).GetByteCount(content.ToString()) & " >>" & vbLf & "stream" & vbLf & content.ToString() & vbLf & "endstream"}
            Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            Dim enc As Encoding = Encoding.GetEncoding(1252)
            For i As Integer = 0 To objects.Length - 1
                offsets.Add(enc.GetByteCount(pdf.ToString()))
                pdf.Append(i + 1).Append(" 0 obj" & vbLf).Append(objects(i)).Append(vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = enc.GetByteCount(pdf.ToString())
            pdf.Append("xref" & vbLf & "0 ").Append(objects.Length + 1).Append(vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Integer In offsets
                pdf.Append(o.ToString("0000000000")).Append(" 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<< /Size ").Append(objects.Length + 1).Append(" /Root 1 0 R >>" & vbLf & "startxref" & vbLf).Append(xref).Append(vbLf & "%%EOF" & vbLf)
            File.WriteAllBytes(pPath, enc.GetBytes(pdf.ToString()))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraReports.UserDesigner

    ''' <summary>The report designer window.</summary>
    Public Class XRDesignFormEx
        Inherits XtraEditors.XtraForm
    End Class

End Namespace
