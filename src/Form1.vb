''' <summary>
''' Each of the three buttons shows one animal by writing its name into the label, loading its
''' picture from the project resources into the picture box, and playing its sound in the background
''' so the form keeps responding during playback.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label1.Text = "猴子"
        PictureBox1.Image = My.Resources.monkey
        My.Computer.Audio.Play(My.Resources.monkey1, AudioPlayMode.Background)
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Label1.Text = "企鵝"
        PictureBox1.Image = My.Resources.peng
        My.Computer.Audio.Play(My.Resources.penguin, AudioPlayMode.Background)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Label1.Text = "大象"
        PictureBox1.Image = My.Resources.elephant
        My.Computer.Audio.Play(My.Resources.elephant1, AudioPlayMode.Background)
    End Sub
End Class
