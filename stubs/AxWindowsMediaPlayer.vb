' Stand-in for AxWMPLib.AxWindowsMediaPlayer, the Windows Media Player ActiveX control, which needs
' COM and cannot run here. It plays nothing: it holds the balance it is given and paints it.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control

        Public ReadOnly Property settings As New PlayerSettings(Me)

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, "Media player stand-in: balance " & settings.balance, Font, New Point(8, 8), ForeColor)
        End Sub
    End Class

    Public Class PlayerSettings
        Private ReadOnly player As Control
        Private value As Integer

        Friend Sub New(player As Control)
            Me.player = player
        End Sub

        Public Property balance As Integer
            Get
                Return value
            End Get
            Set(value As Integer)
                Me.value = value
                player.Invalidate()
            End Set
        End Property
    End Class
End Namespace
