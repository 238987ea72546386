''' <summary>
''' The conditional window of VerbeIrregulier: the same four tenses as ConditionnelReguliers, with
''' the endings coloured as VerbeIrregulier colours them.
''' </summary>
Public Class Conditionnelirreguliers

    ''' <summary>
    ''' "ing", and the doubled letter before it when monPlus is 1.
    ''' </summary>
    Protected Overrides Function FinParticipe1() As Integer
        Return 3 + CInt(monPlus.Text)
    End Function

    ''' <summary>
    ''' The whole past participle.
    ''' </summary>
    Protected Overrides Function FinParticipe2() As Integer
        Return participe2.Text.Length
    End Function
End Class
