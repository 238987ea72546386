''' <summary>
''' Shows the conjugation of "shall" in the Conjugaison box: the present button writes "shall" and
''' the preterit button writes "should" for each of the six pronouns. Closing the form by any route
''' brings the modal-verb list back.
''' </summary>
Public Class VerbeModalShall

    ''' <summary>
    ''' Same six dot-padded pronouns as the "must" form, in person order.
    ''' </summary>
    Dim pronom() As String = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}

    Private Sub Information_Click(sender As Object, e As EventArgs) Handles Information.Click
        InfoVerbeShall.Show()
    End Sub

    Private Sub present_Click(sender As Object, e As EventArgs) Handles present.Click
        Dim ch As String = ""
        Dim aux As String = "shall"
        Dim i As Integer

        ' Each pass appends one line, so six pronouns give six lines.
        For i = 0 To 5
            ch = ch & pronom(i) & aux & vbCrLf
        Next
        Conjugaison.Text = ch
    End Sub

    ''' <summary>
    ''' The preterit uses the same loop as the present, with "should" in place of "shall".
    ''' </summary>
    Private Sub preterit_Click(sender As Object, e As EventArgs) Handles preterit.Click
        Dim ch As String = ""
        Dim aux As String = "should"
        Dim i As Integer

        For i = 0 To 5
            ch = ch & pronom(i) & aux & vbCrLf
        Next
        Conjugaison.Text = ch
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Close has already raised FormClosing, which shows the list too.
        Me.Close()
        ListeVerbesModaux.Show()
    End Sub

    Private Sub VerbeModalShall_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ListeVerbesModaux.Show()
    End Sub
End Class
