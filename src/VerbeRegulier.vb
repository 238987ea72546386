''' <summary>
''' Form for one regular verb. It reads the verb from Regulier.AconjuguerG1, writes the six persons
''' of the chosen tense into Conjugaison, then colours the endings red (present, preterit) or the
''' auxiliaries and participle endings blue.
''' </summary>
Public Class VerbeRegulier


    ''' <summary>
    ''' plus, plus1 and plus2 are how many characters at the end of a line get coloured: the
    ''' third-person present ending, the past participle ending and the present participle ending.
    ''' VerbeRegulier_Load sets them.
    ''' </summary>
    Dim plus As Integer
    Dim plus1 As Integer
    Dim plus2 As Integer

    ''' <summary>
    ''' Verb without its last letter. It is set only by the E and Y rules in
    ''' VerbeRegulier_Load, and present_Click uses it only for the Y rule.
    ''' </summary>
    Dim radical As String
    Dim derniereL As String
    Dim derniereL2 As String
    Dim derniereL3 As String
    ''' <summary>
    ''' Dots and spaces pad each pronoun so the verb forms start in about the same column. Index 2
    ''' is the only person whose present takes an ending.
    ''' </summary>
    Dim pronom() As String = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}


    Private Sub present_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles present.Click
        Dim indice As Integer
        Dim t As Integer
        ' Work on a copy so the extra "es" or "ses" length does not build up in plus over repeated
        ' clicks.
        Dim plusPresent As Integer = plus

        Dim i As Integer
        Dim pr As String
        ' Indices 0 to 5 follow the pronouns. Index 6 is used only for the Y rule.
        Dim endings() As String = {"", "", "s", "", "", "", "ies"}

        pr = ""
        'traitement règle en Y , suppression de Y et ajout de ies
        For i = 0 To 5
            ' Consonant + y: "study" gives radical "stud" + "ies" = "studies", with plus = 3 so
            ' all of "ies" is coloured.
            If i = 2 And derniereL = "y" And derniereL2 <> "ay" And derniereL2 <> "oy" And derniereL2 <> "ey" Then
                pr = pr + pronom(i) + radical + endings(6) + vbCrLf
            ElseIf i = 2 And (derniereL = "s" Or derniereL = "x" Or derniereL = "z" Or (derniereL = "o" And derniereL2 <> "oo")) Then
                ' "es" is one letter longer than "s", so the coloured length grows by one. "fix"
                ' gives "fixes" and "echo" "echoes", but "shoo" takes only "s".
                pr = pr + pronom(i) + Regulier.AconjuguerG1 + "es" + vbCrLf
                plusPresent = plusPresent + 1
            ElseIf i = 2 And (derniereL2 = "sh" Or derniereL2 = "ch") Then
                pr = pr + pronom(i) + Regulier.AconjuguerG1 + "es" + vbCrLf
                plusPresent = plusPresent + 1
            ElseIf i = 2 And Regulier.AconjuguerG1 = "bus" Then
                pr = pr + pronom(i) + Regulier.AconjuguerG1 + "ses" + vbCrLf
                plusPresent = plusPresent + 2
            Else
                pr = pr + pronom(i) + Regulier.AconjuguerG1 + endings(i) + vbCrLf
            End If
        Next
        Conjugaison.Text = pr


        indice = 1
        t = 1
        ' t counts line feeds. The third one ends the "he, she, it" line, the only line coloured
        ' in the present.
        Do While indice <> 0
            ' t sert à compter le nombre de fois qu'on doit encadrer les mots / dans la syllabe phonétique
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            If t = 3 Then
                ' A RichTextBox keeps each line break as a single LF. InStr gives its 1-based
                ' position, so indice - 1 is the LF's 0-based index and the n characters before it
                ' start at indice - (n + 1).
                Conjugaison.Select(indice - (plusPresent + 1), plusPresent)
                Conjugaison.SelectionColor = Color.Red
            End If
            t = t + 1
        Loop

    End Sub


    Private Sub preterit_Click(sender As Object, e As EventArgs) Handles preterit.Click
        Dim indice As Integer
        Dim i As Integer
        Dim pr As String

        pr = ""

        For i = 0 To 5
            pr = pr + pronom(i) + participe2.Text + vbCrLf
        Next
        Conjugaison.Text = pr


        ' Colour the last plus1 characters of every line, the past participle ending.
        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (plus1 + 1), plus1)
            Conjugaison.SelectionColor = Color.Red
        Loop

    End Sub


    Private Sub PresentContinu_Click(sender As Object, e As EventArgs) Handles PresentContinu.Click
        Dim indice As Integer
        Dim i As Integer
        Dim longAux As Integer
        Dim pr As String
        Dim aux() As String = {"am ", "are ", "is    ", "are ", "are ", "are "}

        pr = ""
        'mettre le programme avec les 6 pronoms
        For i = 0 To 5
            pr = pr + pronom(i) + aux(i) + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = pr

        'encadrer les auxiliaires dans la syllabe phonétique
        'indice sert à contrôler si l'auxiliaire est trouvé dans la syllabe phonétique
        'si il ya de nouveau 6 x is dans la phrase, la dernière fois que 'is' est décelé indice = 0
        indice = 1
        ' Each search starts after the previous hit, so the six hits fall on the six lines in
        ' order. If an auxiliary is not found, InStr returns 0 and Select gets -1.
        For i = 1 To 6
            indice = InStr(indice + 1, Conjugaison.Text, aux(i - 1), vbBinaryCompare)
            'longAux compte le nombre de lettres pris en compte dans aux(j)
            longAux = aux(i - 1).Length
            ' InStr is 1-based and Select is 0-based, hence the -1. The trailing spaces in aux are
            ' part of the coloured length.
            Conjugaison.Select(indice - 1, longAux)
            Conjugaison.SelectionColor = Color.Blue

        Next

        'encadrer le participe présent dans la syllabe phonétique
        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (plus2 + 1), plus2)
            Conjugaison.SelectionColor = Color.Blue
        Loop


    End Sub

    Private Sub PreteritContinu_Click(sender As Object, e As EventArgs) Handles PreteritContinu.Click
        Dim indice As Integer
        Dim i As Integer
        Dim longAux As Integer
        Dim pr As String
        Dim aux() As String = {"was  ", "were ", "was  ", "were ", "were ", "were "}

        pr = ""
        'mettre le programme avec les 6 pronoms
        For i = 0 To 5
            pr = pr + pronom(i) + aux(i) + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = pr

        'encadrer les auxiliaires dans la syllabe phonétique
        'indice sert à contrôler si l'auxiliaire est trouvé dans la syllabe phonétique
        'si il ya de nouveau 6 x is dans la phrase, la dernière fois que 'is' est décelé indice = 0
        indice = 1
        For i = 1 To 6
            indice = InStr(indice + 1, Conjugaison.Text, aux(i - 1), vbBinaryCompare)
            'longAux compte le nombre de lettres pris en compte dans aux(j)
            longAux = aux(i - 1).Length
            Conjugaison.Select(indice - 1, longAux)
            Conjugaison.SelectionColor = Color.Blue

        Next

        'encadrer le participe présent dans la syllabe phonétique
        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (plus2 + 1), plus2)
            Conjugaison.SelectionColor = Color.Blue
        Loop
    End Sub

    Private Sub presentPerfect_Click(sender As Object, e As EventArgs) Handles presentPerfect.Click
        Dim indice As Integer
        Dim i As Integer
        Dim longAux As Integer
        Dim pr As String
        Dim aux() As String = {"have ", "have ", "has   ", "have ", "have ", "have "}

        pr = ""
        'mettre le programme avec les 6 pronoms
        For i = 0 To 5
            pr = pr + pronom(i) + aux(i) + participe2.Text + vbCrLf
        Next
        Conjugaison.Text = pr

        'encadrer les auxiliaires dans la syllabe phonétique
        'indice sert à contrôler si l'auxiliaire est trouvé dans la syllabe phonétique
        'si il ya de nouveau 6 x is dans la phrase, la dernière fois que 'is' est décelé indice = 0
        indice = 1
        For i = 1 To 6
            indice = InStr(indice + 1, Conjugaison.Text, aux(i - 1), vbBinaryCompare)
            'longAux compte le nombre de lettres pris en compte dans aux(j)
            longAux = aux(i - 1).Length
            Conjugaison.Select(indice - 1, longAux)
            Conjugaison.SelectionColor = Color.Blue

        Next
        'encadrer le participe passé dans la syllabe phonétique
        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (plus1 + 1), plus1)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub


    Private Sub PresentPerfectContinu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PresentPerfectContinu.Click
        Dim indice As Integer
        Dim i As Integer
        Dim longAux As Integer
        Dim pr As String

        Dim aux() As String = {"have ", "have ", "has   ", "have ", "have ", "have "}
        pr = ""

        For i = 0 To 5
            pr = pr + pronom(i) + aux(i) + "been " + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = pr


        indice = 1
        For i = 1 To 6
            indice = InStr(indice + 1, Conjugaison.Text, aux(i - 1), vbBinaryCompare)
            longAux = aux(i - 1).Length
            Conjugaison.Select(indice - 1, longAux)
            Conjugaison.SelectionColor = Color.Blue
        Next

        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (plus2 + 1), plus2)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    ''' <summary>
    ''' Runs once per verb, when the form is loaded, since the "*" rule below strips the star from
    ''' Regulier.AconjuguerG1. Every path closes the form before another verb is chosen.
    ''' </summary>
    Private Sub VerbeRegulier_Load(sender As Object, e As EventArgs) Handles Me.Load
        ListeVerbesReguliers.Hide()

        infinitif.Text = Regulier.AconjuguerG1
        ' The verb must have at least two characters, or the Substring on the next line throws.
        derniereL = Regulier.AconjuguerG1.Substring(Len(Regulier.AconjuguerG1) - 1, 1)
        derniereL2 = Regulier.AconjuguerG1.Substring(Len(Regulier.AconjuguerG1) - 2, 2)

        participe2.Text = Regulier.AconjuguerG1 + "ed"
        participe1.Text = Regulier.AconjuguerG1 + "ing"

        ' Defaults: "s", "ed" and "ing". They are reset here so that a previous verb's values do
        ' not carry over.
        plus = 1
        plus1 = 2
        plus2 = 3


        'traitement règle en E 
        If derniereL = "e" Then
            ' Silent e: "like" gives "liked", with only the "d" coloured (plus1 = 1), and
            ' "liking", with "ing" coloured (plus2 = 3).
            plus1 = 1
            plus2 = 3
            radical = Regulier.AconjuguerG1.Substring(0, Len(Regulier.AconjuguerG1) - 1)
            participe2.Text = Regulier.AconjuguerG1 + "d"
            ' règles pour les verbres en ee ie
            If derniereL2 = "ee" Or derniereL2 = "oe" Or derniereL2 = "ye" Then
                ' "agree", "canoe" and "dye" keep their e: "agreeing", "canoeing", "dyeing".
                participe1.Text = Regulier.AconjuguerG1 + "ing"
            Else
                participe1.Text = radical + "ing"
            End If
            If derniereL2 = "ie" Then
                ' "die" gives radical "d" and then "dying", so plus2 = 4 to colour "ying".
                radical = radical.Substring(0, Len(radical) - 1)
                participe1.Text = radical + "ying"
                plus2 = 4
            End If
        End If

        'traitement règle en Y 
        If derniereL = "y" And derniereL2 <> "ay" And derniereL2 <> "oy" And derniereL2 <> "ey" Then
            ' "study" gives "studied" (plus1 = 3, "ied") and "studying" (plus2 = 3). plus = 3 for
            ' "studies".
            radical = Regulier.AconjuguerG1.Substring(0, Len(Regulier.AconjuguerG1) - 1)
            participe2.Text = radical + "ied"
            participe1.Text = Regulier.AconjuguerG1 + "ing"
            plus1 = 3
            plus2 = 3
            plus = 3

        End If


        ' traitement du double
        If derniereL = "*" Then
            ' A trailing "*" marks the last consonant to double. It is removed from
            ' Regulier.AconjuguerG1 itself so the present and the infinitive show no marker.
            ' "stop*" gives "stop", then "stopped" (plus1 = 3, "ped") and "stopping" (plus2 = 4,
            ' "ping"). derniereL2 is reused to hold the doubled letter.
            Regulier.AconjuguerG1 = Regulier.AconjuguerG1.Substring(0, Len(Regulier.AconjuguerG1) - 1)
            derniereL2 = Regulier.AconjuguerG1.Substring(Len(Regulier.AconjuguerG1) - 1, 1)
            participe2.Text = Regulier.AconjuguerG1 + derniereL2 + "ed"
            participe1.Text = Regulier.AconjuguerG1 + derniereL2 + "ing"
            infinitif.Text = Regulier.AconjuguerG1
            plus1 = 3
            plus2 = 4
        End If

        traduction.Text = Regulier.LaTraduction

    End Sub

    Private Sub BtnConditionnel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConditionnel.Click

        ' The conditional view gets the forms and the ending lengths so it can colour the same
        ' way. plus1 and plus2 are passed as text.
        With ConditionnelReguliers
            .infinitif.Text = infinitif.Text
            .participe1.Text = participe1.Text
            .participe2.Text = participe2.Text
            .traduction.Text = traduction.Text
            .monPlus1.Text = plus1
            .monPlus2.Text = plus2
        End With

        ConditionnelReguliers.Show()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ConditionnelReguliers.Close()
        Me.Close()
        If Regulier.verbe_modal = True Then
            ListeVerbesModaux.Show()
        Else
            ListeVerbesReguliers.Show()
        End If


    End Sub

    Private Sub pluperfect_Click(sender As Object, e As EventArgs) Handles pluperfect.Click
        Dim indice As Integer
        Dim i As Integer
        Dim longAux As Integer
        Dim pr As String
        Dim aux() As String = {"had ", "had ", "had ", "had ", "had ", "had "}

        pr = ""
        For i = 0 To 5
            pr = pr + pronom(i) + aux(i) + participe2.Text + vbCrLf
        Next
        Conjugaison.Text = pr


        indice = 1
        For i = 1 To 6
            indice = InStr(indice + 1, Conjugaison.Text, aux(i - 1), vbBinaryCompare)
            longAux = aux(i - 1).Length
            Conjugaison.Select(indice - 1, longAux)
            Conjugaison.SelectionColor = Color.Blue
        Next


        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (plus1 + 1), plus1)
            Conjugaison.SelectionColor = Color.Blue
        Loop
    End Sub

    Private Sub PluperfectContinu_Click(sender As Object, e As EventArgs) Handles PluperfectContinu.Click
        Dim indice As Integer
        Dim i As Integer
        Dim longAux As Integer
        Dim pr As String

        Dim aux() As String = {"had ", "had ", "had ", "had ", "had ", "had "}
        pr = ""

        For i = 0 To 5
            pr = pr + pronom(i) + aux(i) + "been " + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = pr


        indice = 1
        For i = 1 To 6
            indice = InStr(indice + 1, Conjugaison.Text, aux(i - 1), vbBinaryCompare)
            longAux = aux(i - 1).Length
            Conjugaison.Select(indice - 1, longAux)
            Conjugaison.SelectionColor = Color.Blue
        Next

        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (plus2 + 1), plus2)
            Conjugaison.SelectionColor = Color.Blue
        Loop
    End Sub

    Private Sub futur_Click(sender As Object, e As EventArgs) Handles futur.Click

        '---------------------------------------------------------- Futur
        Dim indice As Integer
        Dim i As Integer
        Dim longAux As Integer
        Dim pr As String
        Dim aux() As String = {"will ", "will ", "will ", "will ", "will ", "will "}

        pr = ""
        For i = 0 To 5
            pr = pr + pronom(i) + aux(i) + infinitif.Text + vbCrLf
        Next
        Conjugaison.Text = pr


        ' The futur puts the bare infinitive after "will", so only the auxiliary is coloured.
        indice = 1
        For i = 1 To 6
            indice = InStr(indice + 1, Conjugaison.Text, aux(i - 1), vbBinaryCompare)
            longAux = aux(i - 1).Length
            Conjugaison.Select(indice - 1, longAux)
            Conjugaison.SelectionColor = Color.Blue
        Next

    End Sub

    Private Sub FuturContinu_Click(sender As Object, e As EventArgs) Handles FuturContinu.Click
        Dim indice As Integer
        Dim i As Integer
        Dim longAux As Integer
        Dim pr As String

        Dim aux() As String = {"will ", "will ", "will ", "will ", "will ", "will "}
        pr = ""

        For i = 0 To 5
            pr = pr + pronom(i) + aux(i) + "be " + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = pr


        indice = 1
        For i = 1 To 6
            indice = InStr(indice + 1, Conjugaison.Text, aux(i - 1), vbBinaryCompare)
            longAux = aux(i - 1).Length
            Conjugaison.Select(indice - 1, longAux)
            Conjugaison.SelectionColor = Color.Blue
        Next

        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (plus2 + 1), plus2)
            Conjugaison.SelectionColor = Color.Blue
        Loop
    End Sub

    Private Sub futurAnterieur_Click(sender As Object, e As EventArgs) Handles futurAnterieur.Click
        Dim indice As Integer
        Dim i As Integer
        Dim longAux As Integer
        Dim pr As String
        Dim aux() As String = {"will ", "will ", "will ", "will ", "will ", "will "}

        pr = ""
        For i = 0 To 5
            pr = pr + pronom(i) + aux(i) + "have " + participe2.Text + vbCrLf
        Next
        Conjugaison.Text = pr


        indice = 1
        For i = 1 To 6
            indice = InStr(indice + 1, Conjugaison.Text, aux(i - 1), vbBinaryCompare)
            longAux = aux(i - 1).Length
            Conjugaison.Select(indice - 1, longAux)
            Conjugaison.SelectionColor = Color.Blue
        Next


        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (plus1 + 1), plus1)
            Conjugaison.SelectionColor = Color.Blue
        Loop
    End Sub

    Private Sub FuturAnterieurContinu_Click(sender As Object, e As EventArgs) Handles FuturAnterieurContinu.Click
        Dim indice As Integer
        Dim i As Integer
        Dim longAux As Integer
        Dim pr As String

        Dim aux() As String = {"will ", "will ", "will ", "will ", "will ", "will "}
        pr = ""

        For i = 0 To 5
            pr = pr + pronom(i) + aux(i) + "have been " + participe1.Text + vbCrLf
        Next
        Conjugaison.Text = pr


        indice = 1
        For i = 1 To 6
            indice = InStr(indice + 1, Conjugaison.Text, aux(i - 1), vbBinaryCompare)
            longAux = aux(i - 1).Length
            Conjugaison.Select(indice - 1, longAux)
            Conjugaison.SelectionColor = Color.Blue
        Next


        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (plus2 + 1), plus2)
            Conjugaison.SelectionColor = Color.Blue
        Loop
    End Sub

    Private Sub VerbeRegulier_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ConditionnelReguliers.Close()
        ' Every close path ends here, including the title-bar button. It closes the conditional
        ' view and shows the list the verb came from, modal or regular.
        If Regulier.verbe_modal = True Then
            ListeVerbesModaux.Show()
        Else
            ListeVerbesReguliers.Show()
        End If

    End Sub
End Class
