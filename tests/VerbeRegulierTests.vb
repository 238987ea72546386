''' <summary>
''' Tests VerbeRegulier reached from the regular list, from Regulier.TrouverVerbeG1 and from the
''' modal list. It covers the twelve tenses, spelling rules, translations, starred verbs kept after
''' the conditional, and an empty list item.
''' </summary>
Public Class VerbeRegulierTests
    Inherits Fenetres

    <Fact>
    Public Sub UnVerbeDeLaListeSEcritAuxDouzeTemps()
        Conjugaisons.Show()
        Conjugaisons.AutresVerbes.PerformClick()
        ' Selecting study opens the window and hides the list. Because the he, she, it line is
        ' checked, studies and studied show the y rule.
        ListeVerbesReguliers.ListeVerbesS.SelectedItem = "study > étudier"
        Assert.False(ListeVerbesReguliers.Visible)
        Assert.Equal("study", VerbeRegulier.infinitif.Text)
        Assert.Equal("étudier", VerbeRegulier.traduction.Text)
        Ecrit(VerbeRegulier, DouzeTemps, 2, {"studies", "studied", "is    studying", "was  studying", "has   studied",
              "has   been studying", "had studied", "had been studying", "will study", "will be studying",
              "will have studied", "will have been studying"})
        ' Button1 returns to the regular list, because the window was opened from there.
        VerbeRegulier.Button1.PerformClick()
        Assert.True(ListeVerbesReguliers.Visible)
    End Sub

    ''' <summary>
    ''' Each row gives the list item, then the infinitive, past participle, present participle and
    ''' third person that the window must show. Stop* and bus* double their last consonant, and the
    ''' asterisk is not part of the infinitive.
    ''' </summary>
    <Theory>
    <InlineData("like > aimer", "like", "liked", "liking", "likes")>
    <InlineData("agree > admettre - être d'accord", "agree", "agreed", "agreeing", "agrees")>
    <InlineData("die > mourir", "die", "died", "dying", "dies")>
    <InlineData("canoe > faire du canoë", "canoe", "canoed", "canoeing", "canoes")>
    <InlineData("dye > teindre", "dye", "dyed", "dyeing", "dyes")>
    <InlineData("play > jouer", "play", "played", "playing", "plays")>
    <InlineData("stop* > arrêter", "stop", "stopped", "stopping", "stops")>
    <InlineData("kiss > embrasser", "kiss", "kissed", "kissing", "kisses")>
    <InlineData("wash > laver", "wash", "washed", "washing", "washes")>
    <InlineData("fix > fixer - s'occuper de", "fix", "fixed", "fixing", "fixes")>
    <InlineData("buzz > boudonner", "buzz", "buzzed", "buzzing", "buzzes")>
    <InlineData("echo > répéter - résonner", "echo", "echoed", "echoing", "echoes")>
    <InlineData("bus* > acheminer en autobus", "bus", "bussed", "bussing", "busses")>
    Public Sub LesReglesDOrthographe(choix As String, infinitif As String, participe2 As String, participe1 As String, troisieme As String)
        Regulier.TrouverVerbeG1(choix)
        Assert.Equal(infinitif, VerbeRegulier.infinitif.Text)
        Assert.Equal(participe2, VerbeRegulier.participe2.Text)
        Assert.Equal(participe1, VerbeRegulier.participe1.Text)
        Ecrit(VerbeRegulier, {"present"}, 2, {troisieme})
    End Sub

    <Fact>
    Public Sub LesTraductionsDeSkipEtWalkGardentLeurPremiereLettre()
        Conjugaisons.Show()
        Conjugaisons.AutresVerbes.PerformClick()
        ' The translation shown must be the full text after " > ", first letter included, both for
        ' a starred verb and for a verb without an asterisk.
        ListeVerbesReguliers.ListeVerbesS.SelectedItem = "skip* > sauter"
        Assert.Equal("sauter", VerbeRegulier.traduction.Text)
        VerbeRegulier.Button1.PerformClick()
        ListeVerbesReguliers.ListeVerbesUVZ.SelectedItem = "walk > marcher (à pied)"
        Assert.Equal("marcher (à pied)", VerbeRegulier.traduction.Text)
    End Sub

    <Fact>
    Public Sub UnVerbeEtoileGardeSesFormesQuandLaFenetreRevient()
        Regulier.TrouverVerbeG1("dam* > construire un barrage sur")
        VerbeRegulier.BtnConditionnel.PerformClick()
        ' Activated when the window opens, then again when it comes back from the conditional.
        Activer(VerbeRegulier)
        Activer(VerbeRegulier)
        ' Both activations must leave dam's doubled forms, dammed and damming, as the starred verb
        ' gives them.
        Assert.Equal("dammed", VerbeRegulier.participe2.Text)
        Assert.Equal("damming", VerbeRegulier.participe1.Text)
        Ecrit(VerbeRegulier, {"preterit"}, 0, {"dammed"})
    End Sub

    <Fact>
    Public Sub UnElementVideNOuvreAucuneFenetre()
        Conjugaisons.Show()
        Conjugaisons.AutresVerbes.PerformClick()
        ' This selects an empty item, at index 62 of ListeVerbesGH; it must open no VerbeRegulier
        ' and must leave the list shown.
        ListeVerbesReguliers.ListeVerbesGH.SelectedItem = ""
        Assert.Equal(62, ListeVerbesReguliers.ListeVerbesGH.SelectedIndex)
        Assert.Null(Application.OpenForms("VerbeRegulier"))
        Assert.True(ListeVerbesReguliers.Visible)
    End Sub
End Class
