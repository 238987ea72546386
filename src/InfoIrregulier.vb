''' <summary>
''' An Explication window that sets only its title and a French text on irregular verbs and on the
''' asterisk that marks a second series of forms.
''' </summary>
Public Class InfoIrregulier
    Inherits Explication

    Public Sub New()
        Text = "Les verbes irréguliers"
        ' ExplicationTests expects "bear*" in this text.
        Texte.Text = "Les verbes irréguliers ne forment pas leur prétérit et leur participe passé avec -ed : " &
            "chacun a ses propres formes, qu'il faut apprendre par cœur : go, went, gone ; begin, " &
            "began, begun." & vbCrLf & vbCrLf &
            "Les autres temps se forment comme pour les verbes réguliers : he goes, he is going, he " &
            "will go." & vbCrLf & vbCrLf &
            "Dans la liste, un verbe marqué d'une * est une deuxième série de formes du même verbe, " &
            "souvent pour un autre sens ou un autre usage : bear, bore, born (naître) et bear*, bore," &
            " borne (porter, supporter)."
    End Sub
End Class
