''' <summary>
''' Sets the game's Locale in the registry, as its installer would, then asks Localize.L.
''' These tests share that one value, so they stay in this class and xunit runs them in turn.
''' </summary>
Public Class LocalizeTests
    Private Shared Sub SetGameLocale(locale As String)
        Using gameKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Sims\The Sims 3")
            gameKey.SetValue("Locale", locale)
        End Using
    End Sub

    <Fact>
    Public Sub ChineseLocaleTranslatesKnownMessagesAndPassesOthersThrough()
        SetGameLocale("zh-TW")
        Assert.Equal("资料成功载入！", Localize.L("Profile has been successfully loaded!"))
        Assert.Equal("Not in the table", Localize.L("Not in the table"))
    End Sub

    <Theory>
    <InlineData("en-US")>
    <InlineData("zh-CN")>
    Public Sub OtherLocalesGiveTheMessageUnchanged(locale As String)
        SetGameLocale(locale)
        Assert.Equal("Profile has been successfully loaded!", Localize.L("Profile has been successfully loaded!"))
    End Sub

    <Fact>
    Public Sub MissingGameOrLocaleGivesTheMessageUnchanged()
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Sims\The Sims 3", False)
        Assert.Equal("Please install The Sims 3", Localize.L("Please install The Sims 3"))
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Sims\The Sims 3").Close()
        Assert.Equal("Please install The Sims 3", Localize.L("Please install The Sims 3"))
    End Sub
End Class
