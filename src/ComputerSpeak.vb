''' <summary>
''' Speaks the text box contents aloud with a SAPI voice on each button click.
''' </summary>
Public Class ComputerSpeak

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Late-bound COM creation, so a new voice object is made per click.
        Dim obj = CreateObject("sapi.spvoice")
        obj.Speak(TextBox1.Text)
    End Sub
End Class
