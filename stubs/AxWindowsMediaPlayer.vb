' Stand-in for the Windows Media Player ActiveX control, which needs COM and cannot run here. It
' keeps the address and whether it plays, and shows them as text on its own area; it loads and
' decodes nothing.
Namespace Global.AxWMPLib

    Public Enum PlayState
        Stopped
        Playing
    End Enum

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private urlValue As String = ""
        Private fullScreenValue As Boolean
        Private state As PlayState = PlayState.Stopped

        Public Sub New()
            Ctlcontrols = New PlayerControls(Me)
        End Sub

        Public Property OcxState As AxHost.State
        Public ReadOnly Property Ctlcontrols As PlayerControls

        ''' <summary>Setting the address starts playing it, as the player's autoStart does.</summary>
        Public Property URL As String
            Get
                Return urlValue
            End Get
            Set(ByVal value As String)
                urlValue = value
                SetState(PlayState.Playing)
            End Set
        End Property

        Public ReadOnly Property playState As PlayState
            Get
                Return state
            End Get
        End Property

        ''' <summary>The player refuses full screen while nothing plays.</summary>
        Public Property fullScreen As Boolean
            Get
                Return fullScreenValue
            End Get
            Set(ByVal value As Boolean)
                If value AndAlso state <> PlayState.Playing Then
                    Throw New System.Runtime.InteropServices.COMException("Nothing is playing.")
                End If
                fullScreenValue = value
            End Set
        End Property

        Friend Sub SetState(ByVal value As PlayState)
            state = value
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawString("Media Player: " & URL & " (" & state.ToString() & ")", Font, Brushes.White, ClientRectangle)
        End Sub

    End Class

    Public Class PlayerControls

        Private ReadOnly player As AxWindowsMediaPlayer

        Friend Sub New(ByVal owner As AxWindowsMediaPlayer)
            player = owner
        End Sub

        Public Sub [stop]()
            player.SetState(PlayState.Stopped)
        End Sub

    End Class

End Namespace
