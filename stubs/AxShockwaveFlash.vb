' Stand-in for the Shockwave Flash player ActiveX control (AxShockwaveFlashObjects.AxShockwaveFlash),
' a renderer that cannot be had here. It plays nothing: it shows the movie it was given, its path or URL, as text.
Namespace AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits System.Windows.Forms.Label

        Public Property Movie As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class
End Namespace
