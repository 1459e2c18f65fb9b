Public Class Splash

    Private Sub Splash_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Splash_Timer.Tick
        ' Question_Box copies the member fields from here and closes this window when it loads.
        Splash_Timer.Enabled = False
        Question_Box.Show()
    End Sub

End Class
