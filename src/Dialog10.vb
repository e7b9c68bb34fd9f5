''' <summary>
''' Loads the ORBULAR game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog10

    Private Sub Dialog10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/ORBULAR.swf"
    End Sub

End Class
