''' <summary>
''' Checks each setting's typed default, and checks that starting the application shows My.Settings
''' in the form's grid and keeps both a changed value and untouched defaults after exit.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub EachSettingGivesItsTypedDefault()
        Dim settings As New My.MySettings()
        Assert.Equal("メッセージ送信", settings.MessageTimerText)
        Assert.Equal("2", settings.TargetMode)
        Assert.True(settings.ShowErrorMessage)
        Assert.Equal(1900, settings.birthdayYear)
        Assert.Equal(5000L, settings.DocumentReadTimer)
        ' VB date literals are month/day/year.
        Assert.Equal(#12/18/2011#, settings.MessageTimerStartDate)
    End Sub

    <Fact>
    Public Sub StartShowsTheSettingsAndSavesThemOnExit()
        Dim shown As Object = Nothing
        Dim closeShownForm As EventHandler =
            Sub(sender, e)
                ' Idle can fire before the form exists, so the handler waits until a form is open.
                If Application.OpenForms.Count = 0 Then Return
                Dim form As Form1 = Application.OpenForms(0)
                shown = form.PropertyGrid1.SelectedObject
                form.Close()
            End Sub
        My.Settings.LoginID = "user1"
        AddHandler Application.Idle, closeShownForm
        Try
            My.MyProject.Application.Run(New String() {})
        Finally
            ' Removing the handler in Finally keeps it from firing in later tests.
            RemoveHandler Application.Idle, closeShownForm
        End Try

        Assert.Same(My.Settings, shown)
        ' A fresh instance reads the stored values, not the in-memory ones.
        Dim saved As New My.MySettings()
        Assert.Equal("user1", saved.LoginID)
        Assert.Equal("メッセージ送信", saved.MessageTimerText)
        Assert.Equal("2", saved.TargetMode)
    End Sub

End Class
