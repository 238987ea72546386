''' <summary>
''' Tests the conditional windows of a regular verb and an irregular verb, opened from their verb
''' windows, and checks how each window goes away.
''' </summary>
Public Class ConditionnelTests
    Inherits Fenetres

    <Fact>
    Public Sub LeConditionnelDUnVerbeRegulier()
        Regulier.TrouverVerbeG1("stop* > arrêter")
        VerbeRegulier.BtnConditionnel.PerformClick()
        Dim conditionnel = ConditionnelReguliers
        Assert.Equal("arrêter", conditionnel.traduction.Text)
        ' Here n is 3, which is the we line, so the first expected line is "we............ would
        ' stop".
        Ecrit(conditionnel, {"present", "PresentContinu", "preterit", "PreteritContinu"}, 3,
              {"would stop", "would be stopping", "would have stopped", "would have been stopping"})
        ' Closing VerbeRegulier must dispose its conditional window as well.
        VerbeRegulier.Button1.PerformClick()
        Assert.True(conditionnel.IsDisposed)
    End Sub

    <Fact>
    Public Sub LeConditionnelDUnVerbeIrregulier()
        Irregulier.TrouverVerbe("begin > commencer")
        VerbeIrregulier.BtnConditionnel.PerformClick()
        Dim conditionnel = Conditionnelirreguliers
        ' For begin the past participle is begun, and Conditionnelirreguliers colours the whole
        ' participle.
        Ecrit(conditionnel, {"preterit", "PreteritContinu"}, 2, {"would have begun", "would have been beginning"})
        ' Closing the conditional window itself must leave VerbeIrregulier shown.
        conditionnel.Button1.PerformClick()
        Assert.True(conditionnel.IsDisposed)
        Assert.True(VerbeIrregulier.Visible)
    End Sub
End Class
