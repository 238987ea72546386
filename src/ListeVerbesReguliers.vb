''' <summary>
''' Lets the user pick a verb from several list boxes and passes the chosen item's text to
''' TrouverVerbeG1. Every list box has its own SelectedIndexChanged handler, and all of them do the
''' same thing, so a new list needs only a matching handler that calls TrouverVerbeG1. Each time the
''' form becomes active it sets the shared flag verbe_modal to False. Closing the form, by the
''' Fermer button or any other way, shows the Conjugaisons form again.
''' </summary>
Public Class ListeVerbesReguliers

    Private Sub ListeVerbesA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesA.SelectedIndexChanged
        ' The selected item is converted with ToString, so TrouverVerbeG1 receives the text shown
        ' in the list rather than the item object.
        TrouverVerbeG1(ListeVerbesA.SelectedItem.ToString)

    End Sub

    Private Sub ListeVerbesB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesB.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesB.SelectedItem.ToString)

    End Sub

    Private Sub ListeVerbesC_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesC.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesC.SelectedItem.ToString)

    End Sub

    Private Sub ListeVerbesD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesD.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesD.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesE.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesE.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesF.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesF.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesGH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesGH.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesGH.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesIJKL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesIJKL.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesIJKL.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesMNO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesMNO.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesMNO.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesPQ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesPQ.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesPQ.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesR_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesR.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesR.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesS.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesS.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesT.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesT.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesUVZ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListeVerbesUVZ.SelectedIndexChanged
        TrouverVerbeG1(ListeVerbesUVZ.SelectedItem.ToString)
    End Sub

    Private Sub Fermer_Click(sender As Object, e As EventArgs) Handles Fermer.Click
        ' Close raises FormClosing, whose handler also shows Conjugaisons, so the Conjugaisons
        ' form is already visible when the next line runs.
        Close()
        Conjugaisons.Show()
    End Sub

    Private Sub ListeVerbesReguliers_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires on every activation, including a return from another window, so the flag
        ' is reset each time this form takes focus.
        verbe_modal = False
    End Sub

    Private Sub ListeVerbesReguliers_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Handles closes that bypass Fermer, such as the title bar's close button, so Conjugaisons
        ' reappears however this form is closed.
        Conjugaisons.Show()
    End Sub
End Class
