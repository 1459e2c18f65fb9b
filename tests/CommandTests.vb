''' <summary>
''' Works the main window's About, Exit and Check for Updates buttons through a RunningApp and
''' checks each dialog they open by its text. Buttons that open a modal box are pressed with Click,
''' which posts without waiting, and that box is then closed with Answer. Work that opens no modal
''' box goes through Act, which waits for the UI thread. The Exit tests click a category first so
''' that the asked list exists to be kept or deleted.
''' </summary>
Public Class CommandTests
    <Fact>
    Public Sub About_ShowsVersionMemberIdAndTheApplicationPath()
        Using app As New RunningApp()
            app.Act(Sub() app.Box.About_TM_Butt.PerformClick())
            ' The About window opens apart from the click's own call, so it is polled for among
            ' the open forms.
            Dim about = RunningApp.WaitFor(Function() RunningApp.Find(Of About_App)())
            Dim version = GetType(About_App).Assembly.GetName().Version.ToString()
            Assert.Equal({" About Trivia Monster v. " & version, version, "None"},
                         app.Read(Function() {about.Text, about.version_lbl.Text, about.MEM_ID.Text}))
            Assert.True(IO.File.Exists(IO.Path.Combine(RunningApp.Folder, "ABOUT.HTML")))
            app.Click(about.Show_Path)
            ' BaseDirectory ends with a slash that the shown path leaves out, hence the trimmed
            ' expected value.
            Assert.Equal("Your installation directory is : " & RunningApp.Folder.TrimEnd("/"c), app.Answer(DialogResult.OK))
        End Using
    End Sub

    <Fact>
    Public Sub Exit_AnsweredYes_DeletesTheAskedListAndCloses()
        Using app As New RunningApp()
            app.Act(Sub() app.Box.Game_Cat_Butt.PerformClick())
            Assert.True(IO.File.Exists(RunningApp.Asked))
            app.Click(app.Box.Exit_App_Butt)
            Assert.Equal("Would you really like to exit Trivia Monster?", app.Answer(DialogResult.Yes))
            ' Yes brings a second box, the thank-you, which must also be answered before the
            ' application ends.
            Assert.StartsWith("Thank you for playing Trivia Monster Unregistered.", app.Answer(DialogResult.OK))
            ' Ended waits up to ten seconds for the UI thread to finish and is true only if it
            ' did.
            Assert.True(app.Ended)
            Assert.False(IO.File.Exists(RunningApp.Asked))
        End Using
    End Sub

    <Fact>
    Public Sub Exit_AnsweredNo_KeepsTheGameAndTheAskedList()
        Using app As New RunningApp()
            app.Act(Sub() app.Box.Game_Cat_Butt.PerformClick())
            app.Click(app.Box.Exit_App_Butt)
            app.Answer(DialogResult.No)
            Assert.True(app.Read(Function() app.Box.Visible))
            Assert.True(IO.File.Exists(RunningApp.Asked))
        End Using
    End Sub

    <Fact>
    Public Sub CheckForUpdates_ShowsTheNotice()
        Using app As New RunningApp()
            app.Click(app.Box.update_it)
            Assert.StartsWith("Not yet implemented. Please double-click the banner", app.Answer(DialogResult.OK))
        End Using
    End Sub
End Class
