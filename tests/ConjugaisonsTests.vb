''' <summary>
''' Tests the menu window Conjugaisons: it is the application's main form, each button hides it and
''' shows its window, and closing that window shows the menu again. It also checks that be, have and
''' do write their tenses.
''' </summary>
Public Class ConjugaisonsTests
    Inherits Fenetres

    <Fact>
    Public Sub LeProgrammeDemarreSurConjugaisons()
        ' OnCreateMainForm and MainForm are protected, so reflection calls the first and then
        ' reads what it set in the second.
        Dim drapeaux = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", drapeaux).Invoke(My.Application, Nothing)
        Dim principale = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", drapeaux).GetValue(My.Application)
        Assert.Same(Conjugaisons, principale)
    End Sub

    <Fact>
    Public Sub ChaqueBoutonOuvreSaFenetreALaPlaceDuMenu()
        Dim boutons As New Dictionary(Of Button, Form) From {
            {Conjugaisons.AutresVerbes, ListeVerbesReguliers}, {Conjugaisons.TroisiemeCG, ListeVerbesIrreguliers},
            {Conjugaisons.DeuxiemeCG, ListeVerbesModaux}, {Conjugaisons.Etre, VerbeBe},
            {Conjugaisons.Avoir, VerbeHave}, {Conjugaisons.verbeDo, VerbeIrregulier}}
        ' Conjugaisons is shown before each click, and the button's name labels any failing
        ' assertion.
        For Each bouton In boutons.Keys
            Conjugaisons.Show()
            bouton.PerformClick()
            Assert.True(boutons(bouton).Visible, bouton.Name)
            Assert.False(Conjugaisons.Visible, bouton.Name)
            boutons(bouton).Close()
            Assert.True(Conjugaisons.Visible, bouton.Name)
        Next
    End Sub

    <Fact>
    Public Sub BeEtHaveEcriventLeursTemps()
        Conjugaisons.Show()
        Conjugaisons.Etre.PerformClick()
        Activer(VerbeBe)
        ' With n = 2 the expected line is, for instance, "he, she, it. is    ", with its spaces
        ' kept.
        Ecrit(VerbeBe, {"present", "preterit", "PresentPerfectContinu"}, 2, {"is    ", "was  ", "has   been being"})
        VerbeBe.BtnConditionnel.PerformClick()
        Ecrit(ConditionnelBe, {"preterit"}, 0, {"would have been"})
        ' Avoir is clicked with no call to Show, after VerbeBe.Button1 has brought the menu back.
        VerbeBe.Button1.PerformClick()

        Conjugaisons.Avoir.PerformClick()
        Activer(VerbeHave)
        Ecrit(VerbeHave, {"present", "preterit", "futurAnterieur"}, 2, {"has   ", "had", "will have had"})
        VerbeHave.BtnConditionnel.PerformClick()
        Ecrit(ConditionnelHave, {"PresentContinu"}, 0, {"would be having"})
    End Sub

    <Fact>
    Public Sub DoPasseParLaFenetreDesIrreguliersEtRevientAuMenu()
        Conjugaisons.Show()
        Conjugaisons.verbeDo.PerformClick()
        Assert.Equal("do", VerbeIrregulier.infinitif.Text)
        Assert.Equal("done", VerbeIrregulier.participe2.Text)
        Assert.Equal("faire", VerbeIrregulier.traduction.Text)
        Ecrit(VerbeIrregulier, {"present"}, 2, {"does"})
        ' Do opens VerbeIrregulier straight from the menu, so Button1 goes back to the menu, and
        ' the irregular list is never shown.
        VerbeIrregulier.Button1.PerformClick()
        Assert.True(Conjugaisons.Visible)
        Assert.False(ListeVerbesIrreguliers.Visible)
    End Sub
End Class
