''' <summary>
''' An Explication window that sets only its title and a French text on the modal must.
''' </summary>
Public Class InfoVerbeMust
    Inherits Explication

    Public Sub New()
        Text = "Le verbe must"
        ' ExplicationTests looks in this text for "Must", the name of its button.
        Texte.Text = "Must exprime l'obligation (You must stop : tu dois t'arrêter), l'interdiction à la forme" &
            " négative (You must not smoke) et la quasi-certitude (He must be tired : il doit être " &
            "fatigué)." & vbCrLf & vbCrLf &
            "Must n'a qu'une forme, celle du présent. Pour les autres temps, on emploie have to : I " &
            "had to leave, I will have to leave."
    End Sub
End Class
