' Stands in for the COM interface WindowsInstaller.Database: the Property table through msiinfo and msibuild.
Public Class Database

    Private m_Path As String
    ''' <summary>The exported Property table: three header lines, then one "name TAB value" line a row.</summary>
    Private m_Lines As List(Of String)

    Friend Sub New(ByVal pPath As String)
        m_Path = pPath
        m_Lines = New List(Of String)(RunTool("msiinfo", "export """ & pPath & """ Property").Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    ''' <summary>
    ''' Takes the one query shape the tool uses:
    ''' SELECT `Property`.`Value` FROM `Property` WHERE `Property`.`Property`='name'
    ''' </summary>
    Public Function OpenView(ByVal pSql As String) As View
        Dim m As Match = Regex.Match(pSql, "^\s*SELECT\s+`Property`\.`Value`\s+FROM\s+`Property`\s+WHERE\s+`Property`\.`Property`\s*=\s*'([^']*)'\s*$", RegexOptions.IgnoreCase)
        If Not m.Success Then Throw New NotSupportedException("Query not supported: " & pSql)
        Return New View(Me, m.Groups(1).Value)
    End Function

    ''' <summary>Writes the Property table back into the package with msibuild.</summary>
    Public Sub Commit()
        Dim dir As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Try
            Dim idt As String = Path.Combine(dir, "Property.idt")
            File.WriteAllText(idt, String.Join(vbCrLf, m_Lines) & vbCrLf, New UTF8Encoding(False))
            RunTool("msibuild", """" & m_Path & """ -i """ & idt & """")
        Finally
            Directory.Delete(dir, True)
        End Try
    End Sub

    Friend Function FindRow(ByVal pProperty As String) As Integer
        For i As Integer = 3 To m_Lines.Count - 1
            If m_Lines(i).Split(ControlChars.Tab)(0) = pProperty Then Return i
        Next
        Return -1
    End Function

    ''' <summary>Values travel in the IDT form: tab, CR and LF as the characters 16, 17 and 25.</summary>
    Friend Property Value(ByVal pRow As Integer) As String
        Get
            Dim line As String = m_Lines(pRow)
            Return line.Substring(line.IndexOf(ControlChars.Tab) + 1).Replace(ChrW(16), ControlChars.Tab).Replace(ChrW(17), ControlChars.Cr).Replace(ChrW(25), ControlChars.Lf)
        End Get
        Set(ByVal value As String)
            Dim line As String = m_Lines(pRow)
            m_Lines(pRow) = line.Substring(0, line.IndexOf(ControlChars.Tab) + 1) & value.Replace(ControlChars.Tab, ChrW(16)).Replace(ControlChars.Cr, ChrW(17)).Replace(ControlChars.Lf, ChrW(25))
        End Set
    End Property

    Private Shared Function RunTool(ByVal pTool As String, ByVal pArguments As String) As String
        Dim info As New ProcessStartInfo(pTool, pArguments)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        info.StandardOutputEncoding = Encoding.UTF8
        Using p As Process = Process.Start(info)
            Dim errText As Task(Of String) = p.StandardError.ReadToEndAsync()
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New System.Runtime.InteropServices.COMException(pTool & " " & pArguments & ": " & errText.Result & output)
            Return output
        End Using
    End Function

End Class
