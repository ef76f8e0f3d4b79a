''' <summary>
''' Second wizard page. It takes the same title, icon and background from SETTINGS. It moves back to
''' Form1 or on to Form3 by hiding itself, and opens Form7 while staying visible.
''' </summary>
Public Class Form2

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Form3.Show()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Any change, even unchecking, leaves RadioButton1 checked and turns on Button1, the way
        ' on to Form3.
        RadioButton1.Checked = True
        Button1.Enabled = True
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackgroundImage = SETTINGS.Background.Image
        Me.Icon = SETTINGS.Icon
        Me.Text = SETTINGS.Gamename.Text + SETTINGS.Vers.Text
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form7.Show()
    End Sub
End Class
