''' <summary>
''' Loads the KINETIKZ game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog22

    Private Sub Dialog22_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/KINETIKZ.swf"
    End Sub

End Class
