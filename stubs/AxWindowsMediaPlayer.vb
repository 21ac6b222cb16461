' Stand-in for the Windows Media Player control (AxWMPLib / WMPLib), a host player this machine
' lacks. It plays nothing: a URL set while autoStart is on counts as playing and is written to
' standard output as "AxWindowsMediaPlayer: play <url>".
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private urlValue As String = ""
        Friend playing As Boolean

        Public Property OcxState As AxHost.State

        Public ReadOnly Property settings As New WMPLib.WMPSettings()

        Public ReadOnly Property Ctlcontrols As New WMPLib.WMPControls(Me)

        Public Property URL As String
            Get
                Return urlValue
            End Get
            Set(value As String)
                urlValue = value
                If settings.autoStart Then
                    playing = True
                    Console.WriteLine("AxWindowsMediaPlayer: play " & value)
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace

Namespace WMPLib

    Public Class WMPSettings
        Public autoStart As Boolean = True
    End Class

    Public Class WMPControls
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer

        Friend Sub New(player As AxWMPLib.AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub [stop]()
            player.playing = False
        End Sub
    End Class

End Namespace
