''' <summary>
''' A menu form that lists modal verbs and routes each button click to another form. Info buttons
''' open an explanation form and leave this list open. Need and Dare pass a verb string to
''' TrouverVerbeG1, set verbe_modal and hide the list. May, Can, Must, Shall and Will open their own
''' form and hide the list. Ought and Had only show information. Leaving by Close or FormClosing
''' returns to Conjugaisons.
''' </summary>
Public Class ListeVerbesModaux
    Private Sub InfoCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InfoVerbeCan.Show()
    End Sub
    Private Sub InfoMay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InfoVerbeMay.Show()
    End Sub
    Private Sub InfoMust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InfoVerbeMust.Show()
    End Sub
    Private Sub InfoShall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InfoVerbeShall.Show()
    End Sub
    Private Sub InfoWill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InfoVerbeWill.Show()
    End Sub
    Private Sub InfoOught_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InfoVerbeOught.Show()
    End Sub
    Private Sub InfoHad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InfoVerbeHad.Show()
    End Sub
    Private Sub InfoNeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoNeed.Click
        InfoVerbeNeed.Show()
    End Sub
    Private Sub Need_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Need.Click
        ' The argument pairs the English verb with its French gloss around " > ", in the same form
        ' for Need and Dare; verbe_modal is set only after the call returns.
        TrouverVerbeG1("need > avoir besoin de")
        verbe_modal = True
        ' Hide rather than Close keeps this instance alive and does not raise FormClosing, so
        ' Conjugaisons is not shown on this path.
        Hide()
    End Sub
    Private Sub Dare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dare.Click
        TrouverVerbeG1("dare > oser")
        verbe_modal = True
        Hide()
    End Sub
    Private Sub May_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles May.Click
        VerbeModalMay.Show()
        Hide()
    End Sub
    Private Sub Can_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Can.Click
        VerbeModalCan.Show()
        Hide()
    End Sub
    Private Sub Must_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Must.Click
        VerbeModalMust.Show()
        Hide()
    End Sub
    Private Sub Shall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shall.Click
        VerbeModalShall.Show()
        Hide()
    End Sub
    Private Sub Will_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Will.Click
        VerbeModalWill.Show()
        Hide()
    End Sub
    Private Sub Ought_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ought.Click
        ' Unlike the other verb buttons, this does not hide the list, so the user stays on it
        ' after reading.
        InfoVerbeOught.Show()
    End Sub
    Private Sub Had_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Had.Click
        InfoVerbeHad.Show()
    End Sub
    Private Sub Fermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fermer.Click
        Close()
        ' FormClosing also shows Conjugaisons when Close runs here, so Show may be called twice;
        ' the result is the same visible form.
        Conjugaisons.Show()
    End Sub
    Private Sub ListeVerbesModaux_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This also covers the window's own close box, so every way of closing returns to
        ' Conjugaisons.
        Conjugaisons.Show()
    End Sub
End Class
