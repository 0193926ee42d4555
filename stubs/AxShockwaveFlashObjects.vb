' Stand-in for the Flash Player ActiveX control (AxShockwaveFlashObjects), which can't be had here:
' a plain, empty control with only the member the formula and QR code forms use. It plays nothing.
Imports System.ComponentModel

Namespace AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
