''' <summary>
''' Displays the six-person conjugation of "may" in the Conjugaison text box. The present button
''' pairs each pronoun with "may" and the preterit button with "might", one line per person.
''' Information opens InfoVerbeMay. Both the button and the form's closing event show
''' ListeVerbesModaux again.
''' </summary>
Public Class VerbeModalMay

    ''' <summary>
    ''' The dot padding roughly aligns the verbs in the output. Both loops read indexes 0 to 5, so
    ''' this array must keep exactly six entries.
    ''' </summary>
    Dim pronom() As String = {"I................ ", "you........... ", "he, she, it. ",
                       "we............ ", "you........... ", "they.......... "}


    Private Sub preterit_Click(sender As Object, e As EventArgs) Handles preterit.Click
        Dim mots As String = ""
        Dim phrase As String = "might"

        For i As Integer = 0 To 5
            mots = mots & pronom(i) & phrase & vbCrLf
        Next

        Conjugaison.Text = mots
    End Sub

    Private Sub Information_Click(sender As Object, e As EventArgs) Handles Information.Click
        InfoVerbeMay.Show()
    End Sub

    Private Sub present_Click(sender As Object, e As EventArgs) Handles present.Click
        Dim mots As String = ""
        Dim phrase As String = "may"

        For i As Integer = 0 To 5
            mots = mots & pronom(i) & phrase & vbCrLf
        Next

        Conjugaison.Text = mots
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        ListeVerbesModaux.Show()
    End Sub

    Private Sub VerbeModalMay_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ListeVerbesModaux.Show()
    End Sub

End Class
