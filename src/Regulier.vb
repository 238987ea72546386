Module Regulier
    Public AconjuguerG1 As String
    Public FamilleG1 As String
    Public LaTraduction As String
    Public verbe_modal As Boolean
    Public Sub TrouverVerbeG1(verbe As String)
        If verbe <> "" Then
            ' Input needs a ">" with at least one character before it; for "aller > to go", pos is
            ' 6.
            Dim pos As Integer = verbe.LastIndexOf(">")
            ' pos + 2 skips ">" and the character after it, so Substring(8) gives "to go".
            LaTraduction = verbe.Substring(pos + 2)
            LaTraduction = LaTraduction.Trim(" "c)
            ' pos - 1 drops the character just before ">", giving "aller".
            AconjuguerG1 = verbe.Substring(0, pos - 1)
            AconjuguerG1 = AconjuguerG1.Trim(" "c)
            VerbeRegulier.Show()
        End If
    End Sub
End Module
