''' <summary>
''' Checks the shared helper code one area per test: encryption round trips, number rounding and
''' discounts, parsing with defaults, SQL text builders and the select filter, list and conversion
''' helpers, the GUI-thread check, string and merge helpers, the stop watch, service key names and
''' the browser registry lookup. Most tests call static helpers and compare with fixed expected
''' values. The StopWatch test first clears a process-wide dictionary of instances so its own reader
''' is used. The browser test writes a registry key and removes it only when the test created it.
''' </summary>
Public Class CommonTests

    <Theory>
    <InlineData(CryptHelper.Algorithm.PviPro)>
    <InlineData(CryptHelper.Algorithm.Pvi)>
    <InlineData(CryptHelper.Algorithm.PviRijndael)>
    Public Sub EncryptThenDecryptGivesTheText(pAlgorithm As CryptHelper.Algorithm)
        ' Twenty rounds with the same text: each result must differ from the plain text and
        ' decrypt back to it, so a round trip that fails only on some runs is likely caught.
        For i As Integer = 1 To 20
            Dim lCrypted As String = CryptHelper.Encrypt("Data Source=db;Password=s3cret", pAlgorithm)
            Assert.NotEqual("Data Source=db;Password=s3cret", lCrypted)
            Assert.Equal("Data Source=db;Password=s3cret", CryptHelper.Decrypt(lCrypted, pAlgorithm))
        Next
    End Sub

    <Fact>
    Public Sub NumberHelpersRoundAndDiscount()
        ' The expected 2.12 for 2.125 shows that the midpoint is not rounded up.
        Assert.Equal(2.12, NumberHelper.RoundOff(2.125))
        ' 1.001 and 1.004 count as equal while 1.0 and 1.02 do not, so the tolerance lies between
        ' 0.003 and 0.02.
        Assert.True(NumberHelper.IsDecimalEqual(1.001, 1.004))
        Assert.False(NumberHelper.IsDecimalEqual(1.0, 1.02))
        ' 25 % off 200 gives 150, and the discount is 50. GetOrdinaryAmount reverses this: 150 /
        ' (1 - 0.25) = 200.
        Assert.Equal(150D, NumberHelper.GetAmountAfterDiscount(200D, 25D))
        Assert.Equal(50D, NumberHelper.GetDiscount(200D, 25D))
        Assert.Equal(200D, NumberHelper.GetOrdinaryAmount(150D, 25D))
        ' With 100 % the divisor would be zero, and the helper throws its own exception.
        Assert.Throws(Of TorriTixException)(Function() NumberHelper.GetOrdinaryAmount(150D, 100D))
        Dim lDigits As Decimal
        ' The whole part, 12, is returned, and the fraction, 0.75, comes back through the ByRef
        ' argument.
        Assert.Equal(12, NumberHelper.GetWholeNumber(12.75D, lDigits))
        Assert.Equal(0.75D, lDigits)
    End Sub

    <Fact>
    Public Sub ParserReadsGoodTextAndDefaultsOnBadText()
        Assert.Equal(New Padding(1, 2, 3, 4), Parser.TryParsePadding("1,2,3,4"))
        Assert.Equal(4, Parser.TryParseMargins("1,2,3,4").Bottom)
        Assert.Equal(New Point(3, 4), Parser.TryParsePoint("{X=3,Y=4}"))
        Assert.Equal(New Size(10, 20), Parser.TryParseSize("{Width=10, Height=20}"))
        Assert.Equal(Color.FromArgb(255, 1, 2, 3), Parser.TryParseColor("255, 1, 2, 3"))
        Assert.Equal(New Date(2020, 1, 31), Parser.TryParseDate("2020-01-31", CultureInfo.InvariantCulture))
        Assert.Equal(Printing.PaperKind.Letter, Parser.TryParsePaperKind("Letter"))
        Assert.True(Parser.TryParseBoolean("True"))
        ' Bad text gives the defaults.
        Assert.Equal(0, Parser.TryParseInteger("12a"))
        Assert.Equal(New Size(0, 0), Parser.TryParseSize("wide"))
        ' "Thick" is not a BorderStyle name, so None comes back.
        Assert.Equal(BorderStyle.None, Parser.TryParseBorderStyle("Thick"))
        Assert.Equal(Printing.PaperKind.A4, Parser.TryParsePaperKind("Napkin"))
        ' A colour text with only two parts gives White, and an unknown paper name gives A4.
        Assert.Equal(Color.White, Parser.TryParseColor("1,2"))
        Assert.Equal(0, Parser.TryParseDash("7"))
    End Sub

    <Fact>
    Public Sub SqlBuildersMakeSqlText()
        Assert.Equal("SELECT col_ID, col_Name FROM tbl_User", SQL.BuildSelect("tbl_User", "col_ID", "col_Name"))
        ' Apostrophes in a string value are doubled inside the quotes: O'Hara becomes 'O''Hara'.
        Assert.Equal(" WHERE col_Name = 'O''Hara'", SQL.BuildWhere("col_Name", DevTypes.ComparativeOperators.EqualTo, "O'Hara", pIsStringValue:=True))
        Assert.Equal(" AND col_ID BETWEEN 1 AND 9", SQL.BuildAnd("col_ID", DevTypes.ComparativeOperators.Between, "1", "9"))
        Assert.Equal("UPDATE tbl_User SET col_Name = 'A' WHERE col_ID = 1", SQL.BuildUpdate("tbl_User", {"col_Name"}, {"'A'"}, " WHERE col_ID = 1").Replace("  ", " "))
        Assert.Equal(" DELETE  FROM tbl_Flag WHERE col_ID = 1", SQL.BuildDelete("tbl_Flag", " WHERE col_ID = 1"))
        ' With 1 and 5, the query asks for the first id from 6 on with prefix 'K', in id order.
        Assert.Equal("SELECT TOP 1 * FROM tbl_Sale WHERE col_ID >= 6 AND col_SalePrefix='K'  ORDER BY col_ID", SQL.MoveOneRecordSql("tbl_Sale", 1, 5, "K"))
    End Sub

    <Fact>
    Public Sub LikeOperatorTakesTheValueWithoutItsOwnWildcards()
        ' The value's own "%" is dropped and the value is wrapped in "%" on both sides. With
        ' False, no wildcards are added, but the apostrophe is still doubled.
        Assert.Equal(" WHERE col_Name LIKE '%50%'", SQL.BuildWhereWithLikeOperator("col_Name", "50%"))
        Assert.Equal(" OR col_Name LIKE 'it''s'", SQL.BuildOrWithLikeOperator("col_Name", "it's", False))
    End Sub

    <Fact>
    Public Sub SqlSelectFilterRejectsDmlAndDdl()
        Assert.True(New SqlSelectFilter("SELECT col_ID FROM tbl_User WHERE col_Name = 'x'").IsOk)
        ' A harmful second line after a plain SELECT must still be found, and BadPattern must give
        ' that line.
        Dim lFilter As New SqlSelectFilter("SELECT 1" & vbCrLf & "delete from tbl_User")
        Assert.False(lFilter.IsOk)
        Assert.Equal("delete from tbl_User", lFilter.BadPattern)
        Assert.False(New SqlSelectFilter("UPDATE tbl_User SET col_Name='x'").IsOk)
        Assert.False(New SqlSelectFilter("INSERT INTO tbl_User (col_Name) VALUES ('x')").IsOk)
        Assert.False(New SqlSelectFilter("ALTER TABLE tbl_User").IsOk)
        Assert.False(New SqlSelectFilter("EXEC xp_cmdshell 'dir'").IsOk)
    End Sub

    <Fact>
    Public Sub StdLibListsAndConversions()
        ' 36 entries in 15-minute steps from 0:00: index 4 is 4 × 15 = 60 minutes, "1:00", and
        ' index 35 is 525 minutes, "8:45".
        Dim lMinutes = StdLib.MakeMinutesList()
        Assert.Equal(36, lMinutes.Count)
        Assert.Equal("1:00", lMinutes(4).DisplayText)
        Assert.Equal("8:45", lMinutes(35).DisplayText)
        Assert.Equal({"3", "4", "5"}, StdLib.MakeNumbersList(3, 5).Select(Function(e) e.DisplayText).ToArray())
        Assert.Equal("75", StdLib.MakePercentList()(4).DisplayText)
        ' The text is wrapped as N'...' and its apostrophe is doubled.
        Assert.Equal("N'it''s'", StdLib.SetApostrof("it's"))
        Assert.Equal("Abc", StdLib.FirstCharToUpperCase("abc"))
        Assert.Equal(12, StdLib.pvCInt("12"))
        ' The default, 7, comes back both for "-5" and for a number too large for Integer.
        Assert.Equal(7, StdLib.pvCInt("-5", 7))
        Assert.Equal(7, StdLib.pvCInt("5000000000", 7))
        Assert.Equal("x", StdLib.pvCStr(DBNull.Value, "x"))
        Assert.Equal(5000000000L, StdLib.pvCInt64("5000000000"))
        Assert.Equal(New Date(2020, 5, 1), StdLib.pvShortDate(New Date(2020, 5, 1, 13, 30, 0)))
        ' 0 counts as an invalid edit value, while a non-empty text counts as valid.
        Assert.False(StdLib.IsEditValueValid(0))
        Assert.True(StdLib.IsEditValueValid("x"))
        Assert.NotEmpty(StdLib.GetDiskSimple())
        Assert.Equal(Environment.MachineName, StdLib.GetComputerName(), StringComparer.OrdinalIgnoreCase)
    End Sub

    <Fact>
    Public Sub GuiThreadCheckGoesByThreadName()
        Dim lResult As Boolean
        ' The check goes by thread name: a new thread named cMainGuiThreadName passes both checks.
        ' The test thread, which lacks that name, gets InvalidOperationException.
        Dim lThread As New Threading.Thread(Sub()
                                                 lResult = StdLib.IsMainGuiThread()
                                                 StdLib.EnsureMainGuiThread()
                                             End Sub)
        lThread.Name = StdLib.cMainGuiThreadName
        lThread.Start()
        lThread.Join()
        Assert.True(lResult)
        Assert.Throws(Of InvalidOperationException)(Sub() StdLib.EnsureMainGuiThread())
    End Sub

    <Fact>
    Public Sub StringHelpers()
        Assert.Equal("1234", StringHelper.RemoveWhiteSpace(" 12 3" & vbTab & "4" & vbCrLf))
        ' Only the runs of digits are kept: the minus sign, the comma and the brackets split or
        ' drop out.
        Assert.Equal({"12", "5", "3"}, StringHelper.GetNumberPartsOnly("-12,5 (3)").ToArray())
        Assert.True(StringHelper.IsOnlyDigitsAndLetters("Blåbær1"))
        ' With the second argument False, å and æ no longer count as letters.
        ' ReplaceNorwegianLetters maps å to a and æ to e.
        Assert.False(StringHelper.IsOnlyDigitsAndLetters("Blåbær1", False))
        Assert.Equal("Blaber", StringHelper.ReplaceNorwegianLetters("Blåbær"))
        Assert.Equal("AB  ", StringHelper.PadStr("AB", 4, DevTypes.PadType.PadAfter))
        Assert.Equal("ABxyEF", StringHelper.InsertText("ABCDEF", "xy", 2))
        ' The two-digit year 85 becomes 1985, and day and month are padded to two digits.
        Assert.Equal("05.03.1985", StringHelper.FormatDateString(5, 3, 85))
        Assert.Equal({"2020", "05"}, StringHelper.GetRegexGroupsIfMatch("(\d{4})-(\d\d)", "on 2020-05-01", 1, 2).ToArray())
        Assert.True(StringHelper.StartsWithIgnoreCase("TorriTix", "torri"))
    End Sub

    <Fact>
    Public Sub MergeTextFillsPlaceholdersInPlainText()
        ' A placeholder with no value stays as it is. With True, numbering starts at {0}.
        Assert.Equal("Dear Rex, {2}", StringHelper.MergeText("Dear {1}, {2}", False, False, "Rex"))
        Assert.Equal("a and b", StringHelper.MergeText("{0} and {1}", True, False, "a", "b"))
    End Sub

    <Fact>
    Public Sub MergeTextFillsPlaceholdersInRichText()
        Dim lRtf As String = StringHelper.ToRichTextFormat("Dear {1}, welcome")
        ' The placeholder must survive conversion to RTF, be filled inside the RTF, and read back
        ' as plain text. The result is compared after TrimEnd.
        Dim lMerged As String = StringHelper.MergeText(lRtf, False, True, "Rex")
        Assert.Equal("Dear Rex, welcome", StringHelper.FromRichTextFormat(lMerged).TrimEnd())
    End Sub

    Private Class TestStopWatchReader
        Implements IStopWatchConfigurationReader

        Default Public ReadOnly Property IsActive(pInstance As StopWatch.Instances) As Boolean Implements IStopWatchConfigurationReader.IsActive
            Get
                ' Only the Payment instance is active under this reader.
                Return pInstance = StopWatch.Instances.Payment
            End Get
        End Property
    End Class

    <Fact>
    Public Sub StopWatchKeepsMarkersOnlyWhenActive()
        ' The instances live for the process; another test's logger may have made them with its reader.
        CType(GetType(StopWatch).GetField("_Instances", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), IDictionary).Clear()
        Dim lStopWatch As StopWatch = StopWatch.GetInstance(StopWatch.Instances.Payment, New TestStopWatchReader)
        lStopWatch.SetMarker("start")
        Threading.Thread.Sleep(20)
        lStopWatch.SetMarker("paid")
        Assert.True(lStopWatch.HasDataToLog)
        Dim lLog = lStopWatch.GetLog()
        Assert.Equal({"start", "paid"}, lLog.Select(Function(m) m.Description).ToArray())
        ' After a 20 ms sleep, the second marker's duration must be at least 15 ms, which leaves
        ' room for timer resolution.
        Assert.True(lLog(1).Duration.TotalMilliseconds >= 15)
        ' GetLog empties the log, so a second call returns nothing.
        Assert.Empty(lStopWatch.GetLog())

        Dim lInactive As StopWatch = StopWatch.GetInstance(StopWatch.Instances.LoadReportLayout, New TestStopWatchReader)
        ' LoadReportLayout is inactive under this reader, so the marker is dropped.
        lInactive.SetMarker("ignored")
        Assert.False(lInactive.HasDataToLog)
    End Sub

    <Fact>
    Public Sub WsServiceKeyNames()
        Assert.Equal("sentrlab", WsServiceKeyHelper.GetServiceKey(WsServiceKeyHelper.WsServiceKeys.sentrlab))
        Assert.Equal(WsServiceKeyHelper.WsServiceKeys.vesopatlab, WsServiceKeyHelper.ParseServiceKey("vesopatlab"))
        Assert.Equal("DrBadAnswerReport", WsServiceKeyHelper.GetAnswerReportNameByServiceKey("drbaddaky"))
        Assert.Equal("If", WsServiceKeyHelper.GetJournalAttachmentTextByServiceKey(WsServiceKeyHelper.WsServiceKeys.ifinjury))
        Assert.Equal("Royal Canin", WsServiceKeyHelper.GetWsServiceProviderName("PETFOOD"))
        ' A key with no provider name gives an empty string.
        Assert.Equal("", WsServiceKeyHelper.GetWsServiceProviderName("dyreid"))
        ' ParseServiceKey matches case exactly: "SentrLab" throws where "sentrlab" is a valid key.
        Assert.Throws(Of ArgumentException)(Function() WsServiceKeyHelper.ParseServiceKey("SentrLab"))
    End Sub

    <Fact>
    Public Sub DefaultBrowserIsTheOpenCommandOfHttp()
        ' Records whether HTTP existed before, so that Finally removes only a key the test
        ' created.
        Dim lCreated As Boolean = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("HTTP") Is Nothing
        Using lKey = Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("HTTP\shell\open\command")
            lKey.SetValue("", """/usr/bin/firefox"" ""%1""")
        End Using
        Try
            Assert.Equal("""/usr/bin/firefox"" ""%1""", WindowsRegistryHelper.DefaultBrowser)
        Finally
            If lCreated Then Microsoft.Win32.Registry.ClassesRoot.DeleteSubKeyTree("HTTP")
        End Try
    End Sub

End Class
