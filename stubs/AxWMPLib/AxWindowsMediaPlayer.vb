' Stand-in for the Windows Media Player ActiveX control, which can't be had here: a plain control
' with only the members the journal calls. It plays nothing; it shows which file it holds and
' whether it was told to play or stop.
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _display As New Label
        Private _url As String = ""
        Private _playState As String = "Ready"
        Private _ctlcontrols As PlayerControls

        Public Sub New()
            _display.Dock = DockStyle.Fill
            _display.TextAlign = Drawing.ContentAlignment.MiddleCenter
            Controls.Add(_display)
            _ctlcontrols = New PlayerControls(Me)
            ShowState()
        End Sub

        ' The saved state of the ActiveX control; nothing in it is used here.
        Public Property OcxState As AxHost.State

        ' The file the player holds.
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                _url = If(value, "")
                _playState = "Ready"
                ShowState()
            End Set
        End Property

        Public ReadOnly Property Ctlcontrols As PlayerControls
            Get
                Return _ctlcontrols
            End Get
        End Property

        ' "Ready", "Playing" or "Stopped".
        Public ReadOnly Property PlayState As String
            Get
                Return _playState
            End Get
        End Property

        Friend Sub SetPlayState(state As String)
            _playState = state
            ShowState()
        End Sub

        Private Sub ShowState()
            _display.Text = "Media player stand-in" & vbCrLf & _url & vbCrLf & _playState
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' Play and stop, as the player's Ctlcontrols offers them.
    Public Class PlayerControls
        Private ReadOnly _player As AxWindowsMediaPlayer

        Friend Sub New(player As AxWindowsMediaPlayer)
            _player = player
        End Sub

        Public Sub play()
            If _player.URL <> "" Then
                _player.SetPlayState("Playing")
            End If
        End Sub

        Public Sub [stop]()
            _player.SetPlayState("Stopped")
        End Sub
    End Class
End Namespace
