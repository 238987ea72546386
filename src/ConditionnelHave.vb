''' <summary>
''' Fills the rich text box Conjugaison with a six-line conditional conjugation when one of four
''' tense buttons is clicked, then colors parts of it blue. Each handler builds one line per person
''' from a shared pronoun label, "would ", an auxiliary and a verb form. The verb form comes from
''' infinitif, participe1 or participe2. The text is written first and colored afterwards, because
''' the coloring finds its targets by searching that text with InStr.
''' </summary>
Public Class ConditionnelHave

    ''' <summary>
    ''' Six pronoun labels, padded with dots so the verb forms line up; index i matches condi(i) in
    ''' every handler.
    ''' </summary>
    Dim pronom As String() = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}

    Private Sub present_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles present.Click
        Dim conj As String
        Dim condi As String() = {"would ", "would ", "would ", "would ", "would ", "would "}

        conj = ""
        For i = 0 To 5
            conj = conj & pronom(i) & condi(i) & infinitif.Text & vbNewLine
        Next
        ' Assigning Text replaces the previous content and its coloring, so the highlighting below
        ' has to come after this line.
        Conjugaison.Text = conj
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            ' Starting one past the previous match makes each pass find the next line's "would ".
            ' The first search starts at 2, which works because each line begins with a pronoun
            ' label.
            indice = InStr(indice + 1, Conjugaison.Text, condi(i))
            longueur = condi(i).Length
            ' Select takes a 0-based index, hence indice - 1.
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
    End Sub

    Private Sub PresentContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentContinu.Click
        Dim conj As String
        Dim condi As String() = {"would ", "would ", "would ", "would ", "would ", "would "}

        conj = ""
        For i = 0 To 5
            conj = conj & pronom(i) & condi(i) & "be " & participe1.Text & vbNewLine
        Next
        Conjugaison.Text = conj
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, condi(i))
            longueur = condi(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        While indice <> 0
            ' Each line feed ends one person's line, so the loop visits the six lines in turn and
            ' stops when InStr returns 0 after the last one.
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit While
            ' indice is the 1-based position of the line feed, so 3 characters from indice - 4 are
            ' the "ing" ending of participe1 just before it.
            Conjugaison.Select(indice - 4, 3)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    Private Sub preterit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preterit.Click
        Dim conj As String
        Dim condi As String() = {"would ", "would ", "would ", "would ", "would ", "would "}

        conj = ""
        For i = 0 To 5
            conj = conj & pronom(i) & condi(i) & "have " & participe2.Text & vbNewLine
        Next
        Conjugaison.Text = conj
        Dim indice As Integer = 1
        Dim longueur As Integer

        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, condi(i))
            longueur = condi(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next

        indice = 1
        For i = 0 To 5
            ' As in the "would " loop, each search resumes just past the previous hit, so with
            ' participe2 set to "gone" the six passes color "gone" on lines one to six in turn.
            indice = InStr(indice + 1, Conjugaison.Text, participe2.Text)
            longueur = participe2.Text.Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next

    End Sub

    Private Sub PreteritContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreteritContinu.Click
        Dim conj As String
        Dim condi As String() = {"would ", "would ", "would ", "would ", "would ", "would "}

        conj = ""
        For i = 0 To 5
            conj = conj & pronom(i) & condi(i) & "have been " & participe1.Text & vbNewLine
        Next
        Conjugaison.Text = conj
        Dim indice As Integer = 1
        Dim longueur As Integer
        For i = 0 To 5
            indice = InStr(indice + 1, Conjugaison.Text, condi(i))
            longueur = condi(i).Length
            Conjugaison.Select(indice - 1, longueur)
            Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        While indice <> 0
            ' The offset of 4 used below assumes each stored line ends in a single line feed, with
            ' the participle directly before it.
            indice = InStr(indice + 1, Conjugaison.Text, vbLf)
            If indice = 0 Then Exit While
            Conjugaison.Select(indice - 4, 3)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

End Class
