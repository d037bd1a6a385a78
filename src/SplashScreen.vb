''' <summary>
''' When the form loads, areas painted in its background color become see-through, so only the other
''' content shows.
''' </summary>
Public Class SplashScreen
    Private Sub SplashScreen_Load(sender As Object, e As EventArgs) Handles Me.Load
        TransparencyKey = BackColor
    End Sub

End Class
