''' <summary>
''' An Explication window that sets only its title and a French text on may and might.
''' </summary>
Public Class InfoVerbeMay
    Inherits Explication

    Public Sub New()
        Text = "Le verbe may"
        ' ExplicationTests looks in this text for "May", the name of its button.
        Texte.Text = "May exprime la permission (May I come in ? : puis-je entrer ?) et l'éventualité (It may " &
            "rain : il se peut qu'il pleuve)." & vbCrLf & vbCrLf &
            "Son prétérit might exprime une éventualité plus faible (It might rain : il pourrait " &
            "pleuvoir). Pour les autres temps, on emploie be allowed to : I was allowed to go out."
    End Sub
End Class
