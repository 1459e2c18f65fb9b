''' <summary>
''' A notice window; its only handler closes it on OK.
''' </summary>
Public Class Maxed_Out

    Private Sub OK_Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Butt.Click
        Me.Close()
    End Sub

End Class
