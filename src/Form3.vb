Public Class Form3

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Hide()
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Installer copies the folder Jeu beside Install.exe into the chosen folder; once that is done the
    ''' same button reads Terminer and ends the program. A failed copy leaves its message on the page.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Button1.Text = "Terminer" Then
            Application.Exit()
            Return
        End If
        Try
            My.Computer.FileSystem.CopyDirectory(IO.Path.Combine(Application.StartupPath, "Jeu"), TextBox1.Text, True)
            Label1.Text = "L'installation du jeu " + SETTINGS.Gamename.Text + " est terminée."
            Button1.Text = "Terminer"
        Catch ex As Exception
            Label1.Text = ex.Message
        End Try
    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackgroundImage = SETTINGS.Background.Image
        Me.Icon = SETTINGS.Icon
        Me.Text = SETTINGS.Gamename.Text + SETTINGS.Vers.Text
        TextBox1.Text = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), SETTINGS.Gamename.Text)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form7.Show()
    End Sub
End Class
