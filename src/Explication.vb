''' <summary>
''' An explanation window, opened over the window that calls it. Each Info window and Copyright
''' inherits it and sets only its title and its text.
''' </summary>
Public Class Explication

    Private Sub Fermer_Click(sender As Object, e As EventArgs) Handles Fermer.Click
        Close()
    End Sub
End Class
