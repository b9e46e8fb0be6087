Public Class HomePage

    Private Sub HomePage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.HomePage
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The Internet Browser reads the home page when it is opened.
        My.Settings.HomePage = TextBox1.Text
        Me.Close()
    End Sub
End Class
