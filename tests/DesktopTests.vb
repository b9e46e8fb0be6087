Imports System.Windows.Forms
Imports vDesk.My
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each job as a user runs it: from the log-in screen, through the desktop's Start menu and taskbar.
Public Class DesktopTests
    Implements IDisposable

    Private Shared Function LogIn(ByVal user As String, ByVal password As String) As Desktop
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.TextBox1.Text = user
        MyProject.Forms.Form1.TextBox2.Text = password
        MyProject.Forms.Form1.Button1.PerformClick()
        Return MyProject.Forms.Desktop
    End Function

    ' What the file dialog does when the user picks a file and presses OK.
    Private Shared Sub ChooseFile(ByVal dialog As FileDialog, ByVal path As String)
        dialog.FileName = path
        GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, {New System.ComponentModel.CancelEventArgs()})
    End Sub

    Private Shared Function Temp(ByVal name As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), name)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Close()
        Next
        MySettings.Default.Reload()
    End Sub

    <Fact>
    Public Sub LogInOpensTheDesktopWhoseClockShowsTheTime()
        Dim desktop = LogIn("admin", "admin")
        Assert.True(desktop.Visible)
        Dim until = Now.AddSeconds(2)
        While desktop.ToolStripLabel1.Text = "00:00:00 AM" And Now < until
            Application.DoEvents()
        End While
        Assert.InRange(Math.Abs((Date.Parse(desktop.ToolStripLabel1.Text) - Now).TotalSeconds), 0, 5)
    End Sub

    <Fact>
    Public Sub WrongDetailsOpenTheStopScreen()
        Dim desktop = LogIn("admin", "wrong")
        Assert.True(MyProject.Forms.INVALID_LOG_IN_DETAILS.Visible)
        Assert.False(desktop.Visible)
    End Sub

    <Fact>
    Public Sub LogInDetailsChangeWhatTheNextLogInAccepts()
        Dim desktop = LogIn("admin", "admin")
        desktop.LogInDetailsToolStripMenuItem.PerformClick()
        Dim details = MyProject.Forms.LogInSettings
        details.TextBox1.Text = "user"
        details.TextBox2.Text = "secret"
        details.Button1.PerformClick()
        Assert.True(details.IsDisposed)
        desktop.LogOutToolStripMenuItem.PerformClick()
        Assert.False(LogIn("admin", "admin").Visible)
        Assert.True(LogIn("user", "secret").Visible)
    End Sub

    <Fact>
    Public Sub LogOffReturnsToTheLogInScreen()
        Dim desktop = LogIn("admin", "admin")
        desktop.LogOutToolStripMenuItem.PerformClick()
        Assert.True(desktop.IsDisposed)
        Assert.True(MyProject.Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub ShutDownClosesTheLogInScreen()
        Dim logInScreen = MyProject.Forms.Form1
        LogIn("admin", "admin").ShutdownToolStripMenuItem.PerformClick()
        Assert.True(logInScreen.IsDisposed)
    End Sub

    <Fact>
    Public Sub BsodOpensTheStopScreen()
        LogIn("admin", "admin").BSODToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.INVALID_LOG_IN_DETAILS.Visible)
    End Sub

    <Fact>
    Public Sub ComputerSpeakSpeaksTheText()
        Dim wav = Temp("vDesk speech.wav")
        Environment.SetEnvironmentVariable("SPEECH_WAV", wav)
        LogIn("admin", "admin").ComputerSpeakToolStripMenuItem.PerformClick()
        Dim speak = MyProject.Forms.ComputerSpeak
        speak.TextBox1.Text = "Hello"
        speak.Button1.PerformClick()
        Dim shortSpeech = FileLen(wav)
        speak.TextBox1.Text = "Hello, this is vDesk speaking a longer sentence."
        speak.Button1.PerformClick()
        Environment.SetEnvironmentVariable("SPEECH_WAV", Nothing)
        Assert.InRange(shortSpeech, 2000, FileLen(wav) - 2000)
    End Sub

    <Fact>
    Public Sub NotepadSavesTextAndOpensItAgain()
        Dim desktop = LogIn("admin", "admin")
        desktop.NotepadToolStripMenuItem.PerformClick()
        Application.OpenForms.OfType(Of Notepad)().Single().Close()
        desktop.ToolStripButton2.PerformClick()
        Dim notepad = Application.OpenForms.OfType(Of Notepad)().Single()
        notepad.TextBox1.Text = "line one" & vbCrLf & "line two"
        ChooseFile(notepad.SaveFileDialog1, Temp("vDesk note.txt"))
        notepad.TextBox1.Text = ""
        ChooseFile(notepad.OpenFileDialog1, Temp("vDesk note.txt"))
        Assert.Equal("line one" & vbCrLf & "line two", notepad.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub PictureViewerShowsThePictureChosen()
        Dim desktop = LogIn("admin", "admin")
        desktop.PictureViewerToolStripMenuItem.PerformClick()
        Application.OpenForms.OfType(Of PictureViewer)().Single().Close()
        desktop.ToolStripButton3.PerformClick()
        Dim viewer = Application.OpenForms.OfType(Of PictureViewer)().Single()
        Using picture As New Drawing.Bitmap(40, 20)
            picture.Save(Temp("vDesk picture.png"), Drawing.Imaging.ImageFormat.Png)
        End Using
        ChooseFile(viewer.OpenFileDialog1, Temp("vDesk picture.png"))
        Assert.Equal(New Drawing.Size(40, 20), viewer.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub MediaPlayerPlaysTheWaveFileUntilStopped()
        Process.Start("espeak-ng", "-w """ & Temp("vDesk sound.wav") & """ sound").WaitForExit()
        LogIn("admin", "admin").MediaPlayerToolStripMenuItem.PerformClick()
        Dim player = MyProject.Forms.MediaPlayer
        ChooseFile(player.OpenFileDialog1, Temp("vDesk sound.wav"))
        Assert.Equal("vDesk sound.wav", player.Label1.Text)
        player.StopToolStripMenuItem.PerformClick()
        Assert.Equal("", player.Label1.Text)
    End Sub

    <Fact>
    Public Sub InternetBrowserOpensAtTheHomePage()
        Dim desktop = LogIn("admin", "admin")
        desktop.InternetBrowserToolStripMenuItem.PerformClick()
        Application.OpenForms.OfType(Of WebBrowser)().Single().Close()
        desktop.ToolStripButton1.PerformClick()
        Assert.Equal("about:blank", Application.OpenForms.OfType(Of WebBrowser)().Single().TextBox1.Text)
    End Sub

    <Fact>
    Public Sub HomePageChangesWhereTheBrowserStarts()
        Dim desktop = LogIn("admin", "admin")
        desktop.HomeToolStripMenuItem.PerformClick()
        MyProject.Forms.HomePage.TextBox1.Text = "http://localhost/"
        MyProject.Forms.HomePage.Button1.PerformClick()
        desktop.InternetBrowserToolStripMenuItem.PerformClick()
        Assert.Equal("http://localhost/", MyProject.Forms.WebBrowser.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub HelpOpensFromTheStartMenu()
        LogIn("admin", "admin").HelpToolStripMenuItem.PerformClick()
        Assert.Contains("Shut Down", MyProject.Forms.Help.Label1.Text)
    End Sub

    <Fact>
    Public Sub RunStartsAProgramAndAnswersAWrongName()
        Dim marker = Temp("vDesk ran")
        IO.File.Delete(marker)
        IO.File.WriteAllText(Temp("vDesk run.sh"), "#!/bin/sh" & vbLf & "touch """ & marker & """" & vbLf)
        Process.Start("chmod", "+x """ & Temp("vDesk run.sh") & """").WaitForExit()
        Dim desktop = LogIn("admin", "admin")
        desktop.RunToolStripMenuItem.PerformClick()
        Dim run = MyProject.Forms.Run
        run.TextBox1.Text = Temp("vDesk run.sh")
        run.Button1.PerformClick()
        Assert.True(run.IsDisposed)
        Dim until = Now.AddSeconds(5)
        While Not IO.File.Exists(marker) And Now < until
            Threading.Thread.Sleep(50)
        End While
        Assert.True(IO.File.Exists(marker))

        desktop.RunToolStripMenuItem.PerformClick()
        Dim message = ""
        Dim closer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                        message = box.Text
                                        box.Close()
                                    Next
                                End Sub
        MyProject.Forms.Run.TextBox1.Text = "no-such-program"
        MyProject.Forms.Run.Button1.PerformClick()
        closer.Dispose()
        Assert.Equal("Run", message)
        Assert.True(MyProject.Forms.Run.Visible)
    End Sub
End Class
