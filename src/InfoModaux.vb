''' <summary>
''' An Explication window that sets only its title and a French text on the modal verbs and the
''' traits they share.
''' </summary>
Public Class InfoModaux
    Inherits Explication

    Public Sub New()
        Text = "Les verbes modaux"
        ' ExplicationTests expects the words "sans to" in this text.
        Texte.Text = "Les verbes modaux (can, may, must, shall, will, ought to, had better, need) expriment la" &
            " capacité, la permission, l'obligation, le conseil ou l'avenir." & vbCrLf & vbCrLf &
            "Ils ont des points communs :" & vbCrLf &
            "- ils ne prennent pas de -s à la 3e personne du singulier : he can, she must ;" & vbCrLf &
            "- ils sont suivis de l'infinitif sans to : I can swim, you must go (sauf ought to) ;" & vbCrLf &
            "- ils se passent de do aux formes interrogative et négative : Can you swim ? I cannot " &
            "swim."
    End Sub
End Class
