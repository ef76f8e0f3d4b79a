''' <summary>
''' First page of the setup wizard. On load it takes its title, welcome labels, background and icon
''' from the SETTINGS form's game name, version and images. Button1 hides this page and shows Form2.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Form2.Show()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = "Bienvenue dans I'assistant de configuration jeu " + SETTINGS.Gamename.Text + "."
        Label2.Text = "L'assistant vous guidera à travers processus d'installation jeu " + SETTINGS.Gamename.Text + "."
        Me.BackgroundImage = SETTINGS.Background.Image
        Me.Icon = SETTINGS.Icon
        Me.Text = SETTINGS.Gamename.Text + SETTINGS.Vers.Text
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
