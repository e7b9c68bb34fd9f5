''' <summary>
''' Loads the SINJIDSBATTLEARENA game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog16

    Private Sub Dialog16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/SINJIDSBATTLEARENA.swf"
    End Sub

End Class
