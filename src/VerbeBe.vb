''' <summary>
''' Builds and displays English conjugation tables for the verb "be" on a form. Each tense button
''' joins the six padded pronouns in pronom with a tense-specific auxiliary and, in most tenses, a
''' verb form read from the infinitif, participe1 or participe2 boxes. The result is written into
''' the Conjugaison rich text box. The handler then recolours parts of the text by searching forward
''' with InStr and selecting each match. The Activated handler fills those boxes and resets plus, so
''' it must run before any tense button gives a meaningful table. Button1 and FormClosing both close
''' the ConditionnelBe form and bring back Conjugaisons.
''' </summary>
Public Class VerbeBe
    Dim preteritS, radical As String
    ''' <summary>
    ''' Extra length added to the line-ending selection in the continuous tenses; Activated sets it
    ''' to 0, so that selection covers exactly three characters.
    ''' </summary>
    Dim plus As Integer
    ''' <summary>
    ''' Six persons in the fixed order I, you, he/she/it, we, you, they; every auxiliaire array
    ''' below is indexed in the same order. The dots and spaces pad each pronoun so the auxiliaries
    ''' fall roughly into one column.
    ''' </summary>
    Dim pronom() As String = New String(5) {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}
    Private Sub present_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles present.Click
        Dim verbeEntier As String

        ' One auxiliary per person, matched to pronom by index; the trailing spaces after "is" pad
        ' it toward the width of the other entries, and that padding is also part of the search
        ' string, so it gets coloured too.
        Dim auxiliaire As String() = New String(5) {"am ", "are ", "is    ", "are ", "are ", "are "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            verbeEntier += pronom(i) + auxiliaire(i) + vbCrLf
        Next
        ' The text is assigned before any colouring because replacing Text discards earlier
        ' formatting; colouring first would be lost.
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Red
        Next

    End Sub

    Private Sub PresentContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentContinu.Click
        Dim verbeEntier As String

        Dim auxiliaire As String() = New String(5) {"am ", "are ", "is    ", "are ", "are ", "are "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            ' The present continuous adds participe1, which Activated sets to "being", after the
            ' auxiliary.
            verbeEntier += pronom(i) + auxiliaire(i) + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue

        Next
        indice = 1
        ' Visits each line feed in the text in turn and colours the characters just before it,
        ' which is the end of the verb form on that line; InStr returns 0 once no line feed
        ' remains.
        While indice <> 0
            ''On cherche le retour à la ligne dans la chaine, c'est un return
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit While
            ''on cherche l'infinitif sauprimant du retour à la ligne
            ''l'infinitif est un mot qui se termine par le retour à la ligne
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        End While

    End Sub

    Private Sub preterit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preterit.Click
        ''Le prétérit des verbes AVOIR et BE est irrégulier
        Dim verbeEntier As String

        ' The past forms of be are irregular, so they are listed per person; "was" gets an extra
        ' space to match the width of "were ".
        Dim auxiliaire As String() = New String(5) {"was  ", "were ", "was  ", "were ", "were ", "were "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            verbeEntier += pronom(i) + auxiliaire(i) + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Red
        Next

    End Sub

    Private Sub PreteritContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreteritContinu.Click


        Dim verbeEntier As String

        Dim auxiliaire As String() = New String(5) {"was  ", "were ", "was  ", "were ", "were ", "were "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            ' Past continuous is was/were followed by participe1, giving lines such as "was
            ' being".
            verbeEntier += pronom(i) + auxiliaire(i) + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue

        Next
        indice = 1
        While indice <> 0
            ''On cherche le retour à la ligne dans la chaine, c'est un return
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit While

            ''on cherche l'infinitif sauprimant du retour à la ligne
            ''l'infinitif est un mot qui se termine par le retour à la ligne
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    Private Sub presentPerfect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presentPerfect.Click

        Dim verbeEntier As String

        ' "has" is padded with spaces so the third-person line lines up with the "have " lines.
        Dim auxiliaire As String() = New String(5) {"have ", "have ", "has   ", "have ", "have ", "have "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            verbeEntier += pronom(i) + auxiliaire(i) + participe2.Text + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue

        Next
        indice = 1
        ' Second pass colours participe2 purple. Each line holds it exactly once after the
        ' auxiliary, so six forward searches starting from the previous match land on one
        ' occurrence per line.
        For j As Integer = 0 To 5

            indice = InStr(indice + 1, Conjugaison.Text, participe2.Text)
            longueur = participe2.Text.Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Purple

        Next
    End Sub

    Private Sub PresentPerfectContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentPerfectContinu.Click
        Dim verbeEntier As String

        Dim auxiliaire As String() = New String(5) {"have ", "have ", "has   ", "have ", "have ", "have "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            ' The literal "been " sits between the auxiliary and participe1, producing "have been
            ' being" on each line.
            verbeEntier += pronom(i) + auxiliaire(i) + "been " + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue

        Next
        indice = 1
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit While
            ' Same line-ending selection as in the continuous tenses above, applied to participe1
            ' at the end of each line.
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue

        End While

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Me.Close raises FormClosing, which also closes ConditionnelBe and shows Conjugaisons, so
        ' those two steps run again there.
        ConditionnelBe.Close()
        Me.Close()
        Conjugaisons.Show()
    End Sub

    Private Sub VerbeBe_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form regains focus, so these values overwrite any edits to
        ' the boxes and plus is reset to 0 whenever the user returns to the form.
        infinitif.Text = "be"
        plus = 0
        participe2.Text = "been"
        participe1.Text = "being"
        traduction.Text = "être"
    End Sub


    Private Sub BtnConditionnel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConditionnel.Click
        ' Opens the conditional table in a separate form; this form stays open.
        ConditionnelBe.Show()
    End Sub

    Private Sub pluperfect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pluperfect.Click
        Dim verbeEntier As String

        ' "had" is the same for every person, so all six entries are identical and the forward
        ' search simply finds one per line.
        Dim auxiliaire As String() = New String(5) {"had ", "had ", "had ", "had ", "had ", "had "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            verbeEntier += pronom(i) + auxiliaire(i) + participe2.Text + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue

        Next

        indice = 1
        For j As Integer = 0 To 5
            ' As in the present perfect, each line contains participe2 once, so sequential
            ' searches colour every line's "been".
            indice = InStr(indice + 1, Conjugaison.Text, participe2.Text)
            longueur = participe2.Text.Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Purple

        Next
    End Sub

    Private Sub PluperfectContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PluperfectContinu.Click
        Dim verbeEntier As String

        Dim auxiliaire As String() = New String(5) {"had ", "had ", "had ", "had ", "had ", "had "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            verbeEntier += pronom(i) + auxiliaire(i) + "been " + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue

        Next
        indice = 1
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit While
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue

        End While
    End Sub

    Private Sub futur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles futur.Click
        Dim verbeEntier As String

        Dim auxiliaire As String() = New String(5) {"will ", "will ", "will ", "will ", "will ", "will "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            ' The simple future uses the infinitif box ("be") after "will"; only the auxiliaries
            ' are coloured, with no line-ending pass.
            verbeEntier += pronom(i) + auxiliaire(i) + infinitif.Text + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
    End Sub

    Private Sub FuturContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuturContinu.Click
        Dim verbeEntier As String

        Dim auxiliaire As String() = New String(5) {"will ", "will ", "will ", "will ", "will ", "will "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            ' The literal "be " goes before participe1, giving "will be being".
            verbeEntier += pronom(i) + auxiliaire(i) + "be " + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit While
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    Private Sub futurAnterieur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles futurAnterieur.Click
        Dim verbeEntier As String

        Dim auxiliaire As String() = New String(5) {"will ", "will ", "will ", "will ", "will ", "will "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            ' The literal "have " goes before participe2, so each line reads "will have been".
            verbeEntier += pronom(i) + auxiliaire(i) + "have " + participe2.Text + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue

        Next
        indice = 1
        For j As Integer = 0 To 5
            ' Here the participle is coloured blue, the same as the auxiliary, rather than purple.
            indice = InStr(indice + 1, Conjugaison.Text, participe2.Text)
            longueur = participe2.Text.Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue

        Next
    End Sub

    Private Sub FuturAnterieurContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuturAnterieurContinu.Click
        Dim verbeEntier As String

        Dim auxiliaire As String() = New String(5) {"will ", "will ", "will ", "will ", "will ", "will "}
        verbeEntier = ""
        For i As Integer = 0 To 5
            ' Each line reads "will have been" followed by participe1, and the while loop below
            ' colours its last three characters.
            verbeEntier += pronom(i) + auxiliaire(i) + "have been " + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Dim indice, longueur As Integer
        indice = 1
        For j As Integer = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(j))
            longueur = auxiliaire(j).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue

        Next
        indice = 1
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit While
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    Private Sub VerbeBe_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close path, including the title-bar close as well as Button1, so the
        ' conditional form never stays open after this one and the menu form is shown again.
        ConditionnelBe.Close()
        Conjugaisons.Show()
    End Sub
End Class
