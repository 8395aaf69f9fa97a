''' <summary>
''' Drives the four generator forms through their controls and checks the text they write. The
''' classic forms write into nickfinale on each click. The plus forms write the framed name into
''' casuale on a click, and rebuild nickfinale only when MoveMouseOver raises MouseMove. Each test
''' takes forms from Forms and shows them before setting controls, and the inherited teardown
''' disposes every open form so the next test starts from new instances. Generated nicks are checked
''' by substring, because only the spaced element-name-element core is fixed.
''' </summary>
Public Class GeneratorTests
    Inherits Screens

    ' Enough clicks that a draw matching no pattern (about one in 26) would leave a box empty.
    Private Const Clicks As Integer = 300

    <Test>
    Public Sub ClassicFramesTheNameWithTheElementInsideAPatternOnEveryClick()
        Dim classic = Forms.eng_classic
        classic.Show()
        classic.nomebox.Text = "Anna"
        classic.elemento.SelectedItem = "Heart"
        For i = 1 To Clicks
            ' The box is cleared before each click, so a click that writes nothing fails instead
            ' of passing on the previous click's text.
            classic.nickfinale.Text = ""
            classic.genera.PerformClick()
            ' Heart yields the (L) token, with single spaces around each token and the name; the
            ' text outside this core is not checked.
            StringAssert.Contains(" (L) Anna (L) ", classic.nickfinale.Text)
        Next
    End Sub

    <Test>
    Public Sub ClassicNoElementGivesTheBareName()
        Dim classic = Forms.eng_classic
        classic.Show()
        classic.nomebox.Text = "Anna"
        classic.elemento.SelectedItem = "Heart"
        ' Heart is chosen first, so the test proves that switching to "No element" removes the
        ' token rather than merely starting without one.
        classic.elemento.SelectedItem = "No element"
        classic.genera.PerformClick()
        StringAssert.Contains(" Anna ", classic.nickfinale.Text)
        ' The name keeps its padding spaces, but no (L) from the earlier Heart choice may remain.
        StringAssert.DoesNotContain("(L)", classic.nickfinale.Text)
    End Sub

    <Test>
    Public Sub ClassicFramesANameTypedAfterTheNoteWasChosen()
        Dim english = Forms.eng_classic
        english.Show()
        english.elemento.SelectedItem = "Note"
        ' The name is typed after the element is chosen, so the frame must use the text present at
        ' click time; Note and Nota both give (8).
        english.nomebox.Text = "Anna"
        english.genera.PerformClick()
        StringAssert.Contains(" (8) Anna (8) ", english.nickfinale.Text)

        Dim italian = Forms.ita_classica
        italian.Show()
        italian.elemento.SelectedItem = "Nota"
        italian.nomebox.Text = "Anna"
        italian.genera.PerformClick()
        StringAssert.Contains(" (8) Anna (8) ", italian.nickfinale.Text)
    End Sub

    <Test>
    Public Sub ClassicAsksForANameBeforeAnElement()
        Dim english = Forms.eng_classic
        english.Show()
        ' With neither name nor element set, the name check comes first, and its message replaces
        ' nickfinale's text.
        english.genera.PerformClick()
        Assert.AreEqual("Enter a name!", english.nickfinale.Text)
        english.nomebox.Text = "Anna"
        ' Once a name is present, the missing element is reported instead.
        english.genera.PerformClick()
        Assert.AreEqual("Select an element!", english.nickfinale.Text)

        Dim italian = Forms.ita_classica
        italian.Show()
        italian.genera.PerformClick()
        Assert.AreEqual("Inserisci un nome!", italian.nickfinale.Text)
        italian.nomebox.Text = "Anna"
        italian.genera.PerformClick()
        Assert.AreEqual("Seleziona l'elemento da aggiungere!", italian.nickfinale.Text)
    End Sub

    <Test>
    Public Sub PlusGeneratePutsAFramedNameIntoCasualeOnEveryClick()
        Dim english = Forms.eng_plus
        english.Show()
        english.nomebox.Text = "Anna"
        english.elemento.SelectedItem = "Heart"
        MoveMouseOver(english)
        Dim italian = Forms.ita_plus
        italian.Show()
        italian.nomebox.Text = "Anna"
        ' The Italian form takes the Italian item Cuore and must give the same (L) token as Heart.
        italian.elemento.SelectedItem = "Cuore"
        MoveMouseOver(italian)
        For i = 1 To Clicks
            ' Each form's casuale is cleared before its click, for the same reason as in the
            ' classic loop.
            english.casuale.Text = ""
            english.genera.PerformClick()
            StringAssert.Contains(" (L) Anna (L) ", english.casuale.Text)
            italian.casuale.Text = ""
            italian.genera.PerformClick()
            StringAssert.Contains(" (L) Anna (L) ", italian.casuale.Text)
        Next
    End Sub

    <Test>
    Public Sub PlusWrapsTheFrameInColourBackgroundAndStyleTags()
        Dim plus = Forms.eng_plus
        plus.Show()
        plus.nomebox.Text = "Anna"
        plus.elemento.SelectedItem = "Star"
        MoveMouseOver(plus)
        plus.genera.PerformClick()
        ' The generated framed name is kept, so each wrapped result below can be checked around
        ' exactly this text.
        Dim frame = plus.casuale.Text

        plus.stiledeltesto.SelectedItem = "None"
        MoveMouseOver(plus)
        ' With style None and no colours picked, nickfinale after a mouse move is casuale
        ' unchanged.
        Assert.AreEqual(frame, plus.nickfinale.Text)

        plus.stiledeltesto.SelectedItem = "Bold"
        plus.sfondoda.SelectedItem = "Black"
        plus.sfondoa.SelectedItem = "White"
        plus.coloredeltestoda.SelectedItem = "Blue"
        plus.coloredeltestoa.SelectedItem = "Red"
        MoveMouseOver(plus)
        ' Trace: Bold opens [b] outermost, background Black to White gives [a=1]…[/a=0], and text
        ' colour Blue to Red gives [c=12]…[/c=4] innermost; closing tags come in reverse order.
        Assert.AreEqual("[b][a=1][c=12]" & frame & "[/c=4][/a=0][/b]", plus.nickfinale.Text)

        plus.stiledeltesto.SelectedItem = "Italics+Barred"
        MoveMouseOver(plus)
        ' Colours stay as chosen above, and a combined style opens its tags in the order its words
        ' appear: Italics+Barred gives [i][s] and closes [/s][/i].
        Assert.AreEqual("[i][s][a=1][c=12]" & frame & "[/c=4][/a=0][/s][/i]", plus.nickfinale.Text)
        plus.stiledeltesto.SelectedItem = "Barred+Italics+Bold"
        MoveMouseOver(plus)
        ' Three styles follow the same rule: Barred+Italics+Bold opens [s][b][i] outside the
        ' colour tags.
        Assert.AreEqual("[s][b][i][a=1][c=12]" & frame & "[/c=4][/a=0][/i][/b][/s]", plus.nickfinale.Text)
    End Sub

    <Test>
    Public Sub PlusFromColourEnablesItsToList()
        Dim plus = Forms.ita_plus
        plus.Show()
        ' Both "to" lists start disabled, before any "from" colour is chosen.
        Assert.IsFalse(plus.coloredeltestoa.Enabled)
        Assert.IsFalse(plus.sfondoa.Enabled)
        plus.coloredeltestoda.SelectedItem = "Verde"
        Assert.IsTrue(plus.coloredeltestoa.Enabled)
        ' Choosing a text "from" colour enables only the text "to" list; the background "to" list
        ' waits for its own "from" choice.
        Assert.IsFalse(plus.sfondoa.Enabled)
        plus.sfondoda.SelectedItem = "Giallo"
        Assert.IsTrue(plus.sfondoa.Enabled)
    End Sub

    <Test>
    Public Sub PlusMezzalunaFramesTheName()
        Dim plus = Forms.ita_plus
        plus.Show()
        plus.nomebox.Text = "Anna"
        ' Mezzaluna yields the (S) token.
        plus.elemento.SelectedItem = "Mezzaluna"
        plus.stiledeltesto.SelectedItem = "Nessuno"
        MoveMouseOver(plus)
        plus.genera.PerformClick()
        StringAssert.Contains(" (S) Anna (S) ", plus.casuale.Text)
        MoveMouseOver(plus)
        ' With style Nessuno and no colours, the mouse move copies casuale into nickfinale as is.
        Assert.AreEqual(plus.casuale.Text, plus.nickfinale.Text)

        plus.elemento.SelectedItem = "Nota"
        MoveMouseOver(plus)
        ' The element is read again on each click, so changing it to Nota gives (8) in the new
        ' frame.
        plus.genera.PerformClick()
        StringAssert.Contains(" (8) Anna (8) ", plus.casuale.Text)
    End Sub

    <Test>
    Public Sub PlusEmptyNameGetsThePromptAndGenerateAsksForAName()
        Dim plus = Forms.eng_plus
        plus.Show()
        plus.elemento.SelectedItem = "Star"
        MoveMouseOver(plus)
        ' With a blank name, the mouse move fills nomebox with a prompt.
        Assert.AreEqual("Enter a name", plus.nomebox.Text)
        plus.genera.PerformClick()
        ' That prompt counts as no name, so generate reports the missing name in casuale.
        Assert.AreEqual("Enter a name!", plus.casuale.Text)
    End Sub
End Class
