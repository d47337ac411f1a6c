''' <summary>
''' Texts with placeholders, Norwegian holidays, report criteria, a field rule on a row and a
''' setting changed by name, printed to the console. With "--db" and a connection string it also
''' reads and writes a flag, a clinic setting and the error log in that clinic database. With
''' "--box" it also shows a message box that closes itself after five seconds, as during a
''' smart-card log-out.
''' </summary>
Module Program

    Sub Main(ByVal pArgs() As String)
        Console.WriteLine(LanguageLib.GetText("AppName", DevTypes.ResourcesType.Mastertext))
        Console.WriteLine(LanguageLib.InsertParameter("Delete {1} on {2}?", "Rex", "Monday"))

        Dim lHolidays = Holidays.CreateInstance(New CultureInfo("nb-NO"))
        Dim lYear As Integer = Date.Today.Year
        Console.WriteLine("Easter {0}: {1:d}", lYear, lHolidays.GetEasterDay(lYear))
        Dim lDay As New Date(lYear, 5, 17)
        Console.WriteLine("{0:d}: {1}", lDay, lHolidays.GetHoliday(lDay))

        Dim lCriteria As New ReportCriteriaHelper
        lCriteria.AddCriteria("Species", "Dog")
        lCriteria.AddDateCriteria(CStr(LookupSystem.ComparativeOperatorsInDatabaseIntValues.Between), New Date(lYear, 1, 1), New Date(lYear, 1, 31))
        Console.WriteLine(lCriteria.GetFormattedCriteria())

        Dim lTable As New DataTable("tbl_Animal")
        lTable.Columns.Add("col_Name", GetType(String))
        Dim lRow = lTable.NewRow
        Dim lValidator As New CommonValidate
        lValidator.AddNotNullCol("col_Name", "ValueRequired")
        lValidator.CurrentRow = lRow
        lValidator.CurrentCol = "col_Name"
        lValidator.CurrentValue = DBNull.Value
        Console.WriteLine("Name valid: {0} ({1})", lValidator.Validate(), lRow.GetColumnError("col_Name"))

        SettingsEditor.Edit("TorriTix_ClinicConnectionString", "Data Source=localhost;Initial Catalog=TorriTix_Practice")
        Console.WriteLine(LanguageLib.AppName)

        ' "--db CONNECTIONSTRING": a flag, a clinic setting and the error log in that clinic database
        Dim lDb As Integer = Array.IndexOf(pArgs, "--db")
        If lDb >= 0 AndAlso lDb + 1 < pArgs.Length Then
            SettingsEditor.Edit("TorriTix_ClinicConnectionString", pArgs(lDb + 1))
            Console.WriteLine("Reminders due: {0}", New FlagHandler().IsDateFlagLongerAgoThan("LastReminderRun", TimeSpan.FromDays(1)))
            LookupSystem.VatRate = 25D
            Console.WriteLine("VAT rate: {0}", LookupSystem.VatRate)
            ExceptionHandler.LogError(New InvalidOperationException("Example error"))
            Using lErrLog As New ErrLogDataSet
                lErrLog.FillErrLog()
                Console.WriteLine("Error log: {0} entries", lErrLog.Tables("tbl_ErrLog").Rows.Count)
            End Using
        End If

        If pArgs.Contains("--box") Then
            TorriTix.Security.User.SmartCardLogOutInProgress = True
            LanguageLib.ShowMsg("Logging out {1}", "TorriTix", TorriTix.Security.User.UserName)
        End If
    End Sub

End Module
