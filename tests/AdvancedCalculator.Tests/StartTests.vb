<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's real startup through My.Application and checks each theme's colours on a
''' reloaded Main. The attribute above runs the tests one at a time, as they share the default
''' forms, MySettings and the UI thread.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsTheSplashScreenThenMainAndExitSavesTheSettings()
        ' Filled on the UI thread by the timer and read after Ui.Run returns.
        Dim Texts As String = Nothing
        Dim MainShown As Boolean = False
        Ui.Run(Sub()
                   ' Discards any Main left by earlier tests, so startup makes and shows a new
                   ' one.
                   MyProject.Forms.Main = Nothing
                   MySettings.Default.Theme = "Plain"
                   ' Stores Plain first, so finding Nano after Reload can only come from the save
                   ' at exit.
                   MySettings.Default.Save()
                   Dim App = MyProject.Application
                   ' The timer ticks on the UI thread while App.Run pumps messages, so it can
                   ' watch the splash screen and Main as startup proceeds.
                   Dim Watch As New Timer With {.Interval = 50}
                   AddHandler Watch.Tick, Sub()
                                              Dim Splash = CType(App.SplashScreen, SplashScreen1)
                                              If Splash IsNot Nothing AndAlso Not Splash.IsDisposed Then
                                                  ' The captions are recorded on each tick while the
                                                  ' splash is visible.
                                                  If Splash.Visible Then Texts = Splash.ApplicationTitle.Text & "|" & Splash.Version.Text & "|" & Splash.Copyright.Text
                                              ElseIf MyProject.Forms.Main.Visible Then
                                                  MainShown = True
                                                  Watch.Stop()
                                                  ' A choice made while the program runs, which only the save at exit stores.
                                                  MySettings.Default.Theme = "Nano"
                                                  ' Closing the main form ends App.Run, which then
                                                  ' saves the settings.
                                                  MyProject.Forms.Main.Close()
                                              End If
                                          End Sub
                   Watch.Start()
                   ' Blocks until Main closes, running the splash screen and then Main.
                   App.Run(New String() {})
                   MySettings.Default.Reload()
               End Sub)
        Assert.Equal("Nano", MySettings.Default.Theme)
        Assert.Equal("Advanced Calculator|Version 2.0.0.2|You are now allowed to copy any part of this program.", Texts)
        Assert.True(MainShown)
    End Sub

    <Fact>
    Public Sub MainLoadAppliesTheSavedTheme()
        Ui.Run(Sub()
                   MySettings.Default.Theme = "Metro"
                   Dim Window = Ui.NewMain()
                   ' Load gives the background, the equals key and the digit keys a different
                   ' colour for each theme.
                   Assert.Equal(Color.LightSkyBlue, Window.BackColor)
                   Assert.Equal(Color.LightSlateGray, Window.Button15.BackColor)
                   Assert.Equal(Color.Silver, Window.Button1.BackColor)
                   ' The guide's default instance is coloured too, without being shown.
                   Assert.Equal(Color.LightSkyBlue, MyProject.Forms.guide.BackColor)

                   MySettings.Default.Theme = "Nano"
                   Window = Ui.NewMain()
                   Assert.Equal(Color.YellowGreen, Window.BackColor)
                   Assert.Equal(Color.CornflowerBlue, Window.Button15.BackColor)
                   Assert.Equal(Color.LightSteelBlue, Window.Button1.BackColor)
                   Assert.Equal(Color.YellowGreen, MyProject.Forms.guide.BackColor)
               End Sub)
    End Sub
End Class
