''' <summary>
''' Each tense button rebuilds Conjugaison from scratch, then colours parts of it by searching the
''' text it has just written.
''' </summary>
Public Class VerbeHave
    Dim preteritS As String
    Dim radical As String
    Dim plus As Integer
    ''' <summary>
    ''' The dots and spaces are part of each pronoun, and the highlight searches start inside them.
    ''' None of these strings may contain an auxiliary that is searched for.
    ''' </summary>
    Dim pronom() As String = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}
    ''' <summary>
    ''' Me.Close raises FormClosing, which repeats these calls. ConditionnelHave and Conjugaisons
    ''' are used through their VB default form instances.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ConditionnelHave.Close()

        Me.Close()
        Conjugaisons.Show()
    End Sub

    ''' <summary>
    ''' Only the verb form is coloured, in red. The padding spaces in "has   " are part of the match
    ''' and are coloured with it.
    ''' </summary>
    Private Sub present_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles present.Click
        Dim prSS() As String = {"have ", "have ", "has   ", "have ", "have ", "have "}
        Dim verbeSS As String
        Dim i As Integer
        verbeSS = ""
        For i = 0 To 5
            verbeSS = verbeSS & pronom(i) & prSS(i) & vbCrLf
        Next i
        Conjugaison.Text = verbeSS
        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            ' Each search resumes one past the previous hit, so the six hits land on the six lines
            ' in order. This holds only while nothing earlier on a line contains the searched
            ' string. Select takes a 0-based start, hence bout - 1 below.
            bout = InStr(bout + 1, Conjugaison.Text, prSS(i))
            lonv = prSS(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Red
        Next
    End Sub


    Private Sub PresentContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentContinu.Click
        Dim prS() As String = {"am ", "are ", "is    ", "are ", "are ", "are "}
        Dim verbeS As String
        Dim i As Integer
        verbeS = ""
        For i = 0 To 5
            verbeS = verbeS & pronom(i) & prS(i) & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeS
        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, prS(i))
            lonv = prS(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next
        ' A second pass colours the end of each line by walking the line feeds. InStr returns 0
        ' after the sixth one, which ends the loop.
        bout = 1
        Do While bout <> 0
            bout = InStr(bout + 1, Conjugaison.Text, Chr(10))
            If bout = 0 Then Exit Do
            ' RichTextBox keeps only the Chr(10) of each vbCrLf, so the 3 + plus characters just
            ' before it are the end of the participle; with plus = 0 and "having" that is "ing".
            ' Select is 0-based and InStr 1-based, hence 4 + plus back from the line feed.
            Conjugaison.Select(bout - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    Private Sub preterit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preterit.Click
        Dim verbeIG As String
        Dim i As Integer
        verbeIG = ""
        For i = 0 To 5
            verbeIG = verbeIG & pronom(i) & preteritS & vbCrLf
        Next i
        Conjugaison.Text = verbeIG
        ' After the loop i is 6, so the first search starts at position 7, still inside the dots
        ' of "I................ ".
        Dim bout As Integer = i
        Dim lonv As Integer
        ' preteritS stays Nothing until Activated has run. Every line uses the same string, so its
        ' length is taken once.
        lonv = preteritS.Length
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, preteritS)
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Red
        Next

    End Sub


    Private Sub PreteritContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreteritContinu.Click
        Dim preterC() As String = {"was  ", "were ", "was  ", "were ", "were ", "were "}
        Dim verbeC As String
        Dim i As Integer
        verbeC = ""
        For i = 0 To 5
            verbeC = verbeC & pronom(i) & preterC(i) & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeC

        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, preterC(i))
            lonv = preterC(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next
        bout = 1
        Do While bout <> 0
            bout = InStr(bout + 1, Conjugaison.Text, Chr(10))
            If bout = 0 Then Exit Do
            Conjugaison.Select(bout - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    Private Sub presentPerfect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presentPerfect.Click
        Dim phC() As String = {"have ", "have ", "has   ", "have ", "have ", "have "}
        Dim verbeC As String
        Dim i As Integer
        verbeC = ""
        For i = 0 To 5
            verbeC = verbeC & pronom(i) & phC(i) & participe2.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeC
        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, phC(i))
            lonv = phC(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next
        ' The search restarts at the top because the participle follows the auxiliary on each
        ' line. "had" occurs once per line here.
        bout = 1
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, participe2.Text)
            lonv = participe2.Text.Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Purple
        Next
    End Sub


    Private Sub PresentPerfectContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentPerfectContinu.Click
        Dim phCS() As String = {"have ", "have ", "has   ", "have ", "have ", "have "}
        Dim verbeCS As String
        Dim i As Integer
        verbeCS = ""
        For i = 0 To 5
            verbeCS = verbeCS & pronom(i) & phCS(i) & "been " & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeCS
        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, phCS(i))
            lonv = phCS(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next
        bout = 1
        Do While bout <> 0
            bout = InStr(bout + 1, Conjugaison.Text, Chr(10))
            If bout = 0 Then Exit Do
            Conjugaison.Select(bout - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    ''' <summary>
    ''' Activated fires each time the window regains focus, not only once, so these values are reset
    ''' every time and replace the designer placeholders. The click handlers depend on them being
    ''' set here first.
    ''' </summary>
    Private Sub VerbeHave_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        infinitif.Text = "have"
        preteritS = "had"
        plus = 0
        participe2.Text = "had"
        participe1.Text = "having"
        traduction.Text = "avoir"
    End Sub

    Private Sub BtnConditionnel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConditionnel.Click
        ConditionnelHave.Show()
    End Sub


    Private Sub pluperfect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pluperfect.Click
        Dim prb() As String = {"had ", "had ", "had ", "had ", "had ", "had "}
        Dim verbeb As String
        Dim i As Integer
        verbeb = ""
        For i = 0 To 5
            verbeb = verbeb & pronom(i) & prb(i) & participe2.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeb
        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, prb(i))
            lonv = prb(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next

        bout = 1

        Do While bout <> 0
            bout = InStr(bout + 1, Conjugaison.Text, Chr(10))
            If bout = 0 Then Exit Do
            ' These fixed offsets ignore plus. The last three letters of each line are the
            ' participle "had", which turns purple.
            Conjugaison.Select(bout - 4, 3)
            Conjugaison.SelectionColor = Color.Purple
        Loop
    End Sub


    Private Sub PluperfectContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PluperfectContinu.Click
        Dim prbP() As String = {"had ", "had ", "had ", "had ", "had ", "had "}
        Dim verbeP As String
        Dim i As Integer
        verbeP = ""
        For i = 0 To 5
            verbeP = verbeP & pronom(i) & prbP(i) & "been " & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeP
        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, prbP(i))
            lonv = prbP(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next
        bout = 1
        Do While bout <> 0
            bout = InStr(bout + 1, Conjugaison.Text, Chr(10))
            If bout = 0 Then Exit Do
            Conjugaison.Select(bout - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    Private Sub futur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles futur.Click
        Dim prg() As String = {"will ", "will ", "will ", "will ", "will ", "will "}
        Dim verbeb As String
        Dim i As Integer
        verbeb = ""
        For i = 0 To 5
            verbeb = verbeb & pronom(i) & prg(i) & infinitif.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeb
        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, prg(i))
            lonv = prg(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next
    End Sub

    Private Sub FuturContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuturContinu.Click
        Dim prgS() As String = {"will ", "will ", "will ", "will ", "will ", "will "}
        Dim verbeSF As String
        Dim i As Integer
        verbeSF = ""
        For i = 0 To 5
            verbeSF = verbeSF & pronom(i) & prgS(i) & "be " & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeSF
        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, prgS(i))
            lonv = prgS(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next
        bout = 1
        Do While bout <> 0
            bout = InStr(bout + 1, Conjugaison.Text, Chr(10))
            If bout = 0 Then Exit Do
            Conjugaison.Select(bout - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub


    Private Sub futurAnterieur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles futurAnterieur.Click
        Dim prgSA() As String = {"will ", "will ", "will ", "will ", "will ", "will "}
        Dim verbeBH As String
        Dim i As Integer
        verbeBH = ""
        For i = 0 To 5
            verbeBH = verbeBH & pronom(i) & prgSA(i) & "have " & participe2.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeBH
        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, prgSA(i))
            lonv = prgSA(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next
        bout = 1
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, participe2.Text)
            lonv = participe2.Text.Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next
    End Sub

    Private Sub FuturAnterieurContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuturAnterieurContinu.Click
        Dim prgCA() As String = {"will ", "will ", "will ", "will ", "will ", "will "}
        Dim verbeBC As String
        Dim i As Integer
        verbeBC = ""
        For i = 0 To 5
            verbeBC = verbeBC & pronom(i) & prgCA(i) & "have been " & participe1.Text & vbCrLf
        Next i
        Conjugaison.Text = verbeBC
        Dim bout As Integer = 1
        Dim lonv As Integer
        For i = 0 To 5
            bout = InStr(bout + 1, Conjugaison.Text, prgCA(i))
            lonv = prgCA(i).Length
            Conjugaison.Select(bout - 1, lonv)
            Conjugaison.SelectionColor = Color.Blue
        Next
        bout = 1
        Do While bout <> 0
            bout = InStr(bout + 1, Conjugaison.Text, Chr(10))
            If bout = 0 Then Exit Do
            Conjugaison.Select(bout - (4 + plus), 3 + plus)
            Conjugaison.SelectionColor = Color.Blue
        Loop

    End Sub

    ''' <summary>
    ''' This runs on every close, including the title-bar button, so the conditional view is closed
    ''' and the menu shown again whichever way the window is left.
    ''' </summary>
    Private Sub VerbeHave_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ConditionnelHave.Close()
        Conjugaisons.Show()
    End Sub
End Class
