''' <summary>
''' Shown modeless beside the page that opened it: Non closes only this confirmation.
''' </summary>
Public Class Form7

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = SETTINGS.Icon
        Me.Text = SETTINGS.Gamename.Text + SETTINGS.Vers.Text
        Label1.Text = "Voulez-vous vraiment quitter l'installation du jeu " + SETTINGS.Gamename.Text + " ?"
    End Sub
End Class
