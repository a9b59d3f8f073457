Namespace AxWMPLib
    ''' <summary>
    ''' Plain stand-in for Windows Media Player's ActiveX control, which can't be had here. It plays
    ''' nothing; it keeps the OcxState and URL it is given.
    ''' </summary>
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State
        Public Property URL As String

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
