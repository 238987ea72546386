''' <summary>
''' The four conditional tenses of the verb shown in VerbeRegulier, which fills the labels and
''' passes in monPlus1 and monPlus2 how many letters end its past and present participles.
''' </summary>
Public Class ConditionnelReguliers
    Private pronom As String() = {"I................ ", "you........... ", "he, she, it. ", "we............ ", "you........... ", "they.......... "}

    ''' <summary>
    ''' How many letters at the end of the present participle are coloured, as in VerbeRegulier.
    ''' </summary>
    Protected Overridable Function FinParticipe1() As Integer
        Return CInt(monPlus2.Text)
    End Function

    ''' <summary>
    ''' How many letters at the end of the past participle are coloured, as in VerbeRegulier.
    ''' </summary>
    Protected Overridable Function FinParticipe2() As Integer
        Return CInt(monPlus1.Text)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub present_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles present.Click
        Ecrire(infinitif.Text, 0)
    End Sub

    Private Sub PresentContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentContinu.Click
        Ecrire("be " & participe1.Text, FinParticipe1())
    End Sub

    Private Sub preterit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preterit.Click
        Ecrire("have " & participe2.Text, FinParticipe2())
    End Sub

    Private Sub PreteritContinu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreteritContinu.Click
        Ecrire("have been " & participe1.Text, FinParticipe1())
    End Sub

    ''' <summary>
    ''' Writes "would " and the form for the six persons, colours each "would " blue, then the last
    ''' fin letters of each line, counting back from its line feed as VerbeRegulier does.
    ''' </summary>
    Private Sub Ecrire(ByVal forme As String, ByVal fin As Integer)
        Dim tout As String = ""
        For t = 0 To 5
            tout = tout & pronom(t) & "would " & forme & vbCrLf
        Next
        Me.Conjugaison.Text = tout
        Dim indice As Integer = 1
        For p = 0 To 5
            indice = InStr(indice + 1, Me.Conjugaison.Text, "would ")
            Me.Conjugaison.Select(indice - 1, 6)
            Me.Conjugaison.SelectionColor = Color.Blue
        Next
        indice = 1
        Do While fin > 0
            indice = InStr(indice + 1, Me.Conjugaison.Text, vbLf)
            If indice = 0 Then Exit Do
            Me.Conjugaison.Select(indice - (fin + 1), fin)
            Me.Conjugaison.SelectionColor = Color.Blue
        Loop
    End Sub
End Class
