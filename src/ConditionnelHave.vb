Public Class ConditionnelHave

    ''' <summary>
    ''' Padded with dots so the verb column lines up; each entry ends with a space because the
    ''' auxiliary is appended directly after it.
    ''' </summary>
    Dim pronom As String() = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}

    ''' <summary>
    ''' Rebuilds all six lines each click; assigning Text drops earlier colouring, so highlighting
    ''' must come after that assignment.
    ''' </summary>
    Private Sub present_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles present.Click
        Dim conj As String
        Dim prono As String() = {"would ", "would ", "would ", "would ", "would ", "would "}

        conj = ""
        For i = 0 To 5
            conj = conj & pronom(i) & prono(i) & infinitif.Text & vbNewLine
        Next
        Conjugaison.Text = conj
        Dim Rep As Integer = 1
        Dim [long] As Integer
        For i = 0 To 5
            ' InStr is 1-based; starting each search one past the previous match walks through the
            ' six "would " in order, one per line.
            Rep = InStr(Rep + 1, Conjugaison.Text, prono(i))
            [long] = prono(i).Length
            ' Select takes a 0-based index, hence Rep - 1.
            Conjugaison.Select(Rep - 1, [long])
            Conjugaison.SelectionColor = Color.Blue
        Next
    End Sub

    Private Sub PresentContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentContinu.Click
        Dim conj As String
        Dim prono As String() = {"would ", "would ", "would ", "would ", "would ", "would "}

        conj = ""
        For i = 0 To 5
            conj = conj & pronom(i) & prono(i) & "be " & participe1.Text & vbNewLine
        Next
        Conjugaison.Text = conj
        Dim Rep As Integer = 1
        Dim [long] As Integer
        For i = 0 To 5
            Rep = InStr(Rep + 1, Conjugaison.Text, prono(i))
            [long] = prono(i).Length
            Conjugaison.Select(Rep - 1, [long])
            Conjugaison.SelectionColor = Color.Blue
        Next
        Rep = 1
        ' InStr returns 0 after the last line feed, which ends the loop.
        While Rep <> 0
            Rep = InStr(Rep + 1, Conjugaison.Text, vbLf)
            If (Rep = 0) Then Exit While
            ' Rep is the 1-based position of the line feed, so 3 characters from Rep - 4 are the
            ' "ing" ending of participe1 just before it.
            Conjugaison.Select(Rep - 4, 3)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    Private Sub preterit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preterit.Click
        Dim conj As String
        Dim prono As String() = {"would ", "would ", "would ", "would ", "would ", "would "}

        conj = ""
        For i = 0 To 5
            conj = conj & pronom(i) & prono(i) & "have " & participe2.Text & vbNewLine
        Next
        Conjugaison.Text = conj
        Dim Rep As Integer = 1
        Dim [long] As Integer

        For i = 0 To 5
            Rep = InStr(Rep + 1, Conjugaison.Text, prono(i))
            [long] = prono(i).Length
            Conjugaison.Select(Rep - 1, [long])
            Conjugaison.SelectionColor = Color.Blue
        Next

        ' Restarts from the beginning so every occurrence of participe2 is coloured, one per line.
        Rep = 1
        For i = 0 To 5
            Rep = InStr(Rep + 1, Conjugaison.Text, participe2.Text)
            [long] = participe2.Text.Length
            Conjugaison.Select(Rep - 1, [long])
            Conjugaison.SelectionColor = Color.Blue
        Next

    End Sub

    Private Sub PreteritContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreteritContinu.Click
        Dim conj As String
        Dim prono As String() = {"would ", "would ", "would ", "would ", "would ", "would "}

        conj = ""
        For i = 0 To 5
            conj = conj & pronom(i) & prono(i) & "have been " & participe1.Text & vbNewLine
        Next
        Conjugaison.Text = conj
        Dim Rep As Integer = 1
        Dim [long] As Integer
        For i = 0 To 5
            Rep = InStr(Rep + 1, Conjugaison.Text, prono(i))
            [long] = prono(i).Length
            Conjugaison.Select(Rep - 1, [long])
            Conjugaison.SelectionColor = Color.Blue
        Next
        Rep = 1
        While Rep <> 0
            Rep = InStr(Rep + 1, Conjugaison.Text, vbLf)
            If (Rep = 0) Then Exit While
            Conjugaison.Select(Rep - 4, 3)
            Conjugaison.SelectionColor = Color.Blue
        End While
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

End Class
