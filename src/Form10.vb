''' <summary>
''' Navigates WebBrowser1 to a fixed site address as the form loads.
''' </summary>
Public Class Form10

    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://velikibrat.example")
    End Sub

End Class
