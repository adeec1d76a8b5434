' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer) that Game
' hosts. There is no COM here, so it plays nothing: each call the game makes is written, with its
' arguments, as one line to standard output.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public ReadOnly Property Ctlcontrols As New WMPLib.IWMPControls
        Public ReadOnly Property settings As New WMPLib.IWMPSettings

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace WMPLib
    Public Class IWMPControls
        Public Sub play()
            System.Console.WriteLine("AxWindowsMediaPlayer: Ctlcontrols.play()")
        End Sub

        Public Sub [stop]()
            System.Console.WriteLine("AxWindowsMediaPlayer: Ctlcontrols.stop()")
        End Sub
    End Class

    Public Class IWMPSettings
        Public Sub setMode(mode As String, value As Boolean)
            System.Console.WriteLine("AxWindowsMediaPlayer: settings.setMode(" & mode & ", " & value.ToString() & ")")
        End Sub
    End Class
End Namespace
