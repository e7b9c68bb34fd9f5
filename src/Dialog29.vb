''' <summary>
''' Loads the TENTADRILL game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog29

    Private Sub Dialog29_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/TENTADRILL.swf"
    End Sub

End Class
