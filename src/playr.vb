' Wraps an embedded Windows Media Player control behind menu items on a Windows form. Open picks a
' file through a dialog, turns away aac, ac3 and m4a files, shows a space- and underscore-free
' file name and the folder in two text boxes, and plays the full path. Pause, Stop and Exit only
' act when the control reports a nonempty position string, while Play falls back to Open when it
' is empty. A second player control closes the form as soon as it reports the paused state.
Imports WMPLib
Public Class playr

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        OpenFileDialog1.FileName = "" 'did not have this it kept the name of the last file
        OpenFileDialog1.ShowReadOnly = True
        OpenFileDialog1.Filter = "All Files (*.*)|*.*" 'play any kind

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            '''== players present file name
            ChoicTextBox.Text = OpenFileDialog1.FileName
            OpenFileDialog1.Dispose()
            Application.DoEvents()
            ' Only the last three characters are compared, lowercased, so "Song.M4A" is turned
            ' away too; clearing the box and exiting leaves the player's current URL untouched.
            If LCase(Strings.Right(ChoicTextBox.Text, 3)) = "aac" Then
                ChoicTextBox.Text = ""
                MsgBox("Use Quicktime for playback.")
                Exit Sub

            ElseIf LCase(Strings.Right(ChoicTextBox.Text, 3)) = "ac3" Then
                ChoicTextBox.Text = ""
                MsgBox("Use Quicktime for playback.")
                Exit Sub

            ElseIf LCase(Strings.Right(ChoicTextBox.Text, 3)) = "m4a" Then
                ChoicTextBox.Text = ""
                MsgBox("Use Quicktime for playback.")
                Exit Sub
            End If
            ' After the turned-away cases exit, the text here is the dialog's file name.
            If ChoicTextBox.Text = "" Then
            Else
                Dim strName As String
                Dim LastcutONE As String
                Dim LastcutTWO As String
                LastcutONE = (ChoicTextBox.Text)
                LastcutTWO = StrReverse(ChoicTextBox.Text)
                Dim iPos, i As Integer
                i = Len(ChoicTextBox.Text)
                ' iPos becomes the file name length. For "C:\m\a b.mp3" (12 chars) the reversed
                ' text has the separator "\" at 8, so iPos is 7.
                iPos = InStr(1, LastcutTWO, IO.Path.DirectorySeparatorChar)
                ' InStr gives 0 when no separator is found, making iPos -1, which Strings.Right
                ' rejects with an exception.
                iPos -= 1
                ' "a b_c.mp3" becomes "abc.mp3"; this cleaned name is only shown in RecutBox and
                ' never played.
                strName = Replace(Strings.Right(ChoicTextBox.Text, iPos), " ", "")
                Application.DoEvents()
                strName = Replace(strName, "_", "")

                If System.IO.File.Exists(strName) = False Then 'To just validate if the file exists or not.
                    Application.DoEvents()
                End If
                RecutBox.Text = strName
                ' Keeps the folder with its trailing separator, e.g. "C:\m\" from 12 - 7 = 5
                ' characters.
                LastcutBox2.Text = Strings.Left(LastcutONE, i - iPos)
                If ChoicTextBox.Text = "" Then
                Else
                    ' Playback uses the untouched full path held in LastcutONE, not the cleaned
                    ' name.
                    AxWindowsMediaPlayer1.URL = LastcutONE
                End If
                AxWindowsMediaPlayer1.Ctlcontrols.play()
            End If
        End If
    End Sub

    Private Sub playr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sized once at load, so the player does not follow later form resizes; 65 pixels of the
        ' form's height stay uncovered.
        AxWindowsMediaPlayer1.Width = Me.Width
        AxWindowsMediaPlayer1.Height = Me.Height - 65

    End Sub
    Private Sub PauseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseToolStripMenuItem.Click
        ' With an empty position string the click does nothing.
        If AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString = "" Then
        Else
            'Pause
            AxWindowsMediaPlayer1.Ctlcontrols.pause()
        End If
    End Sub
    Private Sub PlayToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PlayToolStripMenuItem1.Click
        ' An empty position string is taken as nothing loaded, so Play opens the file dialog
        ' instead.
        If AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString = "" Then
            OpenToolStripMenuItem.PerformClick()
        Else
            'Play
            AxWindowsMediaPlayer1.Ctlcontrols.play()
        End If
    End Sub
    Private Sub StopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StopToolStripMenuItem.Click
        ' Like Pause, Stop ignores the click when nothing reports a position.
        If AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString = "" Then
        Else
            AxWindowsMediaPlayer1.Ctlcontrols.stop()

        End If
    End Sub
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Playback is stopped before the form closes when a position is reported.
        If AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString = "" Then
        Else : AxWindowsMediaPlayer1.Ctlcontrols.stop()
        End If
        Me.Close()
    End Sub
    Private Sub AxWindowsMediaPlayer2_PlayStateChange(sender As Object, e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles AxWindowsMediaPlayer2.PlayStateChange
        ' The second player control closes the form when it is paused; the main player's state
        ' plays no part here.
        If AxWindowsMediaPlayer2.playState = WMPLib.WMPPlayState.wmppsPaused Then
            Me.Close()
        End If
    End Sub
    Private Sub HelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click
        HelpForm.Show()
    End Sub
    Private Sub KeyEntryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KeyEntryToolStripMenuItem.Click
        Secure1.Show()
    End Sub

End Class
