''' <summary>
''' ResourcesExample Errors|Strings|Glossary|MergeCodes KEY...   (prints each key's text)
''' Without arguments it prints a few texts of each resource.
''' </summary>
Module Program

    ''' <summary>
    ''' With fewer than two arguments it calls itself three times with sample keys and returns only
    ''' the last call's code.
    ''' </summary>
    Function Main(ByVal pArgs() As String) As Integer
        If pArgs.Length < 2 Then
            Main({"Glossary", "AppName", "Letter", "Email", "Sms", "Print", "Preview"})
            Main({"Strings", "AskDelete", "BackupCompleted"})
            Return Main({"Errors", "ValueTooLong", "SqlServerUnableToConnect"})
        End If
        Dim lResources As Global.System.Resources.ResourceManager
        ' The resource name is matched case-insensitively. An unknown name prints the usage text
        ' and returns 1.
        Select Case pArgs(0).ToLowerInvariant()
            Case "errors" : lResources = CommonResources.ErrorsRes
            Case "strings" : lResources = CommonResources.StringsRes
            Case "glossary" : lResources = CommonResources.GlossaryRes
            Case "mergecodes" : lResources = CommonResources.MergeCodesRes
            Case Else
                Console.WriteLine("Usage: ResourcesExample Errors|Strings|Glossary|MergeCodes KEY...")
                Return 1
        End Select
        For Each lKey As String In pArgs.Skip(1)
            ' GetString gives Nothing for a key without text, which is printed as "(no text)".
            Console.WriteLine(pArgs(0) & "." & lKey & " = " & If(lResources.GetString(lKey), "(no text)"))
        Next
        Return 0
    End Function

End Module
