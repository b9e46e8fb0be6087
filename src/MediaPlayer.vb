Public Class MediaPlayer

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        My.Computer.Audio.Play(OpenFileDialog1.FileName)
        Label1.Text = IO.Path.GetFileName(OpenFileDialog1.FileName)
    End Sub

    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click
        My.Computer.Audio.Stop()
        Label1.Text = ""
    End Sub
End Class
