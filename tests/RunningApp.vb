' Runs the program as its My.MyApplication does, on a UI thread of its own, and lets a test work its windows.
Public NotInheritable Class RunningApp
    Implements IDisposable

    Public Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public Shared ReadOnly Asked As String = IO.Path.Combine(Folder, "asked.txt")
    Private ReadOnly ui As Thread
    Public ReadOnly Splash As Splash
    Public ReadOnly Box As Question_Box

    Public Sub New()
        IO.File.Delete(Asked)
        ui = New Thread(Sub() Call New Global.Trivia_Monster.My.MyApplication().Run(New String() {}))
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Splash = WaitFor(Function() Find(Of Splash)())
        Box = WaitFor(Function() Find(Of Question_Box)())
        WaitFor(Function() Read(Function() Box.Visible))
    End Sub

    Public Shared Function Find(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    Public Shared Function WaitFor(Of T)(probe As Func(Of T), Optional seconds As Integer = 30) As T
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do
            Dim found = probe()
            If found IsNot Nothing AndAlso Not found.Equals(False) Then Return found
            If DateTime.Now > until Then
                Throw New TimeoutException("waited " & seconds & "s in vain; open: " & String.Join(" | ", Application.OpenForms.OfType(Of Form)().Select(Function(f) f.Text)))
            End If
            Thread.Sleep(50)
        Loop
    End Function

    ' Runs on the UI thread and waits for it: for work that opens no dialog.
    Public Function Read(Of T)(work As Func(Of T)) As T
        Dim pending = Box.BeginInvoke(work)
        If Not pending.AsyncWaitHandle.WaitOne(20000) Then
            Throw New TimeoutException("the window is held by: " & String.Join(", ", Dialogs().Select(Function(f) Text(f))))
        End If
        Return CType(Box.EndInvoke(pending), T)
    End Function

    Public Sub Act(work As Action)
        Read(Function() As Object
                 work()
                 Return Nothing
             End Function)
    End Sub

    ' Starts work on the UI thread without waiting: for work that opens a dialog.
    Public Sub Post(work As Action)
        Box.BeginInvoke(work)
    End Sub

    Public Sub Click(button As Button)
        Post(Sub() button.PerformClick())
    End Sub

    ' Presses a key in the answer box as the keyboard does.
    Public Sub Press(key As Char)
        Post(Sub() GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).
                 Invoke(Box.User_Answer, New Object() {New KeyPressEventArgs(key)}))
    End Sub

    ' Types an answer and presses Enter, as the player does.
    Public Sub Type(answer As String)
        Act(Sub() Box.User_Answer.Text = answer)
        Press(ChrW(13))
    End Sub

    ' Asks all twenty questions, two from each category, and answers each right with what the program holds.
    Public Sub PlayAllQuestions()
        Dim b = Box
        For Each category In {b.Comp_Cat_Butt, b.Game_Cat_Butt, b.His_Cat_Butt, b.Lit_Cat_Butt, b.Mat_Cat_Butt,
                              b.Mov_Cat_Butt, b.Rid_Cat_Butt, b.Sci_Cat_Butt, b.Surv_Cat_Butt, b.Mus_Cat_Butt}
            For round = 1 To 2
                Act(Sub() category.PerformClick())
                Type(Read(Function() b.Label8.Text))
            Next
        Next
        Assert.StartsWith("You have answered all of the questions", Answer(DialogResult.OK))
    End Sub

    ' Waits for the next message box or input box, types into it, answers it and returns its message.
    Public Function Answer(result As DialogResult, Optional typed As String = Nothing) As String
        Dim dialog = WaitFor(Function() Dialogs().FirstOrDefault())
        Dim message As String = Nothing
        dialog.Invoke(Sub()
                          message = Text(dialog)
                          If typed IsNot Nothing Then dialog.Controls.OfType(Of TextBox)().First().Text = typed
                          dialog.DialogResult = result
                      End Sub)
        WaitFor(Function() Not Dialogs().Contains(dialog))
        Return message
    End Function

    Private Shared Function Dialogs() As IEnumerable(Of Form)
        Return Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToList()
    End Function

    ' The message of a message box (kept in a private field under Mono), else the prompt of an input box.
    Private Shared Function Text(dialog As Form) As String
        Dim field = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field IsNot Nothing, CStr(field.GetValue(dialog)), dialog.Controls.OfType(Of Label)().First().Text)
    End Function

    Public ReadOnly Property Ended As Boolean
        Get
            Return ui.Join(10000)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        For tries = 1 To 50
            If Not ui.IsAlive OrElse Application.OpenForms.Count = 0 Then Exit For
            Dim f = Application.OpenForms(Application.OpenForms.Count - 1)
            f.BeginInvoke(Sub() If f.Modal Then f.DialogResult = DialogResult.Cancel Else f.Close())
            Thread.Sleep(200)
        Next
        ui.Join(10000)
        IO.File.Delete(Asked)
    End Sub
End Class
