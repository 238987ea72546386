''' <summary>
''' Works as a menu form whose click handlers move the user to other forms through their default
''' instances. Handlers that lead to a verb list or verb page show the target form and then hide
''' this one, so only one main screen is visible at a time. The information and picture handlers
''' only show their form and leave this one open. The do handler hides this form, sets the
''' auxiliary-verb flag on Irregulier, and only then calls TrouverVerbe with the "do &gt; faire"
''' entry, so that call runs with the flag already set.
''' </summary>
Public Class Conjugaisons

    Private Sub DeuxiemeCG_Click(sender As Object, e As EventArgs) Handles DeuxiemeCG.Click
        ListeVerbesModaux.Show()
        Me.Hide()
    End Sub

    Private Sub TroisiemeCG_Click(sender As Object, e As EventArgs) Handles TroisiemeCG.Click
        ListeVerbesIrreguliers.Show()
        Me.Hide()
    End Sub

    Private Sub Etre_Click(sender As Object, e As EventArgs) Handles Etre.Click
        VerbeBe.Show()
        Me.Hide()
    End Sub

    Private Sub Avoir_Click(sender As Object, e As EventArgs) Handles Avoir.Click
        VerbeHave.Show()
        Me.Hide()
    End Sub

    Private Sub TroisiemeCP_Click(sender As Object, e As EventArgs)
        ListeVerbesIrreguliers.Show()
        Me.Hide()
    End Sub

    Private Sub InfoP_Click(sender As Object, e As EventArgs) Handles InfoP.Click
        InfoRegulier.Show()
    End Sub

    Private Sub InfoT_Click(sender As Object, e As EventArgs) Handles InfoT.Click
        InfoIrregulier.Show()
    End Sub

    Private Sub autresVerbes2_Click(sender As Object, e As EventArgs)
        ListeVerbesModaux.Show()
        Me.Hide()
    End Sub

    Private Sub AutresVerbes_Click(sender As Object, e As EventArgs) Handles AutresVerbes.Click
        ListeVerbesReguliers.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Copyright.Show()
    End Sub

    Private Sub InfoD_Click(sender As Object, e As EventArgs) Handles InfoD.Click
        InfoModaux.Show()
    End Sub

    Private Sub verbeDo_Click(sender As Object, e As EventArgs) Handles verbeDo.Click
        Me.Hide()
        Irregulier.verbe_auxiliaire = True
        Irregulier.TrouverVerbe("do > faire")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        InfoAuxiliaires.Show()
    End Sub
End Class
