' Stand-in for Windows Media Player's ActiveX control (AxWMPLib), which is a Windows device
' and can't be had here. It keeps what it is given (state, URL, volume, modes) and plays nothing.
Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public Property URL As String = ""
        Public ReadOnly Property settings As New PlayerSettings

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PlayerSettings
        Private ReadOnly modes As New Dictionary(Of String, Boolean)

        Public Property volume As Integer = 50

        Public Sub setMode(mode As String, value As Boolean)
            modes(mode) = value
        End Sub
    End Class

End Namespace
