'The program's jobs, run through Form1 as My.Forms creates it, with its menus and buttons
'clicked; start and quit run the program itself.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Default instances: Forms.Form1 returns the same form until it is disposed, and the next
    ''' access after that builds a fresh one, which later tests rely on.
    ''' </summary>
    Private ReadOnly Forms As Global.WindowsApplication1.My.MyProject.MyForms = Global.WindowsApplication1.My.Forms

    ''' <summary>
    ''' Each test starts from the default Form1 made visible, so closing or disposing it can be
    ''' observed.
    ''' </summary>
    Private Function ShownForm1() As Global.WindowsApplication1.Form1
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    ''' <summary>
    ''' Copies the list first because closing a form removes it from Application.OpenForms while it
    ''' is being walked; xUnit runs Dispose after every test, so each starts with no windows open.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub RadioPlaysTheChosenStationAndNothingWithoutOne()
        Dim main = ShownForm1()
        ' With no entry chosen in the first combo box, the click must leave the player address
        ' empty.
        main.Button1.PerformClick()
        Assert.Equal("", main.AxWindowsMediaPlayer1.URL)
        ' Choosing an entry and clicking again must set the player to that entry's stream address.
        main.ComboBox1.SelectedItem = "FunRadio"
        main.Button1.PerformClick()
        Assert.Equal("http://streaming.radio.funradio.fr:80/fun-1-44-128", main.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub MusicPlaysTheChosenTitle()
        Dim main = ShownForm1()
        main.ComboBox2.SelectedItem = "Lunar"
        main.Button2.PerformClick()
        Assert.Equal("http://bigtimebeats.com/wp-content/uploads/Lunar-Original-Mix-David-Guetta-Afrojack-BIGTIMEBEATS.com_.mp3", main.AxWindowsMediaPlayer1.URL)
    End Sub

    'Answers the modal dialog that the click opens, from a timer of the test's own thread.
    Private Sub AnswerDialog(ByVal click As Action, ByVal accept As Boolean)
        ' The timer ticks on this thread's message loop, which keeps running while ShowDialog
        ' blocks inside click, so the handler can find the modal form.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Return
                                   ' Stopping before answering keeps a later tick from acting on
                                   ' another dialog.
                                   timer.Stop()
                                   If accept Then dialog.AcceptButton.PerformClick() Else dialog.Close()
                               End Sub
        timer.Start()
        click()
        ' click returns only once the dialog is closed, so the timer is no longer needed.
        timer.Dispose()
    End Sub

    'A file in a folder of its own: with no pictures beside it, Mono's file dialog starts no
    'thumbnail thread, which can deadlock with an Open clicked at once.
    Private Function NewFile() As String
        ' A random folder name gives each call a new empty directory, and the file stays empty
        ' because only its path matters.
        Dim file = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName, "chanson.mp3")
        IO.File.WriteAllText(file, "")
        Return file
    End Function

    <Fact>
    Public Sub OpenFilePlaysTheChosenFileAndCancelChangesNothing()
        Dim main = ShownForm1()
        Dim file = NewFile()
        ' A preset FileName is what the accepted dialog returns, while the cancelled second run
        ' must leave the first path in place.
        main.OpenFileDialog1.FileName = file
        AnswerDialog(AddressOf main.OuvrireToolStripMenuItem.PerformClick, True)
        Assert.Equal(file, main.AxWindowsMediaPlayer1.URL)
        main.OpenFileDialog1.FileName = NewFile()
        AnswerDialog(AddressOf main.OuvrireToolStripMenuItem.PerformClick, False)
        Assert.Equal(file, main.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub FullscreenOnlyWhilePlaying()
        Dim main = ShownForm1()
        ' Before anything plays the item must leave fullScreen False, and once a station plays it
        ' must switch it on.
        main.FullscreenToolStripMenuItem.PerformClick()
        Assert.False(main.AxWindowsMediaPlayer1.fullScreen)
        main.ComboBox1.SelectedItem = "NRJ"
        main.Button1.PerformClick()
        main.FullscreenToolStripMenuItem.PerformClick()
        Assert.True(main.AxWindowsMediaPlayer1.fullScreen)
    End Sub

    <Fact>
    Public Sub MiniMediaReplacesTheMainWindowPlaysAFileAndLecteurRadioBringsItBack()
        Dim main = ShownForm1()
        ' The item closes Form1, disposing its default instance.
        main.MiniMediaToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
        Dim mini = Forms.Form2
        Assert.True(mini.Visible)
        Dim file = NewFile()
        mini.OpenFileDialog1.FileName = file
        AnswerDialog(AddressOf mini.Button1.PerformClick, True)
        Assert.Equal(file, mini.AxWindowsMediaPlayer1.URL)
        ' Forms.Form1 below is a newly built default instance, since the first was disposed.
        mini.Button2.PerformClick()
        Assert.True(mini.IsDisposed)
        Assert.True(Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub AideReplacesTheMainWindowAndRetourBringsItBack()
        Dim main = ShownForm1()
        main.AideToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
        Dim aide = Forms.Form3
        Assert.True(aide.Visible)
        aide.Button1.PerformClick()
        Assert.True(aide.IsDisposed)
        Assert.True(Forms.Form1.Visible)
    End Sub

    'Waits for a window of the program with this title; Nothing when none opens.
    Private Function WaitForWindow(ByVal title As String) As String
        ' Polls 60 times, half a second apart, for about 30 seconds, and the ^ and $ anchors make
        ' the title match the whole window name.
        For i = 1 To 60
            Dim search = Process.Start(New ProcessStartInfo("xdotool", "search --name ""^" & title & "$""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim window = search.StandardOutput.ReadToEnd().Trim()
            search.WaitForExit()
            If window <> "" Then Return window
            Threading.Thread.Sleep(500)
        Next
        Return Nothing
    End Function

    'Starts the program as the README does and waits for its main window.
    Private Function StartProgram(ByRef program As Process) As String
        ' Program is returned ByRef so the caller can kill the separate mono process.
        program = Process.Start("mono", """" & GetType(Global.WindowsApplication1.Form1).Assembly.Location & """")
        Return WaitForWindow("Lecteur radio")
    End Function

    Private Sub Click(ByVal window As String, ByVal x As Integer, ByVal y As Integer)
        ' Clicks button 1 at x, y relative to the window, then pauses so the menu can open or the
        ' action can land.
        Process.Start("xdotool", "mousemove --window " & window & " " & x & " " & y & " click 1").WaitForExit()
        Threading.Thread.Sleep(500)
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Dim program As Process = Nothing
        Dim window = StartProgram(program)
        Try
            Assert.NotNull(window)
            Assert.False(program.HasExited)
        Finally
            ' Kills only a running process, so a failed assert never leaves the program behind.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ProgramGoesOnInMiniMediaAfterTheMainWindowCloses()
        Dim program As Process = Nothing
        Dim window = StartProgram(program)
        Try
            ' The first click opens a menu and the second picks the item that opens the mini
            ' window; both positions depend on the main window's layout.
            Click(window, 110, 14)
            Click(window, 153, 61)
            Assert.NotNull(WaitForWindow("Mini m.*dia")) 'xdotool reads the é in its Latin-1 name as two bytes
            Assert.False(program.HasExited)
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub QuitterEndsTheProgram()
        Dim program As Process = Nothing
        Dim window = StartProgram(program)
        Assert.NotNull(window)
        Click(window, 41, 14)
        Click(window, 74, 61)
        ' Waits up to ten seconds, and kills the process before asserting so a hung program does
        ' not linger.
        Dim ended = program.WaitForExit(10000)
        If Not ended Then program.Kill()
        Assert.True(ended)
    End Sub
End Class
