''' <summary>
''' An Explication window that sets only its title and a French text on be, have and do, each with
''' English examples.
''' </summary>
Public Class InfoAuxiliaires
    Inherits Explication

    Public Sub New()
        Text = "Les auxiliaires"
        ' ExplicationTests expects "Do ", with its space, in this text.
        Texte.Text = "Be, have et do sont des auxiliaires : ils aident à conjuguer les autres verbes, et ils " &
            "sont aussi des verbes à part entière (être, avoir, faire)." & vbCrLf & vbCrLf &
            "- Be forme les temps continus (I am working) et le passif (it was built)." & vbCrLf &
            "- Have forme les temps composés : present perfect, pluperfect, futur antérieur (I have " &
            "worked, I had worked)." & vbCrLf &
            "- Do forme les formes interrogative et négative du présent et du prétérit (Do you work ?" &
            " I did not work) et sert à insister (I do like it)."
    End Sub
End Class
