Imports WMPLib

Public Class PlayerTests
    Implements IDisposable

    Private ReadOnly form As New playr()
    ''' <summary>
    ''' The folder path ends with a separator, so folder &amp; name builds file paths and it can be
    ''' compared directly with what the form puts in LastcutBox2.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()) & IO.Path.DirectorySeparatorChar

    Public Sub New()
        IO.Directory.CreateDirectory(folder)
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        IO.Directory.Delete(folder, True)
    End Sub

    ' Makes the file and answers the next file dialog with it, or with Cancel when name is Nothing.
    Private Function Pick(name As String) As String
        ' Must run before the click that opens the dialog: WhenOpen only starts a timer, which
        ' answers once the dialog's modal loop runs; with name Nothing the returned path is the
        ' folder itself.
        Dim path = folder & name
        ' An empty file suffices, as the stub player never reads it.
        If name IsNot Nothing Then IO.File.WriteAllText(path, "")
        WhenOpen("Open",
                 Sub(dialog)
                     ' Of the dialog's combo boxes, only an exact ComboBox in DropDown style is
                     ' taken as the file-name box.
                     Dim fileName = dialog.Controls.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                     fileName.Text = path
                     dialog.Controls.OfType(Of Button).First(Function(b) b.Text = If(name Is Nothing, "Cancel", "Open")).PerformClick()
                 End Sub)
        Return path
    End Function

    Private ReadOnly Property State As WMPPlayState
        Get
            Return form.AxWindowsMediaPlayer1.playState
        End Get
    End Property

    Private Sub OpenAndPlay()
        Pick("a b_c.mp3")
        form.OpenToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub OpenKeepsPathNameAndFolderAndPlays()
        Dim path = Pick("a b_c.mp3")
        form.OpenToolStripMenuItem.PerformClick()
        Assert.Equal(path, form.ChoicTextBox.Text)
        ' Per this assertion, the name box gets the file name with spaces and underscores removed:
        ' "a b_c.mp3" becomes "abc.mp3".
        Assert.Equal("abc.mp3", form.RecutBox.Text)
        Assert.Equal(folder, form.LastcutBox2.Text)
        Assert.Equal(path, form.AxWindowsMediaPlayer1.URL)
        Assert.Equal(WMPPlayState.wmppsPlaying, State)
    End Sub

    <Fact>
    Public Sub OpenRefusesQuicktimeNames()
        Dim message As String = Nothing
        Pick("song.m4a")
        WhenMessage(Sub(text) message = text)
        form.OpenToolStripMenuItem.PerformClick()
        Assert.Equal("Use Quicktime for playback.", message)
        ' A refused name leaves the form untouched: no path is kept and the player never leaves
        ' its undefined state.
        Assert.Equal("", form.ChoicTextBox.Text)
        Assert.Equal(WMPPlayState.wmppsUndefined, State)
    End Sub

    <Fact>
    Public Sub OpenCancelledChangesNothing()
        Pick(Nothing)
        form.OpenToolStripMenuItem.PerformClick()
        Assert.Equal("", form.ChoicTextBox.Text)
        Assert.Equal("", form.AxWindowsMediaPlayer1.URL)
        Assert.Equal(WMPPlayState.wmppsUndefined, State)
    End Sub

    <Fact>
    Public Sub PlayWithNothingLoadedOpensTheDialogElseResumes()
        Dim path = Pick("a.mp3")
        ' With no URL loaded, Play shows the Open dialog that Pick answers; the second Play, after
        ' Pause, resumes the same file.
        form.PlayToolStripMenuItem1.PerformClick()
        Assert.Equal(path, form.AxWindowsMediaPlayer1.URL)
        Assert.Equal(WMPPlayState.wmppsPlaying, State)
        form.PauseToolStripMenuItem.PerformClick()
        Assert.Equal(WMPPlayState.wmppsPaused, State)
        form.PlayToolStripMenuItem1.PerformClick()
        Assert.Equal(WMPPlayState.wmppsPlaying, State)
    End Sub

    <Fact>
    Public Sub PausePauses()
        OpenAndPlay()
        form.PauseToolStripMenuItem.PerformClick()
        Assert.Equal(WMPPlayState.wmppsPaused, State)
    End Sub

    <Fact>
    Public Sub StopStops()
        OpenAndPlay()
        form.StopToolStripMenuItem.PerformClick()
        Assert.Equal(WMPPlayState.wmppsStopped, State)
    End Sub

    <Fact>
    Public Sub ExitStopsAndCloses()
        OpenAndPlay()
        form.ExitToolStripMenuItem.PerformClick()
        ' The player object is still referenced after the form is disposed, so its last state can
        ' still be read.
        Assert.Equal(WMPPlayState.wmppsStopped, State)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub PausingTheSecondPlayerCloses()
        form.AxWindowsMediaPlayer2.URL = folder & "b.mp3"
        ' The stub's play needs a non-empty URL and pause acts only while playing, so both calls
        ' are needed to reach the paused state that closes the form.
        form.AxWindowsMediaPlayer2.Ctlcontrols.play()
        form.AxWindowsMediaPlayer2.Ctlcontrols.pause()
        Assert.True(form.IsDisposed)
    End Sub
End Class
