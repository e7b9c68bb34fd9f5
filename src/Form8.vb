''' <summary>
''' Navigates WebBrowser1 to a fixed site address as the form loads.
''' </summary>
Public Class Form8

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://blog.example")
    End Sub

End Class
