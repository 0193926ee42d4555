' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), which can't be had here: a plain
' label with only the members the media player forms use. It plays nothing; it shows the URL it
' was handed as its text.
Imports System.ComponentModel

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Label
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State
        Public Property fullScreen As Boolean

        Public Property URL As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
