'Stand-in for Windows Media Player's ActiveX control (AxWMPLib, WMPLib), a host renderer
'that can't run here. It plays and fetches nothing: it keeps the address it is asked to
'play, its play state and full screen, and draws them on itself.
Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private _URL As String = ""
        Private _playState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined
        Private _fullScreen As Boolean

        Public Property OcxState As System.Windows.Forms.AxHost.State

        'Setting the address starts playing it, as the real control's autostart does.
        Public Property URL As String
            Get
                Return _URL
            End Get
            Set(ByVal value As String)
                _URL = value
                _playState = WMPLib.WMPPlayState.wmppsPlaying
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                Return _playState
            End Get
        End Property

        Public Property fullScreen As Boolean
            Get
                Return _fullScreen
            End Get
            Set(ByVal value As Boolean)
                _fullScreen = value
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            e.Graphics.Clear(System.Drawing.Color.Black)
            Dim text As String = "URL : " & _URL & vbCrLf & "État : " & _playState.ToString() & vbCrLf & "Plein écran : " & _fullScreen.ToString()
            System.Windows.Forms.TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, System.Drawing.Color.White, System.Windows.Forms.TextFormatFlags.WordBreak)
        End Sub
    End Class
End Namespace

Namespace Global.WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsPlaying = 3
    End Enum
End Namespace
