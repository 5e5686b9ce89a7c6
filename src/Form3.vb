''' <summary>
''' A form whose Load handler runs when the form loads but does nothing.
''' </summary>
Public Class Form3
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
