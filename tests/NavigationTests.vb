''' <summary>
''' Checks the screen flow between forms. Picking a language on iniziale enables its button, and the
''' button opens that language's choice screen. Each choice button opens a generator, each back
''' button returns to the matching choice screen, and closing any generator disposes iniziale. Route
''' holds the shared check for a single hop.
''' </summary>
Public Class NavigationTests
    Inherits Screens

    <Test>
    Public Sub PickingALanguageSetsWelcomeTextAndButton()
        Dim start = Forms.iniziale
        start.Show()
        ' The button stays disabled until a language is picked.
        Assert.IsFalse(start.bottone.Enabled)

        start.linguatendina.SelectedItem = "Italiano"
        Assert.AreEqual("Grazie per aver scaricato Msn nick generator 6!", start.testo_benvenuto.Text)
        Assert.IsTrue(start.bottone.Enabled)
        Assert.AreEqual("Avanti", start.bottone.Text)

        ' Switching back to English must rewrite both the welcome text and the caption, not keep
        ' the Italian ones.
        start.linguatendina.SelectedItem = "English"
        Assert.AreEqual("Thanks for downloading Msn nick generator 6!", start.testo_benvenuto.Text)
        Assert.IsTrue(start.bottone.Enabled)
        Assert.AreEqual("Next", start.bottone.Text)
    End Sub

    <TestCase("Italiano", False)>
    <TestCase("English", True)>
    Public Sub ButtonOpensTheChoiceScreenOfThePickedLanguage(language As String, english As Boolean)
        Dim start = Forms.iniziale
        start.Show()
        start.linguatendina.SelectedItem = language
        start.bottone.PerformClick()

        ' Exactly one choice screen must be visible: the one for the picked language.
        Assert.AreEqual(english, Forms.scelta_eng.Visible)
        Assert.AreEqual(Not english, Forms.scelta_ita.Visible)
    End Sub

    <Test>
    Public Sub EachChoiceButtonOpensItsGenerator()
        Route(Forms.scelta_ita, Forms.scelta_ita.classico, Forms.ita_classica)
        Route(Forms.scelta_ita, Forms.scelta_ita.plus, Forms.ita_plus)
        Route(Forms.scelta_eng, Forms.scelta_eng.classic, Forms.eng_classic)
        Route(Forms.scelta_eng, Forms.scelta_eng.plus, Forms.eng_plus)
    End Sub

    <Test>
    Public Sub BackButtonHidesTheGeneratorAndShowsItsChoiceScreen()
        Route(Forms.ita_classica, Forms.ita_classica.indietro, Forms.scelta_ita)
        Route(Forms.ita_plus, Forms.ita_plus.indietro, Forms.scelta_ita)
        Route(Forms.eng_classic, Forms.eng_classic.back, Forms.scelta_eng)
        Route(Forms.eng_plus, Forms.eng_plus.back, Forms.scelta_eng)
    End Sub

    <Test>
    Public Sub ClosingAGeneratorClosesIniziale()
        ' The lambdas fetch each generator inside the loop, after the previous pass's disposal, so
        ' every pass gets a live instance; iniziale is fetched again for the same reason.
        For Each generator In New Func(Of Form)() {Function() Forms.ita_classica, Function() Forms.ita_plus,
                                                   Function() Forms.eng_classic, Function() Forms.eng_plus}
            Dim start = Forms.iniziale
            Dim shown = generator()
            start.Show()
            shown.Show()
            shown.Close()
            ' The generator's name labels which pass failed.
            Assert.IsTrue(start.IsDisposed, shown.Name)
        Next
    End Sub

    Private Shared Sub Route(from As Form, button As Button, target As Form)
        ' The target is hidden first, so its visibility after the click can only come from the
        ' button, not from an earlier hop.
        target.Hide()
        from.Show()
        button.PerformClick()
        Assert.IsFalse(from.Visible, from.Name)
        Assert.IsTrue(target.Visible, target.Name)
    End Sub
End Class
