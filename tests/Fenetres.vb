<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts with no window open, as the program does when it starts, and drives the
''' windows through their default instances, as the program's own handlers do.
''' </summary>
Public MustInherit Class Fenetres
    Protected Sub New()
        For i = Application.OpenForms.Count - 1 To 0 Step -1
            Application.OpenForms(i).Dispose()
        Next
        Irregulier.verbe_auxiliaire = False
        Regulier.verbe_modal = False
    End Sub

    ''' <summary>
    ''' What a window manager does when the window gets the focus; the test runner has none.
    ''' </summary>
    Protected Shared Sub Activer(fenetre As Form)
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(fenetre, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A click on a control that has no PerformClick, such as the picture of the main window.
    ''' </summary>
    Protected Shared Sub Cliquer(controle As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(controle, {EventArgs.Empty})
    End Sub

    Protected Shared ReadOnly DouzeTemps As String() = {"present", "preterit", "PresentContinu", "PreteritContinu", "presentPerfect", "PresentPerfectContinu", "pluperfect", "PluperfectContinu", "futur", "FuturContinu", "futurAnterieur", "FuturAnterieurContinu"}

    ''' <summary>
    ''' Clicks the tense buttons of a window one after the other, and checks after each click what
    ''' the person n (0 for I, 2 for he, she, it) gets: line n of the conjugation, without its line
    ''' break.
    ''' </summary>
    Protected Shared Sub Ecrit(fenetre As Form, boutons As String(), n As Integer, formes As String())
        Dim pronoms = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}
        Dim conjugaison = fenetre.Controls.Find("Conjugaison", True)(0)
        For i = 0 To formes.Length - 1
            CType(fenetre.Controls.Find(boutons(i), True)(0), Button).PerformClick()
            Assert.Equal(pronoms(n) & formes(i), conjugaison.Text.Split(ChrW(10))(n).TrimEnd(ChrW(13)))
        Next
    End Sub
End Class
