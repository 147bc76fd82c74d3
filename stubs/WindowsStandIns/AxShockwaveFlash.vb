' Stand-in for AxShockwaveFlashObjects.AxShockwaveFlash, the Flash player's ActiveX control, a
' renderer that is not rebuilt here: a plain control that plays and shows nothing.
Namespace AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits System.Windows.Forms.Control

        Public Property [Loop] As Boolean

        Public Sub LoadMovie(ByVal layer As Integer, ByVal url As String)
        End Sub

        Public Sub Play()
        End Sub

    End Class

End Namespace
