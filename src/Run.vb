Public Class Run

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Process.Start(TextBox1.Text)
            Me.Close()
        Catch ex As Exception
            MsgBox("vDesk cannot find '" & TextBox1.Text & "'. Make sure you typed the name correctly, and then try again.", MsgBoxStyle.Critical, "Run")
        End Try
    End Sub
End Class
