''' <summary>
''' Plays rounds on the main window and checks its counters, the countdown and the asked list after
''' category clicks and answers. Category clicks go through Act because they open no modal box.
''' Answers go through Type, which sets the answer box and then posts an Enter key. Some tests write
''' the asked list beforehand to control which questions remain, and each RunningApp deletes that
''' file when it starts and when it is disposed.
''' </summary>
Public Class RoundTests
    ''' <summary>
    ''' Reads all six labels in one UI call so they come from the same moment; the assertions list
    ''' them in this order.
    ''' </summary>
    Private Shared Function Counters(app As RunningApp) As String()
        Dim b = app.Box
        Return app.Read(Function() {b.QB.Text, b.cor_Ans.Text, b.Wro_Ans.Text, b.Gift_Used.Text, b.Gift_Left.Text, b.Countdown.Text})
    End Function

    <Fact>
    Public Sub CategoryClick_InAFreshFolder_AsksAQuestionAndStartsTheCountdown()
        Using app As New RunningApp()
            app.Act(Sub() app.Box.Comp_Cat_Butt.PerformClick())
            Assert.Contains("?", app.Read(Function() app.Box.QB.Text))
            Assert.Matches("^[a-z0-9. ]+$", app.Read(Function() app.Box.Label8.Text))
            ' Each asked question is stored as a line of category and number, and the pattern
            ' allows numbers 1 to 11.
            Assert.Matches("^COMPUTERS, ([1-9]|1[01])\r?\n$", IO.File.ReadAllText(RunningApp.Asked))
            ' The Enum labels count the questions a category has left out of two: after one click
            ' Comp drops to 1 while Game stays at 2.
            Assert.Equal({"1", "1", "2"}, app.Read(Function() {app.Box.QA.Text, app.Box.Enum_Comp.Text, app.Box.Enum_Game.Text}))
            ' The countdown starts at 25, so reaching 24 shows that the timer is ticking.
            RunningApp.WaitFor(Function() app.Read(Function() app.Box.Countdown.Text) = "24", 5)
        End Using
    End Sub

    <Fact>
    Public Sub Question_AlreadyAskedIsNotAskedAgain()
        Using app As New RunningApp()
            ' Every math line except 7 is written, which leaves 7 as the only question the click
            ' can pick and append.
            IO.File.WriteAllLines(RunningApp.Asked, Enumerable.Range(1, 11).Where(Function(n) n <> 7).Select(Function(n) "MATH, " & n))
            app.Act(Sub() app.Box.Mat_Cat_Butt.PerformClick())
            Assert.EndsWith("MATH, 7" & vbNewLine, IO.File.ReadAllText(RunningApp.Asked))
        End Using
    End Sub

    <Fact>
    Public Sub Category_AllElevenAskedBefore_AsksNothingAndKeepsTheWindowAnswering()
        Using app As New RunningApp()
            IO.File.WriteAllLines(RunningApp.Asked, Enumerable.Range(1, 11).Select(Function(n) "MATH, " & n))
            app.Act(Sub() app.Box.Mat_Cat_Butt.PerformClick())
            ' With nothing left the click asks nothing, and neither QA nor the math count changes.
            Assert.Equal({"", "0", "2"}, app.Read(Function() {app.Box.QB.Text, app.Box.QA.Text, app.Box.Enum_Math.Text}))
        End Using
    End Sub

    <Fact>
    Public Sub Category_UsedUp_ShowsMaxedOutAndAsksNothing()
        Using app As New RunningApp()
            app.Act(Sub() app.Box.Rid_Cat_Butt.PerformClick())
            app.Act(Sub() app.Box.Rid_Cat_Butt.PerformClick())
            Assert.Null(RunningApp.Find(Of Maxed_Out)())
            ' The third click on a category whose two questions are used opens Maxed_Out instead
            ' of asking.
            app.Act(Sub() app.Box.Rid_Cat_Butt.PerformClick())
            Assert.NotNull(RunningApp.Find(Of Maxed_Out)())
            Assert.Equal({"2", "0"}, app.Read(Function() {app.Box.QA.Text, app.Box.Enum_Rid.Text}))
        End Using
    End Sub

    <Fact>
    Public Sub Answers_RightThenWrongWithGiftsThenWrongWithNoneLeft()
        Using app As New RunningApp()
            ' Enter before any question is asked changes nothing, and the counters keep their
            ' starting values.
            app.Type("")
            Assert.Equal({"", "0", "0", "0", "3", "25"}, Counters(app))
            app.Act(Sub() app.Box.Sci_Cat_Butt.PerformClick())
            ' Label8 holds the expected answer, so typing it back answers correctly.
            app.Type(app.Read(Function() app.Box.Label8.Text))
            Assert.Equal({"CORRECT ANSWER!", "1", "0", "0", "3", "25"}, Counters(app))
            Assert.InRange(CInt(app.Read(Function() app.Box.BonusBank.Text)), 11, 12)
            ' The timer stops once a question is answered, which is why a second Enter on the next
            ' line changes nothing.
            Assert.False(app.Read(Function() app.Box.Game_Timer.Enabled))
            app.Type("")
            Assert.Equal({"CORRECT ANSWER!", "1", "0", "0", "3", "25"}, Counters(app))
            ' The three wrong answers use up all three gifts, so the wrong count stays at 0.
            For Each category In {app.Box.Sci_Cat_Butt, app.Box.Surv_Cat_Butt, app.Box.Surv_Cat_Butt}
                app.Act(Sub() category.PerformClick())
                app.Type("not the answer")
            Next
            Assert.Equal({"WRONG ANSWER! GIFT USED...", "1", "0", "3", "0", "25"}, Counters(app))
            app.Act(Sub() app.Box.Mus_Cat_Butt.PerformClick())
            ' A fourth wrong answer, with no gifts left, is the first one counted as wrong.
            app.Type("not the answer")
            Assert.Equal({"WRONG ANSWER! NO GIFTS LEFT...", "1", "1", "3", "0", "25"}, Counters(app))
            Assert.Equal("", app.Read(Function() app.Box.User_Answer.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Countdown_RunningOut_CountsTheQuestionWrong()
        Using app As New RunningApp()
            app.Act(Sub() app.Box.His_Cat_Butt.PerformClick())
            ' The countdown runs down from 25, so up to thirty seconds are allowed for it to run
            ' out.
            RunningApp.WaitFor(Function() app.Read(Function() app.Box.QB.Text) = "Out of time!", 30)
            Assert.Equal({"Out of time!", "0", "1", "0", "3", "25"}, Counters(app))
            Assert.False(app.Read(Function() app.Box.Game_Timer.Enabled))
            ' The right answer typed after time has run out is ignored.
            app.Type(app.Read(Function() app.Box.Label8.Text))
            Assert.Equal({"Out of time!", "0", "1", "0", "3", "25"}, Counters(app))
        End Using
    End Sub

    <Fact>
    Public Sub TwentiethAnswer_LocksTheCategories()
        Using app As New RunningApp()
            app.PlayAllQuestions()
            ' After the twentieth answer, both the category buttons and the answer box are
            ' disabled.
            Assert.False(app.Read(Function() app.Box.GroupBox1.Enabled OrElse app.Box.User_Answer.Enabled))
            Assert.Equal({"20", "20"}, app.Read(Function() {app.Box.QA.Text, app.Box.cor_Ans.Text}))
        End Using
    End Sub
End Class
