' STAND-IN for the Windows Media Player control (a renderer that cannot be had here). Nothing is
' heard: playing a file that exists goes to playing and, after a time taken from the file's size,
' to ended and then stopped, raising PlayStateChange at each change.
Namespace WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPlaying = 3
        wmppsMediaEnded = 8
    End Enum

    Public Interface IWMPControls
        Sub play()
    End Interface

End Namespace

Namespace AxWMPLib

    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public newState As Integer

        Public Sub New(ByVal newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Delegate Sub _WMPOCXEvents_PlayStateChangeEventHandler(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ComponentModel.ISupportInitialize, WMPLib.IWMPControls

        ''' <summary>
        ''' A file is taken to play for one second plus one second for every 16000 bytes.
        ''' </summary>
        Private WithEvents PlayTimer As New Timer

        Public Event PlayStateChange As _WMPOCXEvents_PlayStateChangeEventHandler

        Public Property OcxState As AxHost.State
        Public Property URL As String
        Public ReadOnly Property playState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined

        Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
            Get
                Return Me
            End Get
        End Property

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private Sub play() Implements WMPLib.IWMPControls.play
            If Not IO.File.Exists(URL) Then Return
            PlayTimer.Interval = 1000 + CInt(New IO.FileInfo(URL).Length * 1000 \ 16000)
            ChangeState(WMPLib.WMPPlayState.wmppsPlaying)
            PlayTimer.Start()
        End Sub

        Private Sub PlayTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles PlayTimer.Tick
            PlayTimer.Stop()
            ChangeState(WMPLib.WMPPlayState.wmppsMediaEnded)
            ChangeState(WMPLib.WMPPlayState.wmppsStopped)
        End Sub

        Private Sub ChangeState(ByVal NewState As WMPLib.WMPPlayState)
            _playState = NewState
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(NewState))
        End Sub
    End Class

End Namespace
