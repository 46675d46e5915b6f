Public Class SettingsTests

    <Fact>
    Public Sub EachSettingGivesItsTypedDefault()
        Dim settings As New My.MySettings()
        Assert.Equal("メッセージ送信", settings.MessageTimerText)
        Assert.Equal("2", settings.TargetMode)
        Assert.True(settings.ShowErrorMessage)
        Assert.Equal(1900, settings.birthdayYear)
        Assert.Equal(5000L, settings.DocumentReadTimer)
        Assert.Equal(#12/18/2011#, settings.MessageTimerStartDate)
    End Sub

End Class
