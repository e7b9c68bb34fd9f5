''' <summary>
''' Loads the ANCIENTORIGINS game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog5

    Private Sub Dialog5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/ANCIENTORIGINS.swf"
    End Sub

End Class
