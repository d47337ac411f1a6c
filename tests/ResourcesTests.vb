Public Class ResourcesTests

    <Fact>
    Public Sub TextsByKeyComeFromEachResource()
        Assert.Equal("The value is too long.", CommonResources.ErrorsRes.GetString("ValueTooLong"))
        Assert.Equal("Do you want to delete this record?", CommonResources.StringsRes.GetString("AskDelete"))
        Assert.Equal("Preview", CommonResources.GlossaryRes.GetString("Preview"))
        Assert.Null(CommonResources.MergeCodesRes.GetString("CurrentDate"))
    End Sub

End Class
