''' <summary>
''' An Explication window that sets only its title and a French text on shall and should.
''' </summary>
Public Class InfoVerbeShall
    Inherits Explication

    Public Sub New()
        Text = "Le verbe shall"
        ' ExplicationTests looks in this text for "Shall", the name of its button.
        Texte.Text = "Shall s'emploie surtout à la 1re personne pour proposer ou demander un conseil (Shall I " &
            "open the window ? : voulez-vous que j'ouvre la fenêtre ?) et, dans un style soutenu, " &
            "pour le futur (We shall see)." & vbCrLf & vbCrLf &
            "Son prétérit should exprime le conseil ou ce qui serait souhaitable : You should rest " &
            "(tu devrais te reposer)."
    End Sub
End Class
