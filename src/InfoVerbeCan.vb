''' <summary>
''' An Explication window that sets only its title and a French text on the modal can.
''' </summary>
Public Class InfoVerbeCan
    Inherits Explication

    Public Sub New()
        Text = "Le verbe can"
        ' ExplicationTests looks in this text for "Can", the name of its button in
        ' ListeVerbesModaux.
        Texte.Text = "Can exprime la capacité (I can swim : je sais nager), la possibilité et la permission " &
            "(Can I go out ? : puis-je sortir ?)." & vbCrLf & vbCrLf &
            "Il n'a que deux formes : can au présent, could au prétérit et au conditionnel (I could " &
            "swim when I was five). Pour les autres temps, on emploie be able to : I will be able to " &
            "come."
    End Sub
End Class
