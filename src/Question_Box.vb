''' <summary>
''' Runs one trivia session on a single form: a category button picks a random unasked question, the
''' player types an answer, and a per-question countdown and answer checks update on-screen
''' counters, all held as control text (questions asked, correct, wrong, gifts, bonus bank,
''' per-category quotas). Question_Master reads the encoded question and answer files for the
''' category, logs each shown question to asked.txt so it is not repeated, and puts the expected
''' answer in Label8 for the KeyPress handler to compare. Once 20 questions have been asked, the
''' score can be computed and emailed over SMTP. A separate button emails free-text suggestions
''' together with the machine's public IP address.
''' </summary>
Public Class Question_Box
    Private Sub Question_Box_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The registration fields are copied from Splash before Splash.Close, so they hold the
        ' values the splash form collected rather than those of a fresh default instance.
        RegName.Text = Splash.RegName.Text
        LicNum.Text = Splash.LicNum.Text
        MemNum.Text = Splash.MemNum.Text
        Filer.Text = Splash.Filer.Text
        Me.Text = "Bluecrest Games' Trivia Monster Monthly Competition Program 2012"
        Splash.Close()

    End Sub

    Private Sub Submit_Score_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Submit_Score_Butt.Click


        ' Any runtime error below, such as a failed network call or SMTP send, jumps to
        ' Errorhandler, which shows the error number and description. The remaining steps,
        ' including the success message, are then skipped.
        On Error GoTo Errorhandler

        Dim NewLine As String = vbNewLine
        Dim nwInterface As Net.NetworkInformation.NetworkInterface


        ' QA holds the count of questions asked, and Question_Master raises it by one per
        ' question. Submission is allowed only when exactly 20 have been asked.
        If QA.Text = 20 Then
            MsgBox("Please make sure your internet connection is activated and working before clicking ''OK''. The application uses email to send off your information.", MsgBoxStyle.Information, "Email Submission,... Internet active?")


            ' Val turns non-numeric text into 0. For example, 15 correct, 3 wrong, 2 gifts left
            ' and a bonus bank of 10 give End_Game 12, Bonus_Multiplier 20 and Final_Score (12 +
            ' 20) * 10 = 320. A bonus bank of 0 therefore always yields a final score of 0.
            Dim End_Game = Val(cor_Ans.Text) - Val(Wro_Ans.Text)
            Dim Bonus_Multiplier = Val(Gift_Left.Text) * Val(BonusBank.Text)
            Dim Final_Score = (End_Game + Bonus_Multiplier) * Val(BonusBank.Text)

            'Submit Score via email,...
            QB.Text = "Final Score : " & Final_Score & ". To play again,you must exit the application and restart. Thanks for playing Trivia Monster. Please wait while your score is being submitted,..." & NewLine & NewLine

            ' Get network interface information.
            Dim nwInterDesc(25) As String
            ' The three arrays share idxNIC as their index and have 26 slots (0 to 25). A machine
            ' reporting more interfaces than that raises an index error, which goes to
            ' Errorhandler and stops the submission.
            Dim nwInterDNSip(25) As String
            Dim GetNIC(25) As Object
            Dim idxNIC As Integer = 0

            ' One pass over every adapter records its description and last DNS address, but only
            ' when it has DNS servers. Every adapter gets a MAC entry, so idxNIC counts all
            ' adapters.
            Dim nwInterfaces() As Net.NetworkInformation.NetworkInterface = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()


            For Each nwInterface In nwInterfaces
                Dim nwInterfaceProperties As Net.NetworkInformation.IPInterfaceProperties = nwInterface.GetIPProperties
                Dim dnsServers As Net.NetworkInformation.IPAddressCollection = nwInterfaceProperties.DnsAddresses

                If dnsServers.Count > 0 Then
                    nwInterDesc(idxNIC) = nwInterface.Description

                    For Each dnsAddress As Net.IPAddress In dnsServers
                        ' Each DNS address overwrites the one before it, so only the last address
                        ' per adapter remains. The "{0}" is joined as literal text, not filled by
                        ' a format call.
                        nwInterDNSip(idxNIC) = "  DNS Servers ............................. : {0}" & dnsAddress.ToString

                    Next

                End If

                GetNIC(idxNIC) = nwInterface.GetPhysicalAddress.ToString


                idxNIC = idxNIC + 1

            Next


            ' The upper bound is idxNIC - 5, so the loop body runs only when at least five
            ' adapters were found. With exactly five it runs once, for slot 0.
            For Nic As Integer = 0 To idxNIC - 5

                Dim HeaderInfo As String = HeaderInfo & nwInterDesc(Nic) & "    " & nwInterDNSip(Nic) & "     " & GetNIC(Nic) & NewLine & NewLine

            Next


            Dim email_message As New System.Net.Mail.MailMessage
            email_message.Subject = "Trivia Monster Score Submission"
            ' The message goes to a fixed score mailbox. The sender identity matches the account
            ' used for SMTP credentials further down.
            email_message.To.Add("scores@mail.example")
            email_message.From = New System.Net.Mail.MailAddress("noreply@mail.example")

            Dim header
            Dim SUBmessage As String
            Dim Body As String


            Dim NAMEofUSER = RegName.Text
            SUBmessage = "Trivia Monster Monthly Score Submission - FROM - Mem Num: " & MemNum.Text & NewLine

            SUBmessage = SUBmessage & "--------------------------------------------------------------------------------"

            header = "Platform: " & My.Computer.Info.OSPlatform & NewLine _
            & " Version : " & My.Computer.Info.OSVersion & NewLine _
            & " Full Name : " & My.Computer.Info.OSFullName
            Dim MEMinfo = " Total Physical / Virtual Memory (Available): " & My.Computer.Info.TotalPhysicalMemory.ToString & "(" & My.Computer.Info.AvailablePhysicalMemory.ToString & _
            ") / " & My.Computer.Info.TotalVirtualMemory.ToString & "(" & My.Computer.Info.AvailableVirtualMemory.ToString

            Dim UserPCinfo = "PC User Name: " & My.User.Name & "   Computer Name : " & My.Computer.Name & NewLine & _
                "  IP Address: " & NewLine & " Date & time : " & Now & NewLine

            Body = SUBmessage & NewLine & "Application Title : " & My.Application.Info.ProductName & " v " _
            & My.Application.Info.Version.Major & "." & _
            My.Application.Info.Version.Minor & "." & _
            My.Application.Info.Version.Build & "." & _
            My.Application.Info.Version.Revision & NewLine & NewLine

            ' The body carries the registration name, licence and member number copied from Splash
            ' at load time, and then the final score. These are the only player-specific values in
            ' the submitted score mail.
            Body = Body & "Name: " & NAMEofUSER & NewLine & "License Key: " & LicNum.Text & NewLine


            Body = Body & "===================================" & NewLine

            Body = Body & "Member information: ; IP Address: (found in email header)"


            Body = Body & "Registered Name: " & RegName.Text & NewLine
            Body = Body & "Member ID # " & MemNum.Text & NewLine
            Body = Body & "License # " & LicNum.Text & NewLine

            Body = Body & "FINAL SCORE: " & Final_Score

            email_message.Body = Body

            Dim SmtpServer As New Net.Mail.SmtpClient("smtp.mail.example")

            SmtpServer.EnableSsl = True

            ' The SMTP password is read from the SmtpPassword key in the application's config
            ' appSettings rather than written in the code.
            SmtpServer.Credentials = New _
                Net.NetworkCredential("noreply@mail.example", Configuration.ConfigurationManager.AppSettings("SmtpPassword"))

            SmtpServer.Port = 5125

            ' Send is synchronous, so the form waits until the server accepts the message or an
            ' exception sends control to Errorhandler. Only after a successful send are the client
            ' and message disposed, the confirmation shown and QB updated.
            SmtpServer.Send(email_message)
            SmtpServer.Dispose()
            email_message.Dispose()
            MsgBox("You have submitted your score of : " & Final_Score & " to the Trivia Monster email bank. Your score will be downloaded and your results calculated at tally time.", MsgBoxStyle.Information, "Score Submitted Succesfully!")
            QB.Text = QB.Text & "Your score has been submitted succesfully. Thanks again for playing, and good luck!"



        Else

            MsgBox("This function is disabled until all questions have been answered. Please also make sure your internet connection is active for the email submission.")

        End If
        Exit Sub

Errorhandler:
        MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description, MsgBoxStyle.Exclamation, "An error has occurred")

    End Sub


    Private Sub Exit_App_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_App_Butt.Click

        Dim Exit_Program As MsgBoxResult = MsgBox("Would you really like to exit Trivia Monster?", MsgBoxStyle.YesNo, "Confirm Exit Instruction")
        If Exit_Program = MsgBoxResult.Yes Then
            Dim NewLine As String = vbNewLine


            ' asked.txt is the log of questions already shown, which Question_Master reads to
            ' avoid repeats. Deleting it on a confirmed exit means the next run starts with no
            ' questions excluded.
            If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\asked.txt") Then
                System.IO.File.Delete(My.Application.Info.DirectoryPath & "\asked.txt")

            End If

            MsgBox("Thank you for playing Trivia Monster " & RegName.Text & ". Your membership is greatly appreciated. The results will be collected and calculated around the 7th of month. To become a member please purchase your membership through our orders page. You can get to our website by double-clicking the banner in the ''About'' section." & NewLine & NewLine & " - Trivia Monster Admin Team", MsgBoxStyle.Information, "See you next time,...")

            Me.Close()
        End If
    End Sub

    'Comp Button
    Private Sub Comp_Cat_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comp_Cat_Butt.Click


        ' Each Enum_ label holds how many questions remain for that category, and Question_Master
        ' decrements it when a question is shown. A count of zero or less opens Maxed_Out instead
        ' of asking.
        If Enum_Comp.Text <= 0 Then

            Maxed_Out.Show()

        Else

            ' The category string must match both the .QUS/.ASR file base name under the Questions
            ' folder and a Case in Question_Master's Select. A mismatch either fails to open a
            ' file or leaves no counter decremented.
            Call Question_Master("COMPUTERS")

        End If
    End Sub
    'Game Button
    Private Sub Game_Cat_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Game_Cat_Butt.Click



        If Enum_Game.Text <= 0 Then

            Maxed_Out.Show()

        Else

            Call Question_Master("GAMES")

        End If

    End Sub
    'History Button
    Private Sub His_Cat_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles His_Cat_Butt.Click



        If Enum_History.Text <= 0 Then
            Maxed_Out.Show()
        Else

            Call Question_Master("HISTORY")

        End If

    End Sub
    'Literature Button
    Private Sub Lit_Cat_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lit_Cat_Butt.Click


        If Enum_Lit.Text <= 0 Then

            Maxed_Out.Show()

        Else

            Call Question_Master("LITERATURE")

        End If

    End Sub
    'Riddle Category
    Private Sub Rid_Cat_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rid_Cat_Butt.Click



        If Enum_Rid.Text <= 0 Then
            Maxed_Out.Show()
        Else

            Call Question_Master("RIDDLES")

        End If


    End Sub


    'Math Category
    Private Sub Mat_Cat_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mat_Cat_Butt.Click



        If Enum_Math.Text <= 0 Then
            Maxed_Out.Show()
        Else

            Call Question_Master("MATH")

        End If

    End Sub
    'Movie Category
    Private Sub Mov_Cat_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mov_Cat_Butt.Click


        If Enum_Movie.Text <= 0 Then
            Maxed_Out.Show()
        Else

            Call Question_Master("MOVIES")

        End If

    End Sub
    'Survival Category
    Private Sub Surv_Cat_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surv_Cat_Butt.Click



        If Enum_Surv.Text <= 0 Then
            Maxed_Out.Show()
        Else

            Call Question_Master("SURVIVAL")

        End If

    End Sub
    'Science Cat
    Private Sub Sci_Cat_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sci_Cat_Butt.Click



        If Enum_Sci.Text <= 0 Then
            Maxed_Out.Show()
        Else

            Call Question_Master("SCIENCE")

        End If


    End Sub
    'Music Category
    Private Sub Mus_Cat_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mus_Cat_Butt.Click




        If Enum_Music.Text <= 0 Then
            Maxed_Out.Show()
        Else

            Call Question_Master("MUSIC")

        End If


    End Sub
    ''' <summary>
    ''' Returns no value and is used only for its effects. It shows one question in QB, stores the
    ''' expected answer in Label8, and updates QA and the category counter.
    ''' </summary>
    Private Function Question_Master(ByVal Pick_Cat As String)

        On Error GoTo ErrorSub

        Dim Question_Text As String
        Dim FileDir As String
        Dim Reader_Questions As System.IO.StreamReader
        Dim foundindex As Integer
        Dim my_Question As String
        Dim Letter
        Dim Letter_Code
        Dim Position As Integer
        Dim Answer_Text As String
        Dim Reader As System.IO.StreamReader
        Dim validate As String

        Dim NewLine As String = vbNewLine
        Dim Confirm As Boolean

        ' Once 20 questions have been asked, the function does nothing and no new question is
        ' shown.
        If QA.Text < 20 Then

            FileDir = My.Application.Info.DirectoryPath & "\Questions\"

            foundindex = 0
            Confirm = False


            Dim index As Integer
            ' Holds up to 101 lines of asked.txt. A longer log raises an index error, and ErrorSub
            ' handles it.
            Dim Asked_List(100) As String
            Dim Asked_Line As String
            Dim max As Integer

            index = 0
            max = 0
            FileDir = FileDir & Pick_Cat


            Confirm = False
            Randomize()

            If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\asked.txt") Then
                Reader = New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\asked.txt")

                ' The final Nothing returned at end of file is also stored, so index ends up as
                ' the line count plus one. The later check loop therefore also compares against
                ' that empty entry.
                Do
                    Asked_Line = Reader.ReadLine()

                    Asked_List(index) = Asked_Line
                    index = index + 1
                Loop Until Asked_Line = Nothing
                Reader.Close()

            Else

                Confirm = False

            End If

            ' For example, Pick_Cat "MATH" opens Questions\MATH.QUS in the application folder.
            ' This reader is opened once, before the yesitis retry label.
            Reader_Questions = New System.IO.StreamReader(FileDir & ".QUS")


yesitis: 'Begin question selection process
            foundindex = Int(Rnd() * 11) + 1

            ' validate uses the same "CATEGORY, n" form that is later appended to asked.txt, for
            ' example "MATH, 7". This is what lets the two be compared as plain strings.
            validate = Pick_Cat & ", " & CStr(foundindex)

            Dim Question_Lines(100) As String
            Dim I_Line As Integer = 0


            For I_Line = 0 To index - 1

                ' A match means this question was already shown, so a new number is drawn. The
                ' shared max counter caps retries, and once it passes 3000 the function exits
                ' without showing a question.
                If Asked_List(I_Line) = validate Then
                    Confirm = True
                    max = max + 1
                    If max > 3000 Then Exit Function
                    GoTo yesitis
                Else

                    Confirm = False

                End If


            Next I_Line

            I_Line = 0

            ' Every line read also increments max, so the 3000 limit counts both repeat retries
            ' and lines read.
            Do
                Question_Lines(I_Line) = Reader_Questions.ReadLine()
                I_Line = I_Line + 1
                max = max + 1

            Loop Until Question_Lines(I_Line - 1) = Nothing


            If max > 3000 Then
                Exit Function
            End If

            ' In Visual Basic a Nothing string equals "", so a number past the end of the file or
            ' a blank line both lead to a fresh draw.
            If Question_Lines(foundindex) = "" Then

                GoTo yesitis
            End If

            ' Each character is taken in order from left to right, and 117 is subtracted from its
            ' character code. For example, a code of 200 comes out as the character with code 83.
            ' The answer file below is treated the same way, so both files must use the same
            ' offset.
            For Position = 0 To Question_Lines(foundindex).Length - 1
                Letter = Microsoft.VisualBasic.Right(Question_Lines(foundindex), Question_Lines(foundindex).Length - Position)
                Letter = Microsoft.VisualBasic.Left(Letter, 1)
                Letter_Code = Asc(Letter)
                Letter_Code = Letter_Code - 117
                Question_Text = Question_Text & Chr(Letter_Code)
            Next Position

            my_Question = Pick_Cat & ", " & foundindex & NewLine

            ' The append flag True adds one "CATEGORY, n" line per shown question. The log
            ' therefore grows through the session until a confirmed exit deletes it.
            My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath & "\asked.txt", my_Question, True)

            I_Line = 0


            ' Answers are matched by line position, so line n of the .ASR file must belong to line
            ' n of the .QUS file.
            Dim Reader_Answers As New System.IO.StreamReader(FileDir & ".ASR")
            Dim Answer_Lines(100) As String

            Do
                Answer_Lines(I_Line) = Reader_Answers.ReadLine()
                I_Line = I_Line + 1
            Loop Until Answer_Lines(I_Line - 1) = Nothing
            Reader_Answers.Close()

            For Position = 0 To Answer_Lines(foundindex).Length - 1
                Letter = Microsoft.VisualBasic.Right(Answer_Lines(foundindex), Answer_Lines(foundindex).Length - Position)
                Letter = Microsoft.VisualBasic.Left(Letter, 1)
                Letter_Code = Asc(Letter)
                Letter_Code = Letter_Code - 117
                Answer_Text = Answer_Text & Chr(Letter_Code)
            Next Position
            ' Label8 holds the expected answer, and User_Answer_KeyPress compares typed text
            ' against it exactly.
            Label8.Text = Answer_Text

            Reader_Questions.Close()

            ' A question that decodes to empty text is discarded and another number is drawn.
            ' Otherwise the question is shown and the counters change.
            If Question_Text = "" Then
                GoTo yesitis

            Else
                QB.Text = Question_Text

                ' Starting Game_Timer begins the countdown that Game_Timer_Tick runs down. Raising
                ' QA here is what eventually unlocks score submission at 20.
                Me.Game_Timer.Enabled = True
                User_Answer.Focus()
                QA.Text += 1
                ' Only the chosen category's remaining count drops, which the matching button
                ' checks before calling here.
                Select Case Pick_Cat
                    Case "COMPUTERS"
                        Enum_Comp.Text -= 1
                    Case "GAMES"
                        Enum_Game.Text -= 1
                    Case "HISTORY"
                        Enum_History.Text -= 1
                    Case "LITERATURE"
                        Enum_Lit.Text -= 1
                    Case "MATH"
                        Enum_Math.Text -= 1
                    Case "MOVIES"
                        Enum_Movie.Text -= 1
                    Case "RIDDLES"
                        Enum_Rid.Text -= 1
                    Case "SCIENCE"
                        Enum_Sci.Text -= 1
                    Case "SURVIVAL"
                        Enum_Surv.Text -= 1
                    Case "MUSIC"
                        Enum_Music.Text -= 1
                End Select
            End If

        End If

        Exit Function


ErrorSub:
        MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description, MsgBoxStyle.Exclamation, "An error has occurred")

    End Function

    Private Sub Suggest_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suggest_Butt.Click

        On Error GoTo Errorhandler

        MsgBox("Please make sure your internet connection is active for the email submission. You can also use this function to challenge questions. This may help your and help streamline the question files for the members.", MsgBoxStyle.Information, "No Code Yet...")


        Dim NewLine As String = vbNewLine


        ' The public IP address is fetched from a web service into ip.txt, read back as text and
        ' then deleted. If there is no connection, this call fails first and ErrorHandler runs
        ' before any mail is built.
        My.Computer.Network.DownloadFile("http://automation.whatismyip.com/n09230945.asp", My.Application.Info.DirectoryPath & "\ip.txt")
        Dim ReadIP As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\ip.txt")
        My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\ip.txt")


        Dim nwInterface As Net.NetworkInformation.NetworkInterface

        ' Get network interface information.
        Dim nwInterDesc(25) As String
        Dim nwInterDNSip(25) As String
        Dim GetNIC(25) As Object
        Dim idxNIC As Integer = 0
        Dim suggestions As String = ""

        Dim nwInterfaces() As Net.NetworkInformation.NetworkInterface = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()


        For Each nwInterface In nwInterfaces
            Dim nwInterfaceProperties As Net.NetworkInformation.IPInterfaceProperties = nwInterface.GetIPProperties
            Dim dnsServers As Net.NetworkInformation.IPAddressCollection = nwInterfaceProperties.DnsAddresses

            If dnsServers.Count > 0 Then
                nwInterDesc(idxNIC) = nwInterface.Description


                For Each dnsAddress As Net.IPAddress In dnsServers
                    nwInterDNSip(idxNIC) = "  DNS Servers ............................. : {0}" & dnsAddress.ToString


                Next

            End If

            GetNIC(idxNIC) = nwInterface.GetPhysicalAddress.ToString


            idxNIC = idxNIC + 1

        Next


        ' As in the score submission, the body runs only when at least five adapters were found.
        For Nic As Integer = 0 To idxNIC - 5

            Dim HeaderInfo As String = HeaderInfo & nwInterDesc(Nic) & "    " & nwInterDNSip(Nic) & "     " & GetNIC(Nic) & NewLine & NewLine

        Next

        Dim email_message As New System.Net.Mail.MailMessage
        email_message.Subject = "Trivia Monster - SUGGESTION"
        email_message.To.Add("scores@mail.example")

        email_message.From = New System.Net.Mail.MailAddress("noreply@mail.example")

        Dim header
        Dim SUBmessage As String
        Dim Body As String


        Dim NAMEofUSER = RegName.Text
        SUBmessage = "Trivia Monster - SUGESTION (From Member #): " & MemNum.Text & NewLine

        SUBmessage = SUBmessage & "--------------------------------------------------------------------------------"

        header = "Platform: " & My.Computer.Info.OSPlatform & NewLine _
        & " Version : " & My.Computer.Info.OSVersion & NewLine _
        & " Full Name : " & My.Computer.Info.OSFullName
        Dim MEMinfo = " Total Physical / Virtual Memory (Available): " & My.Computer.Info.TotalPhysicalMemory.ToString & "(" & My.Computer.Info.AvailablePhysicalMemory.ToString & _
        ") / " & My.Computer.Info.TotalVirtualMemory.ToString & "(" & My.Computer.Info.AvailableVirtualMemory.ToString

        Dim UserPCinfo = "PC User Name: " & My.User.Name & "   Computer Name : " & My.Computer.Name & NewLine & _
            "  IP Address: " & ReadIP & NewLine & " Date & time : " & Now & NewLine

        Body = SUBmessage & NewLine & "Application Title : " & My.Application.Info.ProductName & " v " _
        & My.Application.Info.Version.Major & "." & _
        My.Application.Info.Version.Minor & "." & _
        My.Application.Info.Version.Build & "." & _
        My.Application.Info.Version.Revision & NewLine & NewLine

        Body = Body & "Name: " & NAMEofUSER & NewLine & "License Key: " & LicNum.Text & NewLine


        Body = Body & "===================================" & NewLine

        ' Unlike the score mail, this body includes the downloaded public IP text.
        Body = Body & "Member information: ; IP Address: " & ReadIP & NewLine


        Body = Body & "Registered Name: " & RegName.Text & NewLine
        Body = Body & "Member ID # " & MemNum.Text & NewLine
        Body = Body & "License # " & LicNum.Text & NewLine


        Dim Q As String
        Dim makesure As MsgBoxResult

        ' Each InputBox entry is appended on a new line, and the loop continues until the player
        ' answers No. A cancelled or empty InputBox returns "", which adds a blank line.
        Do
            Q = InputBox("What is your suggestion?", "Make Suggestion...")
            suggestions = suggestions & NewLine & Q

            makesure = MsgBox("Is there anything else you would like to add to your suggestion?", MsgBoxStyle.YesNo, "Add More To Suggestion?")
        Loop Until makesure = MsgBoxResult.No


        Body = Body & "======================================"
        Body = Body & suggestions
        Body = Body & "======================================"


        email_message.Body = Body

        Dim SmtpServer As New Net.Mail.SmtpClient("smtp.mail.example")

        SmtpServer.EnableSsl = True

        SmtpServer.Credentials = New _
            Net.NetworkCredential("noreply@mail.example", Configuration.ConfigurationManager.AppSettings("SmtpPassword"))

        SmtpServer.Port = 5125

        SmtpServer.Send(email_message)
        SmtpServer.Dispose()
        email_message.Dispose()

        MsgBox("Your suggesstion has been succesfully emailed to the Admin Team.... Thank you for your suggestion. We will take it under consideration.")
        Exit Sub

Errorhandler:
        MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description, MsgBoxStyle.Exclamation, "An error has occurred")

    End Sub

    Private Sub About_TM_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About_TM_Butt.Click

        About_App.Show()

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Each tick swaps the two colours between Label10 and Label11, so they flash in turn. On
        ' the first tick Label10 is not yet blue, so it becomes blue.
        If Label10.ForeColor <> Color.Blue Then
            Label10.ForeColor = Color.Blue
            Label11.ForeColor = Color.Lime

        Else
            Label10.ForeColor = Color.Lime
            Label11.ForeColor = Color.Blue

        End If


    End Sub

    Private Sub User_Answer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles User_Answer.KeyPress

        Dim Path As String = My.Application.Info.DirectoryPath
        Dim Winner As String

        ' An answer is taken only when Enter (character 13) is pressed and QB shows a live
        ' question. After a verdict, a timeout or with QB empty, Enter is ignored, so each
        ' question is judged at most once.
        If ((QB.Text <> "WRONG ANSWER! NO GIFTS LEFT...") And _
           (QB.Text <> "WRONG ANSWER! GIFT USED...") And _
           (QB.Text <> "CORRECT ANSWER!") And _
           (QB.Text <> "Out of time!") And _
           (QB.Text <> "")) AndAlso e.KeyChar = ChrW(13) Then
            ' The comparison is an exact string match with the decoded answer, so case, spacing
            ' and punctuation must all agree.
            If User_Answer.Text = Label8.Text Then

                cor_Ans.Text += 1

                Game_Timer.Enabled = False
                ' Half of the remaining seconds, rounded down, are added to the bonus bank. For
                ' example, answering with 17 seconds left adds Int(8.5) = 8.
                BonusBank.Text = Int(Val(BonusBank.Text) + Int(Val(Countdown.Text) / 2))
                Countdown.Text = "25"
                QB.Text = "CORRECT ANSWER!"
                Winner = "WINNER"
                User_Answer.Text = ""
                ' The inputs are locked only here, after a correct answer to the 20th question.
                If QA.Text = "20" Then
                    GroupBox1.Enabled = False
                    User_Answer.Enabled = False
                    MsgBox("You have answered all of the questions in this session. Please submit your score if you are a member. You are allowed 5 submissions per month. The highest score will be used.")
                End If

            Else

                Game_Timer.Enabled = False
                Countdown.Text = "25"
                Winner = " LOSER"


                ' While gifts remain, a wrong answer uses one gift instead of adding to Wro_Ans.
                ' This keeps it out of the End_Game subtraction, although it also lowers
                ' Gift_Left, which feeds the bonus term.
                If Gift_Left.Text > 0 Then
                    Gift_Used.Text += 1
                    Gift_Left.Text -= 1
                    QB.Text = "WRONG ANSWER! GIFT USED..."
                    User_Answer.Text = ""
                Else
                    Wro_Ans.Text += 1
                    QB.Text = "WRONG ANSWER! NO GIFTS LEFT..."
                    User_Answer.Text = ""
                End If
            End If


            If Winner = "WINNER" Then
                ' WaitToComplete blocks the UI thread until the sound has finished playing.
                My.Computer.Audio.Play(Path & "\CORRECT_DING.WAV", AudioPlayMode.WaitToComplete)
            Else
                My.Computer.Audio.Play(Path & "\WRONG_DING.WAV", AudioPlayMode.WaitToComplete)
            End If
        End If
    End Sub

    Private Sub Game_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Game_Timer.Tick
        Countdown.Text -= 1
        ' When the countdown reaches zero, it counts as a wrong answer whether or not gifts
        ' remain, and the timer stops. Setting QB to "Out of time!" makes User_Answer_KeyPress
        ' ignore further Enter presses for this question.
        If Countdown.Text = 0 Then
            Wro_Ans.Text += 1
            Game_Timer.Enabled = False
            Countdown.Text = 25
            QB.Text = "Out of time!"
            User_Answer.Text = ""
        End If

    End Sub

    Private Sub update_it_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles update_it.Click
        ' The button only shows a message. It performs no update.
        MsgBox("Not yet implemented. Please double-click the banner in the about section go to ''Landing Zone'' and manually download the updates.", MsgBoxStyle.OkOnly, "Coming Soon!")
    End Sub

    Private Sub User_Answer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles User_Answer.TextChanged

    End Sub

End Class
