''' <summary>
''' A verb-list window holds one list box per group of initial letters. Choosing an entry in any
''' list passes that entry's text to Irregulier.TrouverVerbe. Each time the window is activated,
''' Irregulier.verbe_auxiliaire is cleared. However the window closes, the Conjugaisons form is
''' shown again.
''' </summary>
Public Class ListeVerbesIrreguliers
    Private Sub ListeVerbesA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesA.SelectedIndexChanged
        ' If the lookup throws, or SelectedItem is Nothing so that ToString throws, the full
        ' exception text is shown in a message box instead of propagating.
        Try
            Irregulier.TrouverVerbe(ListeVerbesA.SelectedItem.ToString)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ListeVerbesB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesB.SelectedIndexChanged
        ' Works like the A list: the selected entry's display text is the only thing handed to
        ' TrouverVerbe. The same holds for every list handler below.
        Irregulier.TrouverVerbe(ListeVerbesB.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesC.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesC.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesD.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesD.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesE.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesE.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesFGHIJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesFGHIJ.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesFGHIJ.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesLM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesLM.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesLM.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesP.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesP.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesR.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesR.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesS.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesS.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesT.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesT.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesIJ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeVerbesIJ.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesIJ.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesNO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesNO.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesNO.SelectedItem.ToString)
    End Sub

    Private Sub ListeVerbesV_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeVerbesV.SelectedIndexChanged
        Irregulier.TrouverVerbe(ListeVerbesV.SelectedItem.ToString)
    End Sub

    Private Sub Fermer_Click(sender As Object, e As EventArgs) Handles Fermer.Click
        ' Close raises FormClosing synchronously, and that handler already shows Conjugaisons.
        ' This line repeats the call on the same default instance.
        Me.Close()
        Conjugaisons.Show()
    End Sub

    Private Sub ListeVerbesIrreguliers_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires every time the window regains focus, not only on first display. The flag
        ' is therefore reset to False whenever the user comes back to this list.
        Irregulier.verbe_auxiliaire = False
    End Sub

    Private Sub ListeVerbesIrreguliers_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Handling FormClosing covers the title-bar close button as well as Fermer, so the
        ' Conjugaisons form reappears on every path that closes this window.
        Conjugaisons.Show()
    End Sub
End Class
