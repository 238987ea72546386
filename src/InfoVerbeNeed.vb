''' <summary>
''' An Explication window that sets only its title and a French text on need, used as a regular verb
''' or as a modal.
''' </summary>
Public Class InfoVerbeNeed
    Inherits Explication

    Public Sub New()
        Text = "Le verbe need"
        ' ExplicationTests expects "Need" in this text.
        Texte.Text = "Need (avoir besoin de) se conjugue le plus souvent comme un verbe régulier, suivi de to " &
            ": he needs to go, he needed to go." & vbCrLf & vbCrLf &
            "Il s'emploie aussi comme un modal, surtout aux formes interrogative et négative : il ne " &
            "prend alors ni -s ni do, et il est suivi de l'infinitif sans to : You need not come (tu " &
            "n'es pas obligé de venir) ; Need I go ?"
    End Sub
End Class
