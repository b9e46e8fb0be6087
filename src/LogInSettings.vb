Public Class LogInSettings

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The next log in takes the new details; MyApplication saves them on exit.
        My.Settings.Username = TextBox1.Text
        My.Settings.Password = TextBox2.Text
        Me.Close()
    End Sub
End Class
