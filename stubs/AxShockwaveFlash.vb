' Stand-in for the Shockwave Flash ActiveX control, which needs COM and cannot run here. It keeps
' the movie address and whether it plays, and shows them as text on its own area; it loads and
' decodes nothing.
Namespace Global.AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private movieValue As String = ""
        Private playingValue As Boolean

        Public Property OcxState As AxHost.State
        Public Property AllowFullScreen As String

        ''' <summary>A new address replaces the movie that played; Playing or Play() starts it.</summary>
        Public Property Movie As String
            Get
                Return movieValue
            End Get
            Set(ByVal value As String)
                movieValue = value
                playingValue = False
                Invalidate()
            End Set
        End Property

        Public Property Playing As Boolean
            Get
                Return playingValue
            End Get
            Set(ByVal value As Boolean)
                playingValue = value
                Invalidate()
            End Set
        End Property

        Public Sub Play()
            Playing = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawString("Flash: " & Movie & IIf(Playing, " (oynuyor)", ""), Font, Brushes.White, ClientRectangle)
        End Sub

    End Class

End Namespace
