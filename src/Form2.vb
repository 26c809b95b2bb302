''' <summary>
''' Game window: on load its Flash player gets the loader path, which must be set before Show.
''' </summary>
Public Class Form2

    Public Current_Server_loader As String
    Public Current_Server As String

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        AxShockwaveFlash1.Movie = Current_Server_loader
    End Sub

End Class
