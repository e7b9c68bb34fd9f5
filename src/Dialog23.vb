''' <summary>
''' Loads the KYOBI game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog23

    Private Sub Dialog23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/KYOBI.swf"
    End Sub

End Class
