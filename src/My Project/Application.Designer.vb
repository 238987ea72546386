Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ConjugaisonsAnglais.Conjugaisons
        End Sub

    End Class

End Namespace
