''' <summary>
''' Runs the real Main; a timer started first catches the "Player On Top View" window, records its
''' menus and sizes and closes it so Main returns, and the player must be as wide as the window and
''' 65 pixels shorter.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartOpensThePlayerSizedToTheWindow()
        Dim menus As String() = Nothing
        Dim form As Drawing.Size, player As Drawing.Size
        WhenOpen("Player On Top View",
                 Sub(f)
                     Dim seen = DirectCast(f, playr)
                     menus = seen.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray()
                     form = seen.Size
                     player = seen.AxWindowsMediaPlayer1.Size
                     f.Close()
                 End Sub)
        Global.ValvaTro.My.MyApplication.Main(New String() {})
        Assert.Equal({"File", "Play", "Help"}, menus)
        Assert.Equal(New Drawing.Size(form.Width, form.Height - 65), player)
    End Sub
End Class
