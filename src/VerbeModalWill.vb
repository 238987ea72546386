''' <summary>
''' Form that writes a six-line table into Conjugaison, pairing each padded pronoun with "will"
''' (present) or "would" (preterit), and brings ListeVerbesModaux back whenever it closes.
''' </summary>
Public Class VerbeModalWill
    Private pronom() As String = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}

    Private Sub Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Information.Click
        InfoVerbeWill.Show()
    End Sub


    Private Sub present_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles present.Click
        Dim mots As String = ""
        Dim phrase As String = "will"
        Dim i As Integer = 0
        ' The body runs before the test, so i takes 0 through 5 and every pronom entry gets one
        ' line ending in a newline.
        Do
            mots = mots & pronom(i) & phrase & vbNewLine
            i = i + 1
        Loop While i <= 5
        Conjugaison.Text = mots
    End Sub

    Private Sub preterit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preterit.Click
        Dim mots As String = ""
        Dim phrase As String = "would"
        Dim i As Integer = 0
        Do
            mots = mots & pronom(i) & phrase & vbNewLine
            i = i + 1
        Loop While i <= 5
        Conjugaison.Text = mots
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close raises FormClosing, which also shows ListeVerbesModaux.
        Me.Close()
        ListeVerbesModaux.Show()
    End Sub

    Private Sub VerbeModalWill_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close, including the title-bar button, so the list form always reappears.
        ListeVerbesModaux.Show()
    End Sub
End Class
