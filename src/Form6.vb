''' <summary>
''' Navigates WebBrowser1 to a fixed site address as the form loads.
''' </summary>
Public Class Form6

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://facebook.example/evvano")
    End Sub

End Class
