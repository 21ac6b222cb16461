' Stand-in for the Windows Media Player control (AxWMPLib / WMPLib), a host player this machine
' lacks. It plays nothing: a URL set while autoStart is on is written to standard output as
' "AxWindowsMediaPlayer: play <url>", and stop has nothing to stop.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private urlValue As String = ""

        Public Property OcxState As AxHost.State

        Public ReadOnly Property settings As New WMPLib.WMPSettings()

        Public ReadOnly Property Ctlcontrols As New WMPLib.WMPControls()

        Public Property URL As String
            Get
                Return urlValue
            End Get
            Set(value As String)
                urlValue = value
                If settings.autoStart Then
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
        Public Sub [stop]()
        End Sub
    End Class

End Namespace
