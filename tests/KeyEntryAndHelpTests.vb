Imports Microsoft.Win32

''' <summary>
''' Each test gets a fresh instance, so the constructor shows a new playr and opens its key-entry
''' window through the menu; Secure1 is then looked up in OpenForms, and Single throws if the click
''' opened none or more than one.
''' </summary>
Public Class KeyEntryAndHelpTests
    Implements IDisposable

    Private ReadOnly player As New playr()
    Private ReadOnly key As Secure1

    Public Sub New()
        ' The stand-in, never the real log-off command, whoever runs the tests.
        Dim stubs = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        ' The folder lies four levels above the test output directory, and putting it first on
        ' this process's PATH makes programs started by name from here resolve there before any
        ' system copy.
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        player.Show()
        player.KeyEntryToolStripMenuItem.PerformClick()
        key = Application.OpenForms.OfType(Of Secure1).Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        ' key is closed again by reference, which also reaches it if it was not among the forms
        ' the loop closed.
        key.Close()
    End Sub

    <Fact>
    Public Sub HelpShowsItsTextAndExitHelpCloses()
        player.HelpToolStripMenuItem1.PerformClick()
        Dim help = Application.OpenForms.OfType(Of HelpForm).Single()
        ' The expected text comes from HelpForm's own resources, so the test checks that the box
        ' shows that text rather than a copy kept here.
        Dim text = New ComponentModel.ComponentResourceManager(GetType(HelpForm)).GetString("RichTextBox1.Text")
        Assert.Contains("File > Open", text)
        Assert.Equal(text, help.RichTextBox1.Text)
        help.ExitHelpToolStripMenuItem.PerformClick()
        Assert.True(help.IsDisposed)
    End Sub

    <Fact>
    Public Sub OkayCountsTriesAndTheFifthLogsOff()
        Dim log = IO.Path.GetTempFileName()
        ' GetTempFileName creates the file; deleting it leaves a free path whose appearance shows
        ' that the log-off command ran.
        IO.File.Delete(log)
        Environment.SetEnvironmentVariable("SHUTDOWN_STUB_LOG", log)
        key.codeentrybox.Text = "not the code"
        For i = 1 To 4
            key.Button1.PerformClick()
        Next
        Assert.Equal("4", key.counttries.Text)
        Assert.True(key.Visible)
        Assert.False(IO.File.Exists(log))
        ' The fifth try starts another process, so the file is polled up to 50 times at 100 ms,
        ' about five seconds, before the arguments are read.
        key.Button1.PerformClick()
        Dim waited = 0
        While Not IO.File.Exists(log) AndAlso waited < 50
            Threading.Thread.Sleep(100)
            waited += 1
        End While
        Assert.Equal("-l -t 00", IO.File.ReadAllText(log).Trim())
        Assert.Empty(Application.OpenForms)
        Application.DoEvents() ' takes up the quit that Application.Exit leaves for the next message loop
    End Sub

    <Fact>
    Public Sub SaveinfoStoresTheNamesAndSaysUnlocked()
        Dim message As String = Nothing
        key.firstnamebox.Text = "Ada"
        key.secndnambox.Text = "Lovelace"
        ' The answer is set up before saveinfo because its message box blocks in a modal loop
        ' until the timer clicks OK.
        WhenMessage(Sub(text) message = text)
        key.saveinfo()
        Assert.StartsWith("Program unlocked.", message)
        Using stored = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Ultimate Backgrounds\\Username")
            Assert.Equal("AdaLovelace", stored.GetValue("ifjrub9903v"))
        End Using
    End Sub

    <Fact>
    Public Sub CancelClearsTheCodeAndHidesKeepingTheCount()
        key.codeentrybox.Text = "not the code"
        key.Button1.PerformClick()
        key.Button2.PerformClick()
        Assert.Equal("", key.codeentrybox.Text)
        Assert.False(key.Visible)
        player.KeyEntryToolStripMenuItem.PerformClick()
        Assert.Same(key, Application.OpenForms.OfType(Of Secure1).Single())
        Assert.Equal("1", key.counttries.Text)
    End Sub

    <Fact>
    Public Sub MyComputerShowsThisComputersName()
        Dim message As String = Nothing
        WhenMessage(Sub(text) message = text)
        key.MyComputerMenuItem.PerformClick()
        Assert.Equal("Send this when ordering " & vbCr & Environment.MachineName, message)
    End Sub

    <Fact>
    Public Sub ExitCloses()
        key.ExitMenuItem.PerformClick()
        Assert.True(key.IsDisposed)
    End Sub
End Class
