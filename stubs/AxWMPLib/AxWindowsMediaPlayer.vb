' Stand-in for the Windows Media Player ActiveX control (AxWMPLib / WMPLib), which is COM and
' cannot be had here. It plays nothing: it keeps the URL, runs a position clock while "playing",
' raises PlayStateChange on each change of state and draws its URL and state.
Namespace WMPLib
    ''' <summary>
    ''' The library's WMPPlayState also has buffering, transitioning, media-ended, ready and other
    ''' states; this stub declares and reports only these four.
    ''' </summary>
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
    End Enum
End Namespace

Namespace AxWMPLib
    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public newState As Integer

        Public Sub New(newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event PlayStateChange(sender As Object, e As _WMPOCXEvents_PlayStateChangeEvent)

        Public Property OcxState As AxHost.State
        Public Property URL As String = ""
        Public ReadOnly Property playState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined
        Public ReadOnly Property Ctlcontrols As PlayerControls

        Private ReadOnly clock As New Diagnostics.Stopwatch()

        Public Sub New()
            Ctlcontrols = New PlayerControls(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private Sub ChangeState(state As WMPLib.WMPPlayState)
            _playState = state
            Invalidate()
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(state))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim text = playState.ToString().Substring(5) & ": " & URL
            TextRenderer.DrawText(e.Graphics, text, Font, New Drawing.Point(4, 4), ForeColor)
        End Sub

        Public Class PlayerControls
            Private ReadOnly player As AxWindowsMediaPlayer

            Friend Sub New(player As AxWindowsMediaPlayer)
                Me.player = player
            End Sub

            ' The time played as "MM:SS" ("HH:MM:SS" from an hour on); empty before play and after stop.
            Public ReadOnly Property currentPositionString As String
                Get
                    If Not player.clock.IsRunning AndAlso player.clock.ElapsedTicks = 0 Then Return ""
                    Return player.clock.Elapsed.ToString(If(player.clock.Elapsed.TotalHours >= 1, "hh\:mm\:ss", "mm\:ss"))
                End Get
            End Property

            ''' <summary>
            ''' Unlike the real control, which opens the media and passes through transitioning
            ''' states first, this stub goes straight to playing without reading the file.
            ''' </summary>
            Public Sub play()
                If player.URL = "" Then Return
                player.clock.Start()
                player.ChangeState(WMPLib.WMPPlayState.wmppsPlaying)
            End Sub

            Public Sub pause()
                If player.playState <> WMPLib.WMPPlayState.wmppsPlaying Then Return
                player.clock.Stop()
                player.ChangeState(WMPLib.WMPPlayState.wmppsPaused)
            End Sub

            Public Sub [stop]()
                player.clock.Reset()
                player.ChangeState(WMPLib.WMPPlayState.wmppsStopped)
            End Sub
        End Class
    End Class
End Namespace
