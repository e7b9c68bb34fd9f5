''' <summary>
''' Loads the WINDHAWK game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog30

    Private Sub Dialog30_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/WINDHAWK.swf"
    End Sub

End Class
