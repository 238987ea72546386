''' <summary>
''' Shows the English verb "have" conjugated in a rich text box, one tense per button, with
''' auxiliaries and verb endings coloured. The Activated handler loads the verb's forms into labels
''' and fields, and every tense handler reads them from there, so it must run before any tense
''' button is used. Each tense handler builds six lines from the shared pronoun array and a
''' six-entry auxiliary array, replaces the box text, then colours it by searching that text with
''' InStr and selecting each hit. Closing the form shows the Conjugaisons form again and closes the
''' conditional form.
''' </summary>
Public Class VerbeHave
    ''' <summary>
    ''' Past form used by the preterit handler. It is set in Activated and its Length is read there,
    ''' so it must be set before that button is clicked.
    ''' </summary>
    Dim preteritS As String
    Dim radical As String
    ''' <summary>
    ''' Number of extra characters, beyond three, coloured at the end of each continuous line. It is
    ''' 0 for "have", so only the "ing" of "having" is selected.
    ''' </summary>
    Dim plus As Integer
    ''' <summary>
    ''' Pronouns for the six persons, each padded with dots and ending in a space so the next word
    ''' follows directly. Index i pairs with auxiliaire(i) in every handler, so those arrays must
    ''' keep six entries in the same person order.
    ''' </summary>
    Dim pronom() As String = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}
    ''' <summary>
    ''' Closes the conditional form and this one, then shows Conjugaisons. Me.Close also raises
    ''' FormClosing, which makes the same two calls again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ConditionnelHave.Close()

        Me.Close()
        Conjugaisons.Show()
    End Sub

    Private Sub present_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles present.Click
        ' The third person singular "has" carries extra spaces, so its search string and coloured
        ' span are longer than "have ".
        Dim auxiliaire() As String = {"have ", "have ", "has   ", "have ", "have ", "have "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        ' Starting at 1 means the first search begins at position 2. If a hit is at 1-based
        ' position p, Select(p - 1, 5) covers exactly "have ".
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            ' Each search resumes one past the previous hit, so the six hits land on the six lines
            ' in order. This holds only while nothing earlier on a line contains the searched
            ' string. Select takes a 0-based start, hence indice - 1 below.
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Red
        Next
    End Sub


    Private Sub PresentContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentContinu.Click
        ' The auxiliaries differ by person here, so each line is searched with its own string. "is
        ' " is padded in the same way as "has   ".
        Dim auxiliaire() As String = {"am ", "are ", "is    ", "are ", "are ", "are "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            ' Each line ends with the participle from participe1 and then a line break. The ending
            ' colouring below relies on the participle being the last text before that break.
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        ' Restarting at 1 scans for line feeds from position 2. Every line ends with one, so the
        ' loop colours six endings and stops when InStr returns 0 after the last.
        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit Do
            ' RichTextBox keeps only the vbLf of each vbCrLf, so the 3 + plus characters just
            ' before it are the end of the participle; with plus = 0 and "having" that is "ing".
            ' Select is 0-based and InStr 1-based, hence 4 + plus back from the line feed.
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    Private Sub preterit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preterit.Click
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            ' There is no auxiliary here: each line is the pronoun followed directly by the
            ' preterit form.
            verbeEntier = verbeEntier & pronom(i) & preteritS & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        ' i is 6 after the For loop above, so the first search starts at position 7, still inside
        ' the first line's pronoun.
        Dim indice As Integer = i
        Dim longueur As Integer
        ' The length is computed once, because the same string is searched on all six lines.
        longueur = preteritS.Length
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, preteritS)
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Red
        Next

    End Sub


    Private Sub PreteritContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreteritContinu.Click
        ' "was  " is padded to the length of "were ", so both coloured spans are five characters.
        Dim auxiliaire() As String = {"was  ", "were ", "was  ", "were ", "were ", "were "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier

        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit Do
            ' Same ending selection as the continuous present: 3 + plus characters ending just
            ' before each line feed.
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    Private Sub presentPerfect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presentPerfect.Click
        Dim auxiliaire() As String = {"have ", "have ", "has   ", "have ", "have ", "have "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & participe2.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        ' A second pass over the same text colours the past participle purple, restarting near the
        ' beginning of the text.
        indice = 1
        For i = 0 To 5
            ' Each search starts one past the previous hit. "have " does not contain "had", so the
            ' six hits are the participles at the ends of the six lines, in order.
            indice = InStr(indice + 1, Conjugaison.Text, participe2.Text)
            longueur = participe2.Text.Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Purple
        Next
    End Sub


    Private Sub PresentPerfectContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentPerfectContinu.Click
        Dim auxiliaire() As String = {"have ", "have ", "has   ", "have ", "have ", "have "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            ' "been " sits between the auxiliary and the participle and is not coloured; only the
            ' auxiliary and the ending are.
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & "been " & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    Private Sub VerbeHave_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, including when focus returns from the conditional form, so
        ' these values are reset each time the form comes to the front.
        infinitif.Text = "have"
        preteritS = "had"
        plus = 0
        participe2.Text = "had"
        participe1.Text = "having"
        traduction.Text = "avoir"
    End Sub

    Private Sub BtnConditionnel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConditionnel.Click
        ' Opens the conditional form alongside this one. It is closed again from Button1_Click and
        ' from FormClosing.
        ConditionnelHave.Show()
    End Sub


    Private Sub pluperfect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pluperfect.Click
        ' All six persons share "had ", so each search finds the next line's auxiliary in turn.
        Dim auxiliaire() As String = {"had ", "had ", "had ", "had ", "had ", "had "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & participe2.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next

        indice = 1

        ' Unlike the continuous tenses, this loop does not use plus and always colours the 3
        ' characters before each line feed. With participe2 set to "had", that is the whole
        ' participle.
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - 4, 3)
            Conjugaison.SelectionColor = Color.Purple
        Loop
    End Sub


    Private Sub PluperfectContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PluperfectContinu.Click
        Dim auxiliaire() As String = {"had ", "had ", "had ", "had ", "had ", "had "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & "been " & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    Private Sub futur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles futur.Click
        Dim auxiliaire() As String = {"will ", "will ", "will ", "will ", "will ", "will "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            ' The future line ends with the infinitive from the label, and only "will " is
            ' coloured.
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & infinitif.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
    End Sub

    Private Sub FuturContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuturContinu.Click
        Dim auxiliaire() As String = {"will ", "will ", "will ", "will ", "will ", "will "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            ' "be " is inserted before the participle. The ending loop below colours the last 3 +
            ' plus characters, as in the other continuous tenses.
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & "be " & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub


    Private Sub futurAnterieur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles futurAnterieur.Click
        Dim auxiliaire() As String = {"will ", "will ", "will ", "will ", "will ", "will "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & "have " & participe2.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        ' Colours the past participle blue here, not purple as in the present perfect. Each search
        ' starts after the previous hit, and "will have " does not contain "had", so each hit is
        ' the participle ending one line.
        indice = 1
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, participe2.Text)
            longueur = participe2.Text.Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
    End Sub

    Private Sub FuturAnterieurContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuturAnterieurContinu.Click
        Dim auxiliaire() As String = {"will ", "will ", "will ", "will ", "will ", "will "}
        Dim verbeEntier As String
        Dim i As Integer
        verbeEntier = ""
        For i = 0 To 5
            ' "have been " comes between "will " and the participle; only "will " and the ending
            ' are coloured.
            verbeEntier = verbeEntier & pronom(i) & auxiliaire(i) & "have been " & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeEntier
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, auxiliaire(i))
            longueur = auxiliaire(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        Do While indice <> 0
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit Do
            Conjugaison.Select(indice - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    Private Sub VerbeHave_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs whenever the form closes, including through Button1_Click. So on every path out of
        ' this form, the conditional form is closed and Conjugaisons is shown.
        ConditionnelHave.Close()
        Conjugaisons.Show()
    End Sub
End Class
