''' <summary>
''' Tests the modal verbs list: each modal button hides the list and opens its own VerbeModal
''' window, while need and dare go to VerbeRegulier. Closing any of these windows brings the list
''' back.
''' </summary>
Public Class VerbesModauxTests
    Inherits Fenetres

    <Fact>
    Public Sub ChaqueModalSEcritAuPresentEtAuPreterit()
        Conjugaisons.Show()
        Conjugaisons.DeuxiemeCG.PerformClick()
        Dim modaux As New Dictionary(Of Button, String()) From {
            {ListeVerbesModaux.Can, {"can", "could"}}, {ListeVerbesModaux.May, {"may", "might"}},
            {ListeVerbesModaux.Must, {"must"}}, {ListeVerbesModaux.Shall, {"shall", "should"}},
            {ListeVerbesModaux.Will, {"will", "would"}}}
        For Each bouton In modaux.Keys
            bouton.PerformClick()
            Assert.False(ListeVerbesModaux.Visible)
            ' The window is looked up by name, VerbeModal plus the button name. Must has only one
            ' form, so only its present button is clicked.
            Dim fenetre = Application.OpenForms("VerbeModal" & bouton.Name)
            Ecrit(fenetre, {"present", "preterit"}, 2, modaux(bouton))
            CType(fenetre.Controls.Find("Button1", True)(0), Button).PerformClick()
            Assert.True(ListeVerbesModaux.Visible)
        Next
    End Sub

    <Fact>
    Public Sub NeedEtDarePassentParLaFenetreDesRegulieresEtReviennentALaListe()
        Conjugaisons.Show()
        Conjugaisons.DeuxiemeCG.PerformClick()
        ListeVerbesModaux.Need.PerformClick()
        Assert.False(ListeVerbesModaux.Visible)
        Assert.Equal("need", VerbeRegulier.infinitif.Text)
        Ecrit(VerbeRegulier, {"present"}, 2, {"needs"})
        VerbeRegulier.Button1.PerformClick()
        Assert.True(ListeVerbesModaux.Visible)
        ListeVerbesModaux.Dare.PerformClick()
        Assert.Equal("oser", VerbeRegulier.traduction.Text)
        VerbeRegulier.Button1.PerformClick()
        Assert.True(ListeVerbesModaux.Visible)
        ' Dare and need return to ListeVerbesModaux, not to the regular list, even though they use
        ' VerbeRegulier.
        Assert.False(ListeVerbesReguliers.Visible)
    End Sub
End Class
