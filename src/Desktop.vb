''' <summary>
''' Acts as a borderless full-screen desktop: on load it starts the clock timer and maximises
''' itself, and each timer tick writes the current time into the toolbar label. Toolbar buttons and
''' start-menu items each open another form through its Visual Basic default instance. Because of
''' that, two entries can share one window, such as the web browser, which both a button and a menu
''' item open. Shutdown closes Form1, while log out closes only this form.
''' </summary>
Public Class Desktop

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub

    Private Sub Desktop_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
    End Sub

    Private Sub Desktop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Sets up the clock
        Timer1.Start()
        'Sets up the 3 way fullscreen thing
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ' Border style is cleared before maximising, so the maximised window covers the whole
        ' screen rather than only the work area beside the taskbar.
        Me.WindowState = FormWindowState.Maximized
        'Name Label
        Label1.BackColor = Color.Transparent



    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeOfDay holds only the time part of the current Date. Assigning it to Text formats it
        ' with the current culture, and the label changes only as often as Timer1 fires.
        ToolStripLabel1.Text = TimeOfDay
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Show on a default instance reuses one form per type, so repeated clicks bring up the
        ' same window rather than a second copy. Once that window is closed, the next reference
        ' creates a fresh one.
        Notepad.Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        PictureViewer.Show()
    End Sub

    Private Sub ShutdownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShutdownToolStripMenuItem.Click
        ' Closes Form1 rather than the desktop itself, unlike the log out item below.
        Form1.Close()
    End Sub

    Private Sub LogOutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogOutToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ControlPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunToolStripMenuItem.Click
        Run.Show()

    End Sub


    Private Sub ComputerSpeakToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputerSpeakToolStripMenuItem.Click
        ComputerSpeak.Show()
    End Sub

    Private Sub PictureViewerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureViewerToolStripMenuItem.Click
        'Shows the Picture Viewer if the selection at start menu is clicked
        PictureViewer.Show()
    End Sub

    Private Sub MediaPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaPlayerToolStripMenuItem.Click
        'Shows Media Player if selected from start menu.
        MediaPlayer.Show()
    End Sub

    Private Sub SmartSpeakToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub InternetBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetBrowserToolStripMenuItem.Click
        'Shows Internet Browser if selected from start menu
        WebBrowser.Show()
    End Sub
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        'Shows Help Form if Help is selected from start menu
        Help.Show()
    End Sub


    Private Sub LogInDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogInDetailsToolStripMenuItem.Click
        'shows form that enables the user to change their log in details
        LogInSettings.Show()
    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        'Opens webBrowser Form
        WebBrowser.Show()
    End Sub

    Private Sub HomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeToolStripMenuItem.Click
        'Shows Home Page
        HomePage.Show()
    End Sub

    Private Sub NotepadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotepadToolStripMenuItem.Click
        'Opens Notepad Form
        Notepad.Show()

    End Sub



    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        INVALID_LOG_IN_DETAILS.Show()

    End Sub


    Private Sub BSODToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSODToolStripMenuItem.Click

        ' This item opens the same INVALID_LOG_IN_DETAILS default instance as the handler above
        ' it, so both share one window.
        INVALID_LOG_IN_DETAILS.Show()

    End Sub
End Class
