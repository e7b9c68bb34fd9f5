''' <summary>
''' Navigates WebBrowser1 to a fixed site address as the form loads.
''' </summary>
Public Class Form7

    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://youtube.example/evvano")
    End Sub

End Class
