''' <summary>
''' An Explication window that sets only its title and a French text on how regular verbs build
''' their forms, with the spelling rules as examples.
''' </summary>
Public Class InfoRegulier
    Inherits Explication

    Public Sub New()
        Text = "Les verbes réguliers"
        ' The rules listed here match cases that VerbeRegulierTests checks, such as like, agree,
        ' die, study and the starred verbs stop* and bus*; ExplicationTests expects "stop*" in
        ' this text.
        Texte.Text = "Les verbes réguliers forment leur prétérit et leur participe passé en ajoutant -ed à " &
            "l'infinitif : walk, walked, walked. Leur participe présent se termine par -ing : " &
            "walking. Au présent, seule la 3e personne du singulier prend un -s : he walks." & vbCrLf & vbCrLf &
            "Quelques règles d'orthographe :" & vbCrLf &
            "- un e final ne prend que -d et disparaît devant -ing : like, liked, liking ;" & vbCrLf &
            "- ee garde ses deux e : agree, agreed, agreeing ;" & vbCrLf &
            "- ie devient y devant -ing : die, died, dying ;" & vbCrLf &
            "- après une consonne, y devient ie : study, studies, studied ;" & vbCrLf &
            "- un verbe marqué d'une * double sa dernière consonne : stop*, stopped, stopping ; bus*," &
            " busses ;" & vbCrLf &
            "- après s, sh ou ch, la 3e personne prend -es : he wishes, he watches."
    End Sub
End Class
