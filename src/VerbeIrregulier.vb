' Shows the conjugation of one irregular English verb, one tense per button, in the Conjugaison
' box with key parts coloured. On load, the form reads the verb from Aconjuguer and takes its
' preterite and past participle from the verb's mesVerbes entry. It also derives the -ing form and
' the ending fields that the click handlers read. Each handler writes all six lines first and
' colours them afterwards, because colouring works by searching the written text and selecting
' ranges in it. Closing the form, by button or otherwise, also closes the conditional form and
' shows the previous screen again.
Option Explicit On


''' <summary>
''' Load must run before any tense button is used, because every handler reads preteritS, plus and
''' the labels that Load fills.
''' </summary>
Public Class VerbeIrregulier
    ''' <summary>
    ''' Preterite form: element 0 of the verb's mesVerbes entry, written unchanged on all six lines.
    ''' </summary>
    Private preteritS As String
    ''' <summary>
    ''' Infinitive without its final e; it is set only when the verb ends in e and is used only
    ''' inside Load to build participe1.
    ''' </summary>
    Private radical As String
    ''' <summary>
    ''' Last letter of the infinitive, read after any trailing * has been removed; it drives the -s
    ''' and -ing spelling rules.
    ''' </summary>
    Private derniereL As String
    ''' <summary>
    ''' Last two letters of the infinitive, for example "ch" for "catch", used by the spelling rules
    ''' in Load and present_Click.
    ''' </summary>
    Private derniereL2 As String
    ''' <summary>
    ''' Extra letters coloured before "ing" in the continuous tenses. It is 1 when the -ing form
    ''' doubles a letter or turns ie into y, and 0 otherwise.
    ''' </summary>
    Private plus As Integer
    ''' <summary>
    ''' Pronoun prefixes, padded with dots and ending in a space so the verb forms start near the
    ''' same column. Index 2 is the third person singular, which present_Click treats specially.
    ''' </summary>
    Private pronom() As String = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}

    ''' <summary>
    ''' Builds the simple present from the infinitive and the ajout endings, then colours only the
    ''' third-person ending.
    ''' </summary>
    Private Sub present_Click(sender As Object, e As System.EventArgs) Handles present.Click
        Dim ajout() As String
        Dim i As Integer
        Dim indice As Integer
        Dim verbeEntier As String
        ' How many letters of the third person's ending get coloured: "s", "es" or "ies".
        Dim plusPresent As Integer = 1
        ' Index 6, "es", is used only for the third person of verbs ending in "o", "ch" or "sh".
        ajout = {"", "", "s", "", "", "", "es"}
        verbeEntier = ""
        For i = 0 To 5
            ' Example: "watch" has derniereL2 "ch", so the third line reads "he, she, it. watches"
            ' and plusPresent becomes 2.
            If i = 2 And (derniereL = "o" Or derniereL2 = "ch" Or derniereL2 = "sh") Then ' he, she, it
                verbeEntier = verbeEntier & pronom(i) & infinitif.Text & ajout(6) & vbCrLf
                plusPresent = 2
            ElseIf i = 2 And derniereL = "y" And derniereL2 <> "ay" And derniereL2 <> "oy" And derniereL2 <> "ey" And derniereL2 <> "uy" Then
                ' Consonant + y: "fly" gives "flies".
                verbeEntier = verbeEntier & pronom(i) & Aconjuguer.Substring(0, Len(Aconjuguer) - 1) & "ies" & vbCrLf
                plusPresent = 3
            Else
                ' Every other line uses ajout(i), which is empty except for the "s" at index 2.
                verbeEntier = verbeEntier & pronom(i) & infinitif.Text & ajout(i) & vbCrLf
            End If
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        i = 1
        ' Starting at 1 and searching from indice + 1 steps through each LF exactly once. The loop
        ' ends when InStr returns 0 after the sixth line, and i counts the line endings found so
        ' far.
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit While
            ' Only the third line, "he, she, it", gets its ending coloured: one letter for "s",
            ' two for "es", three for "ies". With the LF at position 40, the "s" is at index 38,
            ' which is indice - 2.
            If i = 3 Then
                Conjugaison.Select(indice - (plusPresent + 1), plusPresent)
                Conjugaison.SelectionColor = Color.Red
            End If
            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Writes the preterite after each pronoun and colours each occurrence of it red.
    ''' </summary>
    Private Sub preterit_Click(sender As Object, e As System.EventArgs) Handles preterit.Click
        Dim Longueur As Integer
        Dim i, j As Integer
        Dim verbeEntier As String
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & preteritS & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        Longueur = preteritS.Length
        For j = 0 To 5
            ' Each search starts one past the previous match, so the six searches find the
            ' preterite on the six lines in turn. i - 1 turns InStr's 1-based position into the
            ' 0-based start that Select expects.
            i = InStr(i + 1, Conjugaison.Text, preteritS, vbBinaryCompare)
            Conjugaison.Select(i - 1, Longueur)
            Conjugaison.SelectionColor = Color.Red
        Next
    End Sub

    ''' <summary>
    ''' Present continuous: am, are or is plus participe1, with the auxiliary and the -ing ending
    ''' coloured blue.
    ''' </summary>
    Private Sub PresentContinu_Click(sender As Object, e As System.EventArgs) Handles PresentContinu.Click
        Dim aux(5) As String
        Dim i As Integer
        Dim longueur, indice As Integer
        Dim verbeEntier As String
        ' The search strings include the trailing padding, so the blue span covers those spaces as
        ' well as the auxiliary.
        aux = {"am ", "are ", "is    ", "are ", "are ", "are "}
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & aux(i) & participe1.Text & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        ' Searching from just past the previous match finds aux(i) on line i + 1, because no
        ' pronoun contains any of these strings.
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, aux(i), vbBinaryCompare)
            longueur = aux(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit While
            ' indice is the 1-based position of the LF, so indice - (4 + plus) is the first letter
            ' of "ing", or of the doubled letter (the y of "lying") when plus is 1. With "sitting"
            ' and indice = 50, this gives Select(45, 4), which colours "ting".
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    ''' <summary>
    ''' Past continuous: was or were plus participe1, coloured with the same steps as
    ''' PresentContinu_Click.
    ''' </summary>
    Private Sub PreteritContinu_Click(sender As Object, e As System.EventArgs) Handles PreteritContinu.Click
        Dim aux(5) As String
        Dim i As Integer
        Dim longueur, indice As Integer
        Dim verbeEntier As String
        aux = {"was  ", "were ", "was  ", "were ", "were ", "were "}
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & aux(i) & participe1.Text & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, aux(i), vbBinaryCompare)
            longueur = aux(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit While
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    ''' <summary>
    ''' Present perfect: have or has plus the past participle from mesVerbes. The auxiliary is
    ''' coloured blue and the participle purple.
    ''' </summary>
    Private Sub presentPerfect_Click(sender As Object, e As System.EventArgs) Handles presentPerfect.Click
        Dim aux(5) As String
        Dim i As Integer
        Dim longueur, indice As Integer
        Dim verbeEntier As String
        aux = {"have ", "have ", "has   ", "have ", "have ", "have "}
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & aux(i) & participe2.Text & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, aux(i), vbBinaryCompare)
            longueur = aux(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        ' The participle search restarts near the top and advances one match at a time, so each
        ' match is expected on the next line.
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, participe2.Text, vbBinaryCompare)
            longueur = participe2.Text.Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Purple
        Next

    End Sub

    ''' <summary>
    ''' Present perfect continuous: have or has, then "been", then participe1.
    ''' </summary>
    Private Sub PresentPerfectContinu_Click(sender As Object, e As System.EventArgs) Handles PresentPerfectContinu.Click
        Dim aux(5) As String
        Dim i As Integer
        Dim longueur, indice As Integer
        Dim verbeEntier As String
        aux = {"have ", "have ", "has   ", "have ", "have ", "have "}
        verbeEntier = ""
        For i = 0 To 5
            ' "been" is not coloured; only aux(i) and the final letters of each line are selected.
            verbeEntier = verbeEntier & pronom(i) & aux(i) & "been " & participe1.Text & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, aux(i), vbBinaryCompare)
            longueur = aux(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit While
            ' This colours the same ending width as in PresentContinu_Click and depends on plus
            ' from VerbeIrregulier_Load.
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    ''' <summary>
    ''' This runs once per verb, when the form is loaded: every path closes the form before another
    ''' verb is chosen. It hides the verb list and fills the labels from Aconjuguer, mesVerbes and
    ''' LaTraduction.
    ''' </summary>
    Private Sub VerbeIrregulier_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ListeVerbesIrreguliers.Hide()
        ' mesVerbes is looked up with Aconjuguer before any trailing * is stripped, so the key
        ' keeps the *. Element 1 of the entry is used as the past participle and element 0 as the
        ' preterite.
        participe2.Text = mesVerbes(Aconjuguer)(1)
        preteritS = mesVerbes(Aconjuguer)(0)
        derniereL = Aconjuguer.Substring(Len(Aconjuguer) - 1, 1)
        ' The * is removed and the last letter is read again, so every later rule sees the bare
        ' infinitive.
        If derniereL = "*" Then ' choisir le verbe auxiliaire
            Aconjuguer = Aconjuguer.Substring(0, Len(Aconjuguer) - 1)
            derniereL = Aconjuguer.Substring(Len(Aconjuguer) - 1, 1)
        End If
        infinitif.Text = Aconjuguer
        ' The infinitive needs at least two characters here; with fewer, Substring throws.
        derniereL2 = Aconjuguer.Substring(Len(Aconjuguer) - 2, 2)
        plus = 0
        ' "see" and "shoe" keep their e: "seeing", "shoeing".
        If derniereL = "e" And derniereL2 <> "ee" And derniereL2 <> "oe" Then
            radical = Aconjuguer.Substring(0, Len(Aconjuguer) - 1)
            participe1.Text = radical & "ing"
            ' Example: "die" gives the radical "di"; dropping its last letter and adding "ying"
            ' gives "dying".
            If derniereL2 = "ie" Then
                ' "lie" gives "lying", coloured over four letters like a doubled one.
                participe1.Text = radical.Substring(0, Len(radical) - 1) & "ying"
                plus = 1
            End If
        Else
            ' These endings double the last letter, e.g. get gives getting, but not after an e:
            ' meet gives meeting. Setting plus to 1 widens the coloured ending in the continuous
            ' tenses from "ing" to four letters.
            If (derniereL2 = "et" Or derniereL2 = "in" Or derniereL2 = "ut" Or derniereL2 = "id" Or derniereL2 = "it" Or derniereL2 = "un" Or derniereL2 = "im" Or derniereL2 = "ig" Or derniereL2 = "ed") AndAlso Aconjuguer.Substring(Len(Aconjuguer) - 3, 1) <> "e" Then
                participe1.Text = infinitif.Text & derniereL & "ing"
                plus = 1
            Else
                ' Every other verb just adds "ing": "go" gives "going", and plus stays 0.
                participe1.Text = infinitif.Text & "ing"
            End If
        End If
        traduction.Text = LaTraduction
    End Sub

    ''' <summary>
    ''' Me.Close raises FormClosing, which closes the conditional form and shows the previous
    ''' screen. The lines after it then choose the screen to show again using the same
    ''' verbe_auxiliaire test.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        Conditionnelirreguliers.Close()
        Me.Close()
        If verbe_auxiliaire Then
            Conjugaisons.Show()
        Else
            ListeVerbesIrreguliers.Show()
        End If
    End Sub

    ''' <summary>
    ''' Past perfect: had plus the past participle, coloured as in presentPerfect_Click.
    ''' </summary>
    Private Sub pluperfect_Click(sender As Object, e As System.EventArgs) Handles pluperfect.Click
        Dim aux(5) As String
        Dim i As Integer
        Dim longueur, indice As Integer
        Dim verbeEntier As String
        aux = {"had ", "had ", "had ", "had ", "had ", "had "}
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & aux(i) & participe2.Text & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, aux(i), vbBinaryCompare)
            longueur = aux(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, participe2.Text, vbBinaryCompare)
            longueur = participe2.Text.Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Purple
        Next
    End Sub

    ''' <summary>
    ''' Past perfect continuous: "had been" plus participe1, coloured like the other continuous
    ''' tenses.
    ''' </summary>
    Private Sub PluperfectContinu_Click(sender As Object, e As System.EventArgs) Handles PluperfectContinu.Click
        Dim aux(5) As String
        Dim i As Integer
        Dim longueur, indice As Integer
        Dim verbeEntier As String
        aux = {"had ", "had ", "had ", "had ", "had ", "had "}
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & aux(i) & "been " & participe1.Text & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, aux(i), vbBinaryCompare)
            longueur = aux(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit While
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    ''' <summary>
    ''' Future: will plus the bare infinitive. Only the auxiliary is coloured, so there is no search
    ''' for line endings.
    ''' </summary>
    Private Sub futur_Click(sender As Object, e As System.EventArgs) Handles futur.Click
        Dim aux(5) As String
        Dim i As Integer
        Dim longueur, indice As Integer
        Dim verbeEntier As String
        aux = {"will ", "will ", "will ", "will ", "will ", "will "}
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & aux(i) & infinitif.Text & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, aux(i), vbBinaryCompare)
            longueur = aux(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
    End Sub

    ''' <summary>
    ''' Future continuous: "will be" plus participe1.
    ''' </summary>
    Private Sub FuturContinu_Click(sender As Object, e As System.EventArgs) Handles FuturContinu.Click
        Dim aux(5) As String
        Dim i As Integer
        Dim longueur, indice As Integer
        Dim verbeEntier As String
        aux = {"will ", "will ", "will ", "will ", "will ", "will "}
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & aux(i) & "be " & participe1.Text & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, aux(i), vbBinaryCompare)
            longueur = aux(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit While
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        End While

    End Sub

    ''' <summary>
    ''' Future perfect: "will have" plus the past participle, with both the auxiliary and the
    ''' participle coloured blue.
    ''' </summary>
    Private Sub futurAnterieur_Click(sender As Object, e As System.EventArgs) Handles futurAnterieur.Click
        Dim aux(5) As String
        Dim i As Integer
        Dim longueur, indice As Integer
        Dim verbeEntier As String
        aux = {"will ", "will ", "will ", "will ", "will ", "will "}
        verbeEntier = ""
        For i = 0 To 5
            ' "have" is not coloured; only "will " and the participle are selected.
            verbeEntier = verbeEntier & pronom(i) & aux(i) & "have " & participe2.Text & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, aux(i), vbBinaryCompare)
            longueur = aux(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, participe2.Text, vbBinaryCompare)
            longueur = participe2.Text.Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next


    End Sub

    ''' <summary>
    ''' Future perfect continuous: "will have been" plus participe1. The ending arithmetic is
    ''' unchanged, because only the text before participe1 grows and the offsets are counted back
    ''' from each LF.
    ''' </summary>
    Private Sub FuturAnterieurContinu_Click(sender As Object, e As System.EventArgs) Handles FuturAnterieurContinu.Click
        Dim aux(5) As String
        Dim i As Integer
        Dim longueur, indice As Integer
        Dim verbeEntier As String
        aux = {"will ", "will ", "will ", "will ", "will ", "will "}
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & aux(i) & "have been " & participe1.Text & vbCrLf
        Next
        Conjugaison.Text = verbeEntier
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, aux(i), vbBinaryCompare)
            longueur = aux(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf, vbBinaryCompare)
            If indice = 0 Then Exit While
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    ''' <summary>
    ''' Copies the derived forms into the conditional form so it does not need to compute them
    ''' again. monPlus carries plus as text, converted implicitly from Integer.
    ''' </summary>
    Private Sub BtnConditionnel_Click(sender As Object, e As System.EventArgs) Handles BtnConditionnel.Click
        Conditionnelirreguliers.infinitif.Text = infinitif.Text
        Conditionnelirreguliers.participe1.Text = participe1.Text
        Conditionnelirreguliers.participe2.Text = participe2.Text
        Conditionnelirreguliers.traduction.Text = traduction.Text
        Conditionnelirreguliers.monPlus.Text = plus
        Conditionnelirreguliers.Show()
    End Sub

    ''' <summary>
    ''' Runs for every close, including the Me.Close in Button1_Click. The conditional form closes
    ''' with this one, and the previous screen is shown again: Conjugaisons or the verb list,
    ''' depending on verbe_auxiliaire.
    ''' </summary>
    Private Sub VerbeIrregulier_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Conditionnelirreguliers.Close()
        If verbe_auxiliaire Then
            Conjugaisons.Show()
        Else
            ListeVerbesIrreguliers.Show()
        End If
    End Sub



End Class
