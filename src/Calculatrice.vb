''' <summary>
''' The designer adds no controls, so the form opens empty and Load has nothing to set up.
''' </summary>
Public Class Calculatrice

    Private Sub Calculatrice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
