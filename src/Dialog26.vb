''' <summary>
''' Loads the MARKSMEN game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog26

    Private Sub Dialog26_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/MARKSMEN.swf"
    End Sub

End Class
