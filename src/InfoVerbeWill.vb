''' <summary>
''' An Explication window that sets only its title and a French text on will, won't and would.
''' </summary>
Public Class InfoVerbeWill
    Inherits Explication

    Public Sub New()
        Text = "Le verbe will"
        ' ExplicationTests looks in this text for "Will", the name of its button.
        Texte.Text = "Will forme le futur (I will come : je viendrai) et exprime aussi la volonté (Will you " &
            "help me ? : veux-tu m'aider ?). À la forme négative, will not devient souvent won't." & vbCrLf & vbCrLf &
            "Son prétérit would forme le conditionnel (I would come : je viendrais) et sert aux " &
            "demandes polies (Would you help me ?)."
    End Sub
End Class
