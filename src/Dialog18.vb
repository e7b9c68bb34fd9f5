''' <summary>
''' Loads the BIFFANDBAFFROLLING game address into Flash1 when the dialog opens.
''' </summary>
Public Class Dialog18

    Private Sub Dialog18_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Flash1.Movie = "http://games.example/BIFFANDBAFFROLLING.swf"
    End Sub

End Class
