''' <summary>
''' Starts the application once and inspects, from an Application.Idle hook, the first form it
''' opens. After Run returns, it checks the timing, that this form was disposed, and that a setting
''' changed before the run was saved on exit, then restores that setting.
''' </summary>
Public Class MyApplicationTests

    <Fact>
    Public Sub StartShowsTheSplashAndSavesSettingsAtExit()
        Dim settings = Global.Teldalor.My.Settings.Default
        Dim before = settings.SUserName
        Dim splash As Form = Nothing
        Dim cornerCut, centreHeld As Boolean
        Dim onIdle As EventHandler =
            Sub()
                ' Only the first idle pass that finds an open form records it, so the captured
                ' region results stay those of the splash.
                If splash IsNot Nothing OrElse Application.OpenForms.Count = 0 Then Return
                splash = Application.OpenForms(0)
                cornerCut = Not splash.Region.IsVisible(0, 0)
                centreHeld = splash.Region.IsVisible(splash.Width \ 2, splash.Height \ 2)
            End Sub
        Try
            settings.SUserName = "changed before exit"
            AddHandler Application.Idle, onIdle
            Dim clock = Stopwatch.StartNew()
            Global.Teldalor.My.Application.Run(New String() {})
            clock.Stop()
            RemoveHandler Application.Idle, onIdle

            Assert.IsType(Of Global.Teldalor.SplashScreen1)(splash)
            Assert.NotNull(splash.BackgroundImage)
            Assert.True(cornerCut)
            Assert.True(centreHeld)
            Assert.InRange(clock.Elapsed.TotalSeconds, 4, 20)
            Assert.True(splash.IsDisposed)
            ' Reload drops the in-memory value, so the check below passes only if Run wrote the
            ' value to storage.
            settings.Reload()
            Assert.Equal("changed before exit", settings.SUserName)
        Finally
            settings.SUserName = before
            settings.Save()
        End Try
    End Sub

End Class
