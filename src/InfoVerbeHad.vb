''' <summary>
''' An Explication window that sets only its title and a French text on had better.
''' </summary>
Public Class InfoVerbeHad
    Inherits Explication

    Public Sub New()
        Text = "Had better"
        ' ExplicationTests expects "Had better" in this text, so those words must stay as written.
        Texte.Text = "Had better exprime un conseil pressant ou une mise en garde : You had better leave now " &
            "(tu ferais mieux de partir maintenant). Malgré la forme had, il porte sur le présent ou " &
            "l'avenir." & vbCrLf & vbCrLf &
            "Il est suivi de l'infinitif sans to, et la négation se place après better : You had " &
            "better not be late. On l'abrège souvent en 'd better : You'd better hurry."
    End Sub
End Class
