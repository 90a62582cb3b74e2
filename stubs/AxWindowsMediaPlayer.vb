' Stand-in for the Windows Media Player ActiveX control, a device that cannot be had here (no COM).
' A hidden control that plays no sound: it keeps the address it was given and the state that
' play, pause and stop leave, so that what the menu did can be seen.
Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public Property URL As String = ""
        Public Property playState As String = "stopped"
        Public ReadOnly Property Ctlcontrols As PlayerControls

        Public Sub New()
            Ctlcontrols = New PlayerControls(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Class PlayerControls
            Private ReadOnly player As AxWindowsMediaPlayer

            Public Sub New(ByVal player As AxWindowsMediaPlayer)
                Me.player = player
            End Sub

            Public Sub play()
                player.playState = "playing"
            End Sub

            Public Sub pause()
                player.playState = "paused"
            End Sub

            Public Sub [stop]()
                player.playState = "stopped"
            End Sub
        End Class
    End Class
End Namespace
