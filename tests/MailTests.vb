' Needs the stand-ins of stubs/start.sh running: they save each mail they receive in /tmp/trivia-mail.
Public Class MailTests
    Private Shared ReadOnly Mailbox As String = "/tmp/trivia-mail"

    Private Shared Function Mails() As String()
        Return IO.Directory.GetFiles(Mailbox)
    End Function

    Private Shared Function NewMail(before As String()) As String
        ' Polls for up to ten seconds for the one file absent from the earlier listing.
        ' SingleOrDefault gives Nothing while there is none, which keeps WaitFor polling, and it
        ' throws if two new files appear.
        Return IO.File.ReadAllText(RunningApp.WaitFor(Function() Mails().Except(before).SingleOrDefault(), 10))
    End Function

    ' Clicks the button with the address lookup unreachable and the mail server's certificate refused, answers the
    ' notice that comes first and returns the message that follows it.
    Private Shared Function ErrorWithServersDown(app As RunningApp, button As Button) As String
        ' Kept so that Finally can put the default proxy back for the tests that follow.
        Dim proxy = Net.WebRequest.DefaultWebProxy
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9")
        Net.ServicePointManager.ServerCertificateValidationCallback = Function() False
        Try
            app.Click(button)
            ' The first box is the notice shown before sending; its text is not checked here.
            app.Answer(DialogResult.OK)
            Return app.Answer(DialogResult.OK)
        Finally
            Net.WebRequest.DefaultWebProxy = proxy
            ' Restoring both in Finally stops a failed assertion from leaving the later tests with
            ' a dead proxy and every certificate refused.
            Net.ServicePointManager.ServerCertificateValidationCallback = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Comparing the listing before and after shows that nothing was mailed.
    ''' </summary>
    <Fact>
    Public Sub SubmitScore_BeforeTwentyAnswers_IsDisabledAndMailsNothing()
        Using app As New RunningApp()
            Dim before = Mails()
            app.Click(app.Box.Submit_Score_Butt)
            Assert.StartsWith("This function is disabled until all questions have been answered", app.Answer(DialogResult.OK))
            Assert.Equal(before, Mails())
        End Using
    End Sub

    <Fact>
    Public Sub SubmitScore_AfterTwentyAnswers_MailsTheFinalScore()
        Using app As New RunningApp()
            app.PlayAllQuestions()
            Dim bank = CInt(app.Read(Function() app.Box.BonusBank.Text))
            ' Worked example: with a bank of 11 the expected score is (20 + 3 × 11) × 11 = 53 × 11
            ' = 583.
            Dim score = (20 + 3 * bank) * bank
            Dim before = Mails()
            app.Click(app.Box.Submit_Score_Butt)
            Assert.StartsWith("Please make sure your internet connection is activated", app.Answer(DialogResult.OK))
            ' The trailing space stops a longer number that merely begins with the score from
            ' matching.
            Assert.StartsWith("You have submitted your score of : " & score & " ", app.Answer(DialogResult.OK))
            Dim mail = NewMail(before)
            Assert.Contains("Subject: Trivia Monster Score Submission", mail)
            Assert.Contains("Member ID # None", mail)
            Assert.EndsWith("FINAL SCORE: " & score, mail.TrimEnd())
            Assert.EndsWith("Your score has been submitted succesfully. Thanks again for playing, and good luck!", app.Read(Function() app.Box.QB.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SubmitScore_MailServerRefused_SaysSoAndKeepsTheGame()
        Using app As New RunningApp()
            app.PlayAllQuestions()
            Dim before = Mails()
            Assert.StartsWith("An error # ", ErrorWithServersDown(app, app.Box.Submit_Score_Butt))
            Assert.DoesNotContain("submitted succesfully", app.Read(Function() app.Box.QB.Text))
            Assert.Equal(before, Mails())
        End Using
    End Sub

    <Fact>
    Public Sub Suggestion_AddressLookupDown_SaysSoBeforeAskingAndKeepsTheGame()
        Using app As New RunningApp()
            Dim before = Mails()
            ' Here the error comes before any suggestion is asked for, so the failed lookup alone
            ' ends the flow.
            Assert.StartsWith("An error # ", ErrorWithServersDown(app, app.Box.Suggest_Butt))
            Assert.True(app.Read(Function() app.Box.Visible))
            Assert.Equal(before, Mails())
        End Using
    End Sub

    <Fact>
    Public Sub Suggestion_MailsTheTypedLinesAndTheCallersAddress()
        Using app As New RunningApp()
            Dim before = Mails()
            app.Click(app.Box.Suggest_Butt)
            Assert.StartsWith("Please make sure your internet connection is active", app.Answer(DialogResult.OK))
            ' Answer puts the text into the input box's first text box before pressing OK, so this
            ' is the first suggestion line.
            Assert.Equal("What is your suggestion?", app.Answer(DialogResult.OK, "More music questions"))
            ' Yes asks for another line, which the next input box takes.
            app.Answer(DialogResult.Yes)
            app.Answer(DialogResult.OK, "Fewer riddles")
            Assert.StartsWith("Is there anything else", app.Answer(DialogResult.No))
            Assert.StartsWith("Your suggesstion has been succesfully emailed", app.Answer(DialogResult.OK))
            Dim mail = NewMail(before)
            Assert.Contains("Subject: Trivia Monster - SUGGESTION", mail)
            Assert.Contains("IP Address: 127.0.0.1", mail)
            ' The typed lines must arrive joined by CRLF, in the order they were typed.
            Assert.Contains("More music questions" & vbCrLf & "Fewer riddles", mail)
        End Using
    End Sub
End Class
