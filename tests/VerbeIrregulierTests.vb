''' <summary>
''' Tests VerbeIrregulier, opened from the irregular list or through Irregulier.TrouverVerbe. It
''' checks forms taken from the table, built present participles and third persons, and starred
''' second series that must be kept after the conditional.
''' </summary>
Public Class VerbeIrregulierTests
    Inherits Fenetres

    <Fact>
    Public Sub UnVerbeDeLaListePrendSesFormesDansLaTable()
        Conjugaisons.Show()
        Conjugaisons.TroisiemeCG.PerformClick()
        ' Setting SelectedItem alone opens the verb window and hides the list.
        ListeVerbesIrreguliers.ListeVerbesFGHIJ.SelectedItem = "go > aller"
        Assert.False(ListeVerbesIrreguliers.Visible)
        Assert.Equal("gone", VerbeIrregulier.participe2.Text)
        Assert.Equal("going", VerbeIrregulier.participe1.Text)
        Assert.Equal("aller", VerbeIrregulier.traduction.Text)
        ' For go with n = 2, the PresentContinu line is "he, she, it. is    going": the spaces
        ' after is, was and has are part of each form.
        Ecrit(VerbeIrregulier, DouzeTemps, 2, {"goes", "went", "is    going", "was  going", "has   gone",
              "has   been going", "had gone", "had been going", "will go", "will be going",
              "will have gone", "will have been going"})
        VerbeIrregulier.Button1.PerformClick()
        Assert.True(ListeVerbesIrreguliers.Visible)
    End Sub

    <Fact>
    Public Sub UnVerbeEtoilePrendLaSecondeSerieDeFormesEtLaGarde()
        Conjugaisons.Show()
        Conjugaisons.TroisiemeCG.PerformClick()
        ListeVerbesIrreguliers.ListeVerbesB.SelectedItem = "bear* > porter - naître"
        VerbeIrregulier.BtnConditionnel.PerformClick()
        ' Activated when the window opens, then again when it comes back from the conditional.
        Activer(VerbeIrregulier)
        Activer(VerbeIrregulier)
        ' The starred series must survive both activations: the infinitive is shown without its
        ' asterisk, the past participle is borne and the preterit is bore.
        Assert.Equal("bear", VerbeIrregulier.infinitif.Text)
        Assert.Equal("borne", VerbeIrregulier.participe2.Text)
        Ecrit(VerbeIrregulier, {"preterit"}, 0, {"bore"})
    End Sub

    ''' <summary>
    ''' Each row is one way of adding -ing: e dropped, last consonant doubled, ee and oe kept, or ie
    ''' turned to y. The first column is the list item with its translation.
    ''' </summary>
    <Theory>
    <InlineData("take > prendre", "taking")>
    <InlineData("get > obtenir", "getting")>
    <InlineData("sit > s'asseoir", "sitting")>
    <InlineData("run > courir", "running")>
    <InlineData("swim > nager", "swimming")>
    <InlineData("dig > creuser", "digging")>
    <InlineData("shed > répandre - laisser tomber", "shedding")>
    <InlineData("meet > rencontrer", "meeting")>
    <InlineData("see > voir", "seeing")>
    <InlineData("shoe > chausser", "shoeing")>
    <InlineData("lie > s'allonger", "lying")>
    Public Sub LeParticipePresent(choix As String, participe1 As String)
        Irregulier.TrouverVerbe(choix)
        Assert.Equal(participe1, VerbeIrregulier.participe1.Text)
        Ecrit(VerbeIrregulier, {"PresentContinu"}, 0, {"am " & participe1})
    End Sub

    ''' <summary>
    ''' A final ch takes -es, and a y after a consonant becomes ies.
    ''' </summary>
    <Theory>
    <InlineData("catch > attraper", "catches")>
    <InlineData("fly > voler", "flies")>
    Public Sub LaTroisiemePersonneDuPresent(choix As String, troisieme As String)
        Irregulier.TrouverVerbe(choix)
        Ecrit(VerbeIrregulier, {"present"}, 2, {troisieme})
    End Sub

    ''' <summary>
    ''' Each row names the combo box that lists the verb, found by name, then the preterit and past
    ''' participle that the table gives it.
    ''' </summary>
    <Theory>
    <InlineData("ListeVerbesIJ", "kneel* > s'agenouiller", "kneeled", "kneeled")>
    <InlineData("ListeVerbesS", "saw > scier", "sawed", "sawn")>
    <InlineData("ListeVerbesS", "shear > tondre (animal)", "sheared", "shorn")>
    <InlineData("ListeVerbesS", "swell* > gonfler - enfler", "swelled", "swollen")>
    Public Sub LesFormesDeLaTable(liste As String, choix As String, preterit As String, participe2 As String)
        Conjugaisons.Show()
        Conjugaisons.TroisiemeCG.PerformClick()
        CType(ListeVerbesIrreguliers.Controls.Find(liste, True)(0), ComboBox).SelectedItem = choix
        Assert.Equal(participe2, VerbeIrregulier.participe2.Text)
        Ecrit(VerbeIrregulier, {"preterit"}, 0, {preterit})
    End Sub

    <Fact>
    Public Sub LeaveEtSpellOuvrentLeurFenetre()
        Conjugaisons.Show()
        Conjugaisons.TroisiemeCG.PerformClick()
        ListeVerbesIrreguliers.ListeVerbesLM.SelectedItem = "leave > laisser - quitter - partir"
        Assert.Equal("left", VerbeIrregulier.participe2.Text)
        ' Button1 returns to the list, so a selection in another combo box opens the verb window
        ' again.
        VerbeIrregulier.Button1.PerformClick()
        ListeVerbesIrreguliers.ListeVerbesS.SelectedItem = "spell > épeler - orthographier"
        Ecrit(VerbeIrregulier, {"preterit"}, 2, {"spelt"})
    End Sub
End Class
