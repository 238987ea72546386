''' <summary>
''' Shows the English conditional of a verb for six persons in the rich text box Conjugaison, with
''' one button handler per tense and one that closes the form. Each tense handler joins the shared
''' pronom column, "would ", the tense's auxiliaries and a form read from infinitif, participe1 or
''' participe2, and assigns the result as one block of text. It then searches that text and colors
''' the matched spans blue with Select and SelectionColor. The coloring must come after the text is
''' assigned, because the positions come from searching the finished text.
''' </summary>
Public Class ConditionnelBe
    ''' <summary>
    ''' Holds the six person labels, indexed 0 to 5 to match the condi arrays and the For loops. The
    ''' dots pad each label so that the verb parts start near the same column.
    ''' </summary>
    Private pronom As String() = New String(5) {"I................ ", _
                                           "you........... ", _
                                           "he, she, it. ", _
                                           "we............ ", _
                                           "you........... ", _
                                           "they.......... "}
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds the simple conditional: pronoun, "would " and the infinitive on each of six lines,
    ''' each line ending in vbCrLf.
    ''' </summary>
    Private Sub present_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles present.Click
        Dim condi As String() = New String(5) {"would ", _
                                               "would ", _
                                               "would ", _
                                               "would ", _
                                               "would ", _
                                               "would "}
        Dim tout As String = ""
        For t = 0 To 5
            ' Repeated concatenation is acceptable here because the loop only runs for six lines.
            tout = tout & pronom(t) & condi(t) & Me.infinitif.Text & vbCrLf
        Next
        Me.Conjugaison.Text = tout
        Dim indice As Integer = 1
        Dim longueur As Integer
        Dim p As Integer = 0
        Do
            ' Each search starts one character past the previous hit, so it moves forward through
            ' the text. Because every condi entry is the same, pass p finds the "would " on line
            ' p. For example, if InStr returns 19, Select(18, 6) colors "would ".
            indice = InStr(indice + 1, Me.Conjugaison.Text, condi(p))
            longueur = condi(p).Length
            ' Select counts from 0, hence indice - 1.
            Me.Conjugaison.Select(indice - 1, longueur)
            Me.Conjugaison.SelectionColor = Color.Blue
            p = p + 1
        Loop Until p > 5
    End Sub
    ''' <summary>
    ''' Builds the "would be" form with participe1. It colors "would " as in present_Click, then
    ''' colors the three characters before each line feed.
    ''' </summary>
    Private Sub PresentContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentContinu.Click
        Dim condi As String() = New String(5) {"would ", _
                                               "would ", _
                                               "would ", _
                                               "would ", _
                                               "would ", _
                                               "would "}
        Dim tout As String = ""
        For t = 0 To 5
            ' "be " stays uncolored, since only condi entries and the ends of lines are
            ' highlighted afterward.
            tout = tout & pronom(t) & condi(t) & "be " & participe1.Text & vbCrLf
        Next
        Me.Conjugaison.Text = tout
        Dim indice As Integer = 1
        Dim longueur As Integer
        Dim p As Integer = 0
        Do
            indice = InStr(indice + 1, Me.Conjugaison.Text, condi(p))
            longueur = condi(p).Length
            Me.Conjugaison.Select(indice - 1, longueur)
            Me.Conjugaison.SelectionColor = Color.Blue
            p = p + 1
        Loop Until p > 5
        ' The line feed search starts again from the top of the text.
        indice = 1
        Do Until indice = 0
            ' indice is the one-based position of each line feed. The three characters just before
            ' it, the ending of participe1, get highlighted. The loop stops when InStr returns 0
            ' after the last line.
            indice = InStr(indice + 1, Me.Conjugaison.Text, vbLf)
            If indice <> 0 Then
                Me.Conjugaison.Select(indice - 4, 3)
                Me.Conjugaison.SelectionColor = Color.Blue
            Else
                Exit Do
            End If
        Loop
    End Sub
    ''' <summary>
    ''' Builds the "would have" form with participe2. It colors each "would " and then each
    ''' occurrence of the participle.
    ''' </summary>
    Private Sub preterit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preterit.Click
        Dim condi As String() = New String(5) {"would ", _
                                               "would ", _
                                               "would ", _
                                               "would ", _
                                               "would ", _
                                               "would "}
        Dim tout As String = ""
        For t = 0 To 5
            tout = tout & pronom(t) & condi(t) & "have " & participe2.Text & vbCrLf
        Next
        Me.Conjugaison.Text = tout
        Dim indice As Integer = 1
        Dim longueur As Integer
        Dim p As Integer = 0
        Do
            indice = InStr(indice + 1, Me.Conjugaison.Text, condi(p))
            longueur = condi(p).Length
            Me.Conjugaison.Select(indice - 1, longueur)
            Me.Conjugaison.SelectionColor = Color.Blue
            p = p + 1
        Loop Until p > 5
        ' This pass reuses the stepping search with participe2.Text as the target. The p counter
        ' limits it to six matches, one expected per line.
        indice = 1
        p = 0
        Do
            indice = InStr(indice + 1, Me.Conjugaison.Text, participe2.Text)
            longueur = participe2.Text.Length
            Me.Conjugaison.Select(indice - 1, longueur)
            Me.Conjugaison.SelectionColor = Color.Blue
            p = p + 1
        Loop Until p > 5
    End Sub
    ''' <summary>
    ''' Builds the "would have been" form with participe1 and colors the text as
    ''' PresentContinu_Click does: first "would ", then the three characters before each line feed.
    ''' </summary>
    Private Sub PreteritContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreteritContinu.Click
        Dim condi As String() = New String(5) {"would ", _
                                               "would ", _
                                               "would ", _
                                               "would ", _
                                               "would ", _
                                               "would "}
        Dim tout As String = ""
        For t = 0 To 5
            tout = tout & pronom(t) & condi(t) & "have been " & participe1.Text & vbCrLf
        Next
        Me.Conjugaison.Text = tout
        Dim indice As Integer = 1
        Dim longueur As Integer
        Dim p As Integer = 0
        Do
            indice = InStr(indice + 1, Me.Conjugaison.Text, condi(p))
            longueur = condi(p).Length
            Me.Conjugaison.Select(indice - 1, longueur)
            Me.Conjugaison.SelectionColor = Color.Blue
            p = p + 1
        Loop Until p > 5
        indice = 1
        ' This loop stops on a zero from InStr, so it handles any number of lines and does not
        ' need a counter.
        Do Until indice = 0
            indice = InStr(indice + 1, Me.Conjugaison.Text, vbLf)
            If indice <> 0 Then
                Me.Conjugaison.Select(indice - 4, 3)
                Me.Conjugaison.SelectionColor = Color.Blue
            Else
                Exit Do
            End If
        Loop
    End Sub
End Class
