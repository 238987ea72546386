''' <summary>
''' An Explication window that sets only its title and a French text on ought to and its past with
''' have.
''' </summary>
Public Class InfoVerbeOught
    Inherits Explication

    Public Sub New()
        Text = "Ought to"
        ' ExplicationTests expects "Ought to" in this text.
        Texte.Text = "Ought to exprime le conseil ou l'obligation morale, comme should : You ought to call " &
            "your mother (tu devrais appeler ta mère). Contrairement aux autres modaux, il est suivi " &
            "de to." & vbCrLf & vbCrLf &
            "Il n'a qu'une forme. Pour le passé, on le fait suivre de have et du participe passé : " &
            "You ought to have called her (tu aurais dû l'appeler)."
    End Sub
End Class
