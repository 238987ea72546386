''' <summary>
''' Displays the conjugation of "can" in the present or preterite tense, and returns to the modal
''' verb list when the window closes. Each tense button builds six lines from the shared pronoun
''' array and writes them into Conjugaison.
''' </summary>
Public Class VerbeModalCan
    ''' <summary>
    ''' Dot padding makes the verb forms roughly line up; the six entries, indices 0 to 5, are all
    ''' the tense loops read.
    ''' </summary>
    Dim pronom() As String = {"I................ ", "you........... ", "he, she, it. ",
                       "we............ ", "you........... ", "they.......... "}

    Private Sub Information_Click(sender As Object, e As EventArgs) Handles Information.Click
        InfoVerbeCan.Show()
    End Sub
    Private Sub present_Click(sender As Object, e As EventArgs) Handles present.Click
        Dim mots As String = ""
        Dim phrase As String = "can"

        ' The form is identical for every person, so only the pronoun changes; each line ends with
        ' CRLF.
        For i As Integer = 0 To 5
            mots = mots & pronom(i) & phrase & vbCrLf
        Next

        Conjugaison.Text = mots
    End Sub

    Private Sub preterit_Click(sender As Object, e As EventArgs) Handles preterit.Click
        Dim mots As String = ""
        Dim phrase As String = "could"

        For i As Integer = 0 To 5
            mots = mots & pronom(i) & phrase & vbCrLf
        Next

        Conjugaison.Text = mots
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Close raises FormClosing, which also shows the verb list.
        Me.Close()
        ListeVerbesModaux.Show()
    End Sub

    ''' <summary>
    ''' Runs on every close, including the title-bar button, so the verb list reappears however this
    ''' window closes.
    ''' </summary>
    Private Sub VerbeModalCan_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ListeVerbesModaux.Show()
    End Sub

End Class
