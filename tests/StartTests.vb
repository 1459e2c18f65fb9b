<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program and checks the main window's title, its registered name, and the four member
''' fields it copies from the splash. It then checks that the splash has been disposed by the time
''' the main window shows.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Start_ShowsSplashThenMainWindowWithTheSplashMemberFields()
        Using app As New RunningApp()
            Assert.Equal("Bluecrest Games' Trivia Monster Monthly Competition Program 2012", app.Read(Function() app.Box.Text))
            Assert.Equal("Unregistered", app.Read(Function() app.Box.RegName.Text))
            Assert.Equal({app.Splash.RegName.Text, app.Splash.LicNum.Text, app.Splash.MemNum.Text, app.Splash.Filer.Text},
                         app.Read(Function() {app.Box.RegName.Text, app.Box.LicNum.Text, app.Box.MemNum.Text, app.Box.Filer.Text}))
            Assert.True(app.Splash.IsDisposed)
        End Using
    End Sub
End Class
