''' <summary>
''' An Explication window whose constructor sets only its title and its text: the program's name,
''' its purpose and a rights notice.
''' </summary>
Public Class Copyright
    Inherits Explication

    Public Sub New()
        Text = "Copyright"
        Texte.Text = "Conjugaisons anglaises" & vbCrLf & vbCrLf &
            "Un programme pour apprendre la conjugaison des verbes anglais : verbes réguliers, " &
            "irréguliers et modaux, et les auxiliaires be, have et do." & vbCrLf & vbCrLf &
            "Tous droits réservés." & vbCrLf &
            "https://auteur.example/"
    End Sub
End Class
