''' <summary>
''' CommonExample encrypt|decrypt TEXT [PviPro|Pvi|PviRijndael]
''' CommonExample select TABLE COLUMN VALUE   (SELECT ... WHERE COLUMN LIKE '%VALUE%')
''' CommonExample check SQL                   (SqlSelectFilter: OK or the DML/DDL found)
''' CommonExample merge TEXT VALUE...         (MergeText with {1}, {2}, ...)
''' </summary>
Module Program

    ''' <summary>
    ''' Returns 1 for too few arguments or an unknown command, 2 when check rejects the SQL, and 0
    ''' otherwise. Every command needs at least two arguments.
    ''' </summary>
    Function Main(ByVal pArgs() As String) As Integer
        If pArgs.Length < 2 Then
            Console.WriteLine("Usage: CommonExample encrypt|decrypt TEXT [PviPro|Pvi|PviRijndael] | select TABLE COLUMN VALUE | check SQL | merge TEXT VALUE...")
            Return 1
        End If
        Select Case pArgs(0).ToLowerInvariant()
            Case "encrypt", "decrypt"
                Dim lAlgorithm As CryptHelper.Algorithm = CryptHelper.Algorithm.PviPro
                ' The algorithm name is matched case-insensitively. A name that is not in
                ' CryptHelper.Algorithm makes Enum.Parse throw ArgumentException.
                If pArgs.Length > 2 Then lAlgorithm = [Enum].Parse(GetType(CryptHelper.Algorithm), pArgs(2), True)
                If pArgs(0).ToLowerInvariant() = "encrypt" Then
                    Console.WriteLine(CryptHelper.Encrypt(pArgs(1), lAlgorithm))
                Else
                    Console.WriteLine(CryptHelper.Decrypt(pArgs(1), lAlgorithm))
                End If
            Case "select"
                ' Needs TABLE, COLUMN and VALUE. The SQL is only printed, never run.
                Console.WriteLine(SQL.BuildSelect(pArgs(1)) & SQL.BuildWhereWithLikeOperator(pArgs(2), pArgs(3)))
            Case "check"
                Dim lFilter As New SqlSelectFilter(pArgs(1))
                Console.WriteLine(If(lFilter.IsOk, "OK", "Rejected: " & lFilter.BadPattern))
                Return If(lFilter.IsOk, 0, 2)
            Case "merge"
                ' Skip(2) passes every argument after TEXT as a merge value. For example, merge
                ' "Hi {1}" Rex gives Rex as the first value.
                Console.WriteLine(StringHelper.MergeText(pArgs(1), False, False, pArgs.Skip(2).ToArray()))
            Case Else
                Console.WriteLine("Unknown command: " & pArgs(0))
                Return 1
        End Select
        Return 0
    End Function

End Module
