''' <summary>
''' Shows the present-tense conjugation of "must" in the Conjugaison box by pairing each pronoun
''' with the same form, and brings the modal-verb list back when the form closes.
''' </summary>
Public Class VerbeModalMust

    ''' <summary>
    ''' Six pronouns, singular then plural, padded with dots; the loops index them 0 to 5.
    ''' </summary>
    Dim pronom() As String = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}

    Private Sub Information_Click(sender As Object, e As EventArgs) Handles Information.Click
        InfoVerbeMust.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closing raises FormClosing, whose handler also shows the list form.
        Me.Close()
        ListeVerbesModaux.Show()
    End Sub

    Private Sub present_Click(sender As Object, e As EventArgs) Handles present.Click
        Dim ch As String = ""
        Dim aux As String = "must"
        Dim i As Integer

        ' Every person uses "must", so each line is pronoun plus "must" plus vbCrLf.
        For i = 0 To 5
            ch = ch & pronom(i) & aux & vbCrLf
        Next
        Conjugaison.Text = ch
    End Sub

    Private Sub VerbeModalMust_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ListeVerbesModaux.Show()
    End Sub
End Class
