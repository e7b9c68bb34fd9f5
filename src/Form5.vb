''' <summary>
''' Navigates WebBrowser1 to a fixed site address as the form loads.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://podcasts.example")
    End Sub

End Class
