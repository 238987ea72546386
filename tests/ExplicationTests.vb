''' <summary>
''' Tests the info buttons of the menu and of the modal windows: each shows its Explication over the
''' calling window, with a given word in its text, and Fermer disposes that window.
''' </summary>
Public Class ExplicationTests
    Inherits Fenetres

    ''' <summary>
    ''' Because clic is an Action, either a button's PerformClick or a call to Cliquer can be
    ''' passed.
    ''' </summary>
    Private Shared Sub Ouvre(clic As Action, explication As Explication, mot As String)
        clic()
        Assert.True(explication.Visible, explication.Name)
        Assert.Contains(mot, explication.Texte.Text)
    End Sub

    <Fact>
    Public Sub ChaqueBoutonOuvreSonExplicationPardessusSaFenetre()
        Conjugaisons.Show()
        Ouvre(AddressOf Conjugaisons.InfoP.PerformClick, InfoRegulier, "stop*")
        Ouvre(AddressOf Conjugaisons.InfoT.PerformClick, InfoIrregulier, "bear*")
        Ouvre(AddressOf Conjugaisons.InfoD.PerformClick, InfoModaux, "sans to")
        Ouvre(AddressOf Conjugaisons.Button2.PerformClick, InfoAuxiliaires, "Do ")
        Ouvre(Sub() Cliquer(Conjugaisons.PictureBox1), Copyright, Conjugaisons.Label1.Text)
        Assert.Contains("Conjugaisons anglaises", Copyright.Texte.Text)
        Assert.True(Conjugaisons.Visible)

        Conjugaisons.DeuxiemeCG.PerformClick()
        Ouvre(AddressOf ListeVerbesModaux.InfoNeed.PerformClick, InfoVerbeNeed, "Need")
        Ouvre(AddressOf ListeVerbesModaux.Ought.PerformClick, InfoVerbeOught, "Ought to")
        Ouvre(AddressOf ListeVerbesModaux.Had.PerformClick, InfoVerbeHad, "Had better")
        Assert.True(ListeVerbesModaux.Visible)
        Dim modaux As New Dictionary(Of Button, Explication) From {
            {ListeVerbesModaux.Can, InfoVerbeCan}, {ListeVerbesModaux.May, InfoVerbeMay},
            {ListeVerbesModaux.Must, InfoVerbeMust}, {ListeVerbesModaux.Shall, InfoVerbeShall},
            {ListeVerbesModaux.Will, InfoVerbeWill}}
        For Each bouton In modaux.Keys
            bouton.PerformClick()
            ' Each modal opens a window named VerbeModal plus the button's name. Its Information
            ' button opens the explication, which must contain that name, and its Button1 closes
            ' the window.
            Dim fenetre = Application.OpenForms("VerbeModal" & bouton.Name)
            Ouvre(AddressOf CType(fenetre.Controls.Find("Information", True)(0), Button).PerformClick, modaux(bouton), bouton.Name)
            CType(fenetre.Controls.Find("Button1", True)(0), Button).PerformClick()
        Next

        Dim copie = Copyright
        copie.Fermer.PerformClick()
        Assert.True(copie.IsDisposed)
    End Sub
End Class
