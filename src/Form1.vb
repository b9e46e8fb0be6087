Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This form stays open under the desktop: Log Off closes only the desktop, Shut Down closes this form.
        If TextBox1.Text = My.Settings.Username And TextBox2.Text = My.Settings.Password Then
            Desktop.Show()
        Else
            INVALID_LOG_IN_DETAILS.Show()
        End If
    End Sub
End Class
