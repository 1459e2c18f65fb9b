''' <summary>
''' Sets up an About dialog: on load it shows the assembly version in the title and a label, loads
''' ABOUT.HTML into a browser control, and copies a member number from Question_Box. Double-clicking
''' the picture opens a web page, and a button reports the install directory.
''' </summary>
Public Class About_App

    Private Sub About_App_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = " About Trivia Monster v. " & My.Application.Info.Version.Major & "." & _
                    My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
        ' ABOUT.HTML must ship beside the executable, since the path is built from its directory.
        Web_IT.Navigate(My.Application.Info.DirectoryPath & "\ABOUT.HTML")
        ' Question_Box is reached through its default form instance.
        MEM_ID.Text = Question_Box.MemNum.Text
        version_lbl.Text = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & _
        My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles PictureBox1.DoubleClick
        Process.Start("http://www.trivia-site.example/tm_land.html")
    End Sub

    Private Sub Show_Path_Click(sender As System.Object, e As System.EventArgs) Handles Show_Path.Click
        MsgBox("Your installation directory is : " & My.Application.Info.DirectoryPath, MsgBoxStyle.Exclamation, "Installed @ : ")
    End Sub
End Class
