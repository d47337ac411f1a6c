''' <summary>
''' Checks the texts behind resource keys: one test reads a known key from each resource class and
''' from the merge-code lookup. The other walks every key the code names and gathers each key whose
''' text is null or empty. Because the keys are collected first and asserted once, a single failure
''' lists every gap instead of stopping at the first.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub TextsByKeyComeFromEachResource()
        Assert.Equal("The value is too long.", CommonResources.ErrorsRes.GetString("ValueTooLong"))
        Assert.Equal("Do you want to delete this record?", CommonResources.StringsRes.GetString("AskDelete"))
        Assert.Equal("Preview", CommonResources.GlossaryRes.GetString("Preview"))
        Assert.Equal("[Current date]", LanguageLib.GetMergeCodeRes(MergeCodeResKeys.CurrentDate))
    End Sub

    ' Every key that 001's key enums and 003's designer classes name, and every key a caller passes as text (with the
    ' resource type it passes; the rules of CommonValidate read CommonRes), has a text where its lookup reads.
    <Fact>
    Public Sub EveryNamedKeyHasAText()
        Dim lMissing As New List(Of String)
        ' Calls the lookup for each value of the enum and records "EnumName.Value" when the text
        ' is null or empty; the lookup takes Object because Enum.GetValues yields boxed values,
        ' and each caller casts back.
        Dim lWalk = Sub(pKeys As Type, pLookup As Func(Of Object, String))
                        For Each lKey In [Enum].GetValues(pKeys)
                            If String.IsNullOrEmpty(pLookup(lKey)) Then lMissing.Add(pKeys.Name & "." & lKey.ToString)
                        Next
                    End Sub
        lWalk(GetType(ErrorsResKeys), Function(k) LanguageLib.GetErrorResText(CType(k, ErrorsResKeys)))
        lWalk(GetType(StringsResKeys), Function(k) LanguageLib.GetStringsResText(CType(k, StringsResKeys)))
        lWalk(GetType(GlossaryResKeys), Function(k) LanguageLib.GetGlossaryResText(CType(k, GlossaryResKeys)))
        lWalk(GetType(MergeCodeResKeys), Function(k) LanguageLib.GetMergeCodeRes(CType(k, MergeCodeResKeys)))
        lWalk(GetType(DevTypes.WeekDays), Function(k) LanguageLib.TranslateWeekDays(CType(k, DevTypes.WeekDays)))
        For Each lDesigner In {"ErrorsRes", "StringsRes"}
            ' The designer classes are found by name in the assembly that defines CommonResources;
            ' their properties are Friend and Shared, hence NonPublic and Static, and only the
            ' String ones are checked.
            For Each lProperty In GetType(CommonResources).Assembly.GetType("My.Resources." & lDesigner).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
                If lProperty.PropertyType Is GetType(String) AndAlso String.IsNullOrEmpty(CStr(lProperty.GetValue(Nothing))) Then lMissing.Add(lDesigner & "." & lProperty.Name)
            Next
        Next
        ' Each string is one resource type name followed by the keys that callers pass as text
        ' with that type.
        For Each lCalls In {"CommonRes DateOutOfRange AccountClientRequired CityTooLong ContactTypeRequired ContactValueRequired DepartmentRequired NameExists NameRequired ProtectionLevelRequired UserRequired UserRoleNameRequired ValueTooLong VetDepNo ZipCodeTooLong",
                            "Common ChangeLogDeleted ChangelogMsg SqlSmoFormDatabaseMissingError TestConnectionFailed",
                            "General SqlServerUnableToConnect SqlSmoLibServernameMissingError SqlSmoLibUserNameMissingError", "Labels PleaseSelectDatabase",
                            "Glossary AppName Email Letter Preview Print Sms", "Mastertext AppName", "ThisApplication TestConnectionSucceeded",
                            "Messages BackupAbortedByUser BackupCompleted BackupDatabaseStatusInfo BackupInProgressCancelQuestion DirectoryDoesNotExist OnServer",
                            "Other Administrator Colon InvoiceFee ReadAccess Role User", "Text AskDelete AskDeleteChild AskSaveChanges UniqueUserPerDepartment"}
            Dim lWords = lCalls.Split(" "c)
            ' Enum.Parse is case-sensitive here and throws for a first word that names no
            ' ResourcesType member, which fails the test outright.
            Dim lType = CType([Enum].Parse(GetType(DevTypes.ResourcesType), lWords(0)), DevTypes.ResourcesType)
            ' A missing key is recorded as type and key, for example "Glossary:Preview".
            lMissing.AddRange(lWords.Skip(1).Where(Function(k) String.IsNullOrEmpty(LanguageLib.GetText(k, lType))).Select(Function(k) lWords(0) & ":" & k))
        Next
        Assert.Empty(lMissing)
    End Sub

End Class
