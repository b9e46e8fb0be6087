Public Class INVALID_LOG_IN_DETAILS

    Private Sub BSOD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Remove the border before maximizing so the screen covers the taskbar.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.WindowState = Windows.Forms.FormWindowState.Maximized
        Cursor.Hide()
    End Sub

End Class
