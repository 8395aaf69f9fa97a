''' <summary>
''' Builds a decorated nickname from a typed name. Genera frames the name, plus an optional emoticon
''' code, in one of 25 randomly chosen ornamental borders and writes the result to casuale. The
''' colour combo handlers only store opening and closing tag strings in form fields, and each
''' opening combo enables its matching closing combo. plus_MouseMove is both the form's mouse-move
''' handler and a helper that genera calls directly. It rebuilds aggiungielemento and wraps
''' casuale's text in the stored colour, background and style tags, writing the result to
''' nickfinale.
''' </summary>
Public Class ita_plus
    Private Sub ita_plus_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        iniziale.Close()
    End Sub

    ''' <summary>
    ''' Holds casuale's text wrapped in the text-colour tags; plus_MouseMove rebuilds it on every
    ''' run.
    ''' </summary>
    Dim primopass As String
    ''' <summary>
    ''' Holds primopass wrapped in the background tags, ready for the style tags added around it.
    ''' </summary>
    Dim secondopass As String
    ''' <summary>
    ''' Holds the name flanked by the chosen emoticon code; genera inserts it into the random frame.
    ''' </summary>
    Dim aggiungielemento As String
    Private Sub indietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indietro.Click
        ' Hide keeps this form instance and its stored tag fields instead of disposing them.
        Me.Hide()
        scelta_ita.Show()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Draws a frame number from 1 to 25, refreshes the name text, writes the framed name to
    ''' casuale and then overwrites it with a prompt if input is missing.
    ''' </summary>
    Private Sub genera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles genera.Click

        ' Seeds Rnd from the system timer, so each run of the program gives a different sequence
        ' of frames.
        Randomize()


        ' Only the value left after the loop is used; conteggio is just the loop counter.
        Dim Valore_random, conteggio As Integer, Valore_limite, Valore_start As Integer

        Valore_start = 1 'Inizio


        Valore_limite = 25 'Limite massimo

        ' The loop draws 25 times, but each pass overwrites Valore_random, so only the last draw
        ' counts. For example, a final Rnd of 0.5 gives Int(25 * 0.5) + 1 = 13 and selects frame
        ' 13.
        For conteggio = 1 To 25 'Inizio estrazione
            ' Int((25 - 1 + 1) * Rnd()) + 1 gives 1 to 25, one value for each frame below.
            Valore_random = Int((Valore_limite - Valore_start + 1) * Rnd()) + Valore_start
        Next

        ' Rebuilds aggiungielemento from the current name and emoticon before it is framed.
        plus_MouseMove(Nothing, Nothing)

        ' Value 1 has its own If and 2 to 25 form one ElseIf chain, so every value in 1..25 sets
        ' casuale exactly once.
        If Valore_random = 1 Then
            casuale.Text = "(¯`·._)(¯`·._)(¯`·._) " + aggiungielemento + " (¯`·._)(¯`·._)(¯`·._)"
        End If
        If Valore_random = 2 Then
            casuale.Text = "(¯`·._.·[(¯`·._) " + aggiungielemento + " (¯`·._)]·._.·´¯)"
        ElseIf Valore_random = 3 Then
            casuale.Text = "––––•(-•—(•·÷[ " + aggiungielemento + " ]÷·•)—•-)•––––"
        ElseIf Valore_random = 4 Then
            casuale.Text = "°º¤ø,¸¸,ø¤º°`°º¤ø,¸¸.´)(`·[ " + aggiungielemento + " ]·´)(` .¸°º¤ø,¸¸,ø¤º°`°º¤ø°"
        ElseIf Valore_random = 5 Then
            casuale.Text = "°l||l°··¤(`×[¤]»-(¯`v´¯)-» " + aggiungielemento + " »-(¯`v´¯)-»[¤]×´)¤··°l||l°"
        ElseIf Valore_random = 6 Then
            casuale.Text = "°l||l°··¤(`×[¤]×÷·.·´¯`·)» " + aggiungielemento + " ×÷·.·´¯`·)»[¤]×´)¤··°l||l°"
        ElseIf Valore_random = 7 Then
            casuale.Text = "°l||l°··¤(`×[¤]._|.<(+_+)>.|_.×÷·.·´¯`·)» " + aggiungielemento + " ×÷·.·´¯`·)»[¤]×´)._|.<(+_+)>.|_.¤··°l||l°"
        ElseIf Valore_random = 8 Then
            casuale.Text = "·´´¯`··._.·`·.¸¸.·´´¯`·( " + aggiungielemento + " )·´´¯`··._.·`·.¸¸.·´´¯`·"
        ElseIf Valore_random = 9 Then
            casuale.Text = "-·=»‡«=·- " + aggiungielemento + " -·=»‡«=·-"
        ElseIf Valore_random = 10 Then
            casuale.Text = "-·=»‡«=·-- -¤--^][ " + aggiungielemento + " ][^--¤- --·=»‡«=·-"
        ElseIf Valore_random = 11 Then
            casuale.Text = "•·.·´¯`·.·-=|©|=-•.·´¯`·-> " + aggiungielemento + " <-·´¯`·.•-=|©|=-·.·´¯`·.·•"
        ElseIf Valore_random = 12 Then
            casuale.Text = "—(••·.·´¯`·.·-=|©|=-•.·´¯`·->·÷[( " + aggiungielemento + " )]÷·<-·´¯`·.•-=|©|=-·.·´¯`·.·••)—"
        ElseIf Valore_random = 13 Then
            casuale.Text = "¸.´)(`·[-·=»‡«=·-- -¤--^][ " + aggiungielemento + " ][^--¤- --·=»‡«=·-]·´)(` .¸"
        ElseIf Valore_random = 14 Then
            casuale.Text = "Oº°‘¨-·=»‡«=·- " + aggiungielemento + " -·=»‡«=·-¨‘°ºO"
        ElseIf Valore_random = 15 Then
            ' Values 15 and 16 produce the same text, so this frame comes up with a chance of 2 in
            ' 25 instead of 1 in 25.
            casuale.Text = "×º°°º×Oº°‘ " + aggiungielemento + " ‘°ºO×º°°º×"
        ElseIf Valore_random = 16 Then
            casuale.Text = "×º°°º×Oº°‘ " + aggiungielemento + " ‘°ºO×º°°º×"
        ElseIf Valore_random = 17 Then
            casuale.Text = "°º¤ø,¸¸,ø¤º°`°º¤ø,¸·!¦[·»-(¯`v´¯)-» " + aggiungielemento + " »-(¯`v´¯)-»·]¦!·°º¤ø,¸¸,ø¤º°`°º¤ø,¸"
        ElseIf Valore_random = 18 Then
            casuale.Text = "°o.O°o.O(¯`·._.·[(¯`·._.·[ " + aggiungielemento + " ]·._.·´¯)]·._.·´¯)O.o°O.o°"
        ElseIf Valore_random = 19 Then
            casuale.Text = "•·.·´¯`·.·•- - --^[ " + aggiungielemento + " ]^-- - -•·.·´¯`·.·•"
        ElseIf Valore_random = 20 Then
            casuale.Text = "¸.´)(`·[—¤÷(`[¤*•°¤*(¯`°(F)( " + aggiungielemento + " )(F)°´¯)*¤°•*¤]´)÷¤—]·´)(` .¸"
        ElseIf Valore_random = 21 Then
            casuale.Text = "<º))))><.·´¯`·..·´¯`·->×º°°º× " + aggiungielemento + " ×º°°º×<-·´¯`·.¸.·´¯`·.¸><((((º>"
        ElseIf Valore_random = 22 Then
            casuale.Text = ";)°¨¨°º'°¨¨°(*)(_.·´¯`·«¤° " + aggiungielemento + " °¤»·´¯`·._)(*)°¨¨°º'°¨¨°;)"
        ElseIf Valore_random = 23 Then
            casuale.Text = "°l||l° " + aggiungielemento + " °l||l°"
        ElseIf Valore_random = 24 Then
            casuale.Text = "._|.<(+_+)>.|_. " + aggiungielemento + " ._|.<(+_+)>.|_."
        ElseIf Valore_random = 25 Then
            casuale.Text = "°l||l°;)°¨¨°º'°¨¨°(*)(_.·´¯`·«¤° " + aggiungielemento + " °¤»·´¯`·._)(*)°¨¨°º'°¨¨°;)°l||l°"
        End If

        ' These checks run after the frame is written and replace it with a prompt. They run in
        ' order, so the missing-element message wins over both name messages. plus_MouseMove has
        ' already put the placeholder into an empty nomebox, so an empty name is caught by this
        ' first test.
        If nomebox.Text = "Inserisci un nome" Then
            casuale.Text = "Inserisci un nome"
        End If
        If nomebox.Text = "" Then
            casuale.Text = "Inserisci un nome!"
        End If

        ' SelectedItem is Nothing when no item is chosen, and VB compares Nothing with "" as
        ' equal, so having no selection also shows this message.
        If elemento.SelectedItem = "" Then
            casuale.Text = "Seleziona l'elemento da aggiungere!"
        End If



    End Sub
    ''' <summary>
    ''' Opening text-colour tag. It stays Nothing until a colour is picked, and concatenating
    ''' Nothing with + adds no characters, so primopass then carries no colour tag.
    ''' </summary>
    Dim primocolore As String
    ''' <summary>
    ''' Maps each colour name to an opening [c=N] tag and enables coloredeltestoa, so a closing
    ''' colour can be chosen only after an opening one. An item not listed here leaves primocolore
    ''' unchanged. Because "Blu" is tested first and "Bianco" last, only the matching pair of Ifs
    ''' acts.
    ''' </summary>
    Private Sub coloredeltestoda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles coloredeltestoda.SelectedIndexChanged

        If coloredeltestoda.SelectedItem = "Blu" Then
            primocolore = "[c=12]"
        End If
        If coloredeltestoda.SelectedItem = "Blu" Then
            coloredeltestoa.Enabled = True
        End If



        If coloredeltestoda.SelectedItem = "Verde" Then
            primocolore = "[c=9]"
        End If
        If coloredeltestoda.SelectedItem = "Verde" Then
            coloredeltestoa.Enabled = True
        End If


        If coloredeltestoda.SelectedItem = "Rosso" Then
            primocolore = "[c=4]"
        End If
        If coloredeltestoda.SelectedItem = "Rosso" Then
            coloredeltestoa.Enabled = True
        End If


        If coloredeltestoda.SelectedItem = "Viola" Then
            primocolore = "[c=47]"
        End If
        If coloredeltestoda.SelectedItem = "Viola" Then
            coloredeltestoa.Enabled = True
        End If


        If coloredeltestoda.SelectedItem = "Arancione" Then
            primocolore = "[c=7]"
        End If
        If coloredeltestoda.SelectedItem = "Arancione" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Giallo" Then
            primocolore = "[c=8]"
        End If
        If coloredeltestoda.SelectedItem = "Giallo" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Verde acqua" Then
            primocolore = "[c=31]"
        End If
        If coloredeltestoda.SelectedItem = "Verde acqua" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Celeste" Then
            primocolore = "[c=11]"
        End If
        If coloredeltestoda.SelectedItem = "Celeste" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Grigio" Then
            primocolore = "[c=15]"
        End If
        If coloredeltestoda.SelectedItem = "Grigio" Then
            coloredeltestoa.Enabled = True
        End If


        If coloredeltestoda.SelectedItem = "Nero" Then
            primocolore = "[c=1]"
        End If
        If coloredeltestoda.SelectedItem = "Nero" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Bianco" Then
            primocolore = "[c=0]"
        End If
        If coloredeltestoda.SelectedItem = "Bianco" Then
            coloredeltestoa.Enabled = True
        End If

    End Sub
    Dim secondocolore As String
    ''' <summary>
    ''' Sets the closing [/c=N] tag on its own, so it reflects whatever colour is picked here,
    ''' whether or not it matches the opening colour.
    ''' </summary>
    Private Sub coloredeltestoa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles coloredeltestoa.SelectedIndexChanged

        If coloredeltestoa.SelectedItem = "Blu" Then
            secondocolore = "[/c=12]"
        End If


        If coloredeltestoa.SelectedItem = "Verde" Then
            secondocolore = "[/c=9]"
        End If


        If coloredeltestoa.SelectedItem = "Rosso" Then
            secondocolore = "[/c=4]"
        End If


        If coloredeltestoa.SelectedItem = "Viola" Then
            secondocolore = "[/c=47]"
        End If


        If coloredeltestoa.SelectedItem = "Arancione" Then
            secondocolore = "[/c=7]"
        End If

        If coloredeltestoa.SelectedItem = "Giallo" Then
            secondocolore = "[/c=8]"
        End If

        If coloredeltestoa.SelectedItem = "Verde acqua" Then
            secondocolore = "[/c=31]"
        End If

        If coloredeltestoa.SelectedItem = "Celeste" Then
            secondocolore = "[/c=11]"
        End If

        If coloredeltestoa.SelectedItem = "Grigio" Then
            secondocolore = "[/c=15]"
        End If


        If coloredeltestoa.SelectedItem = "Nero" Then
            secondocolore = "[/c=1]"
        End If

        If coloredeltestoa.SelectedItem = "Bianco" Then
            secondocolore = "[/c=0]"
        End If

    End Sub
    ''' <summary>
    ''' terzocolore and quartocolore hold the opening and closing background tags that sfondoda and
    ''' sfondoa set.
    ''' </summary>
    Dim terzocolore As String
    Dim quartocolore As String
    ''' <summary>
    ''' Last assembled nickname. It keeps its earlier value when no style item matches.
    ''' </summary>
    Dim nickultimato As String
    ''' <summary>
    ''' Runs on every mouse move over the form and when genera calls it with Nothing arguments;
    ''' neither sender nor e is read. The method rebuilds the name text first, then nests the tags
    ''' in a fixed order: text colour innermost, background around it, style outermost.
    ''' </summary>
    Private Sub plus_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' VB treats an empty string as equal to Nothing, so a cleared box is refilled with the
        ' placeholder, which genera then reports as a missing name.
        If nomebox.Text = Nothing Then
            nomebox.Text = "Inserisci un nome"
        End If
        If elemento.SelectedItem = "Nessuno" Then
            ' Genera runs this handler too, so it frames the name and emoticon current at the click.
            aggiungielemento = nomebox.Text
        End If
        ' Each emoticon item puts its code on both sides of the name, such as "(S) Anna (S)". If
        ' no item matches, aggiungielemento keeps its previous value, which is Nothing before the
        ' first match.
        If elemento.SelectedItem = "Mezzaluna" Then
            aggiungielemento = "(S) " + nomebox.Text + " (S)"
        End If
        If elemento.SelectedItem = "Stella" Then
            aggiungielemento = "(*) " + nomebox.Text + " (*)"
        End If
        If elemento.SelectedItem = "Sole" Then
            aggiungielemento = "(#) " + nomebox.Text + " (#)"
        End If
        If elemento.SelectedItem = "Cuore" Then
            aggiungielemento = "(L) " + nomebox.Text + " (L)"
        End If
        If elemento.SelectedItem = "Rosa" Then
            aggiungielemento = "(F) " + nomebox.Text + " (F)"
        End If
        If elemento.SelectedItem = "Arcobaleno" Then
            aggiungielemento = "(R) " + nomebox.Text + " (R)"
        End If
        If elemento.SelectedItem = "Nota" Then
            aggiungielemento = "(8) " + nomebox.Text + " (8)"
        End If
        If elemento.SelectedItem = "Lettera" Then
            aggiungielemento = "(E) " + nomebox.Text + " (E)"
        End If
        If elemento.SelectedItem = "Gatto" Then
            aggiungielemento = "(@) " + nomebox.Text + " (@)"
        End If
        If elemento.SelectedItem = "Cane" Then
            aggiungielemento = "(&) " + nomebox.Text + " (&)"
        End If
        If elemento.SelectedItem = "Torta" Then
            aggiungielemento = "(^) " + nomebox.Text + " (^)"
        End If
        If elemento.SelectedItem = "Vampiro" Then
            aggiungielemento = "(:[) " + nomebox.Text + " (:[)"
        End If
        If elemento.SelectedItem = "Pallone" Then
            aggiungielemento = "(so) " + nomebox.Text + " (so)"
        End If
        If elemento.SelectedItem = "Fulmine" Then
            aggiungielemento = "(li) " + nomebox.Text + " (li)"
        End If



        ' casuale.Text is read as it stands. When genera calls this method, casuale still holds
        ' the previous frame, so nickfinale picks up the new frame only on the next run.
        primopass = primocolore + casuale.Text + secondocolore
        ' With "Blu" as text colour and "Rosso" as background, X becomes
        ' "[a=4][c=12]X[/c=12][/a=4]"; any tag not yet chosen contributes nothing.
        secondopass = terzocolore + primopass + quartocolore


        ' Style tags go outermost. With "Grassetto", the example above becomes
        ' "[b][a=4][c=12]X[/c=12][/a=4][/b]".
        If stiledeltesto.SelectedItem = "Nessuno" Then
            nickultimato = secondopass

        End If
        If stiledeltesto.SelectedItem = "Sbarrato" Then
            nickultimato = "[s]" + secondopass + "[/s]"
        End If
        If stiledeltesto.SelectedItem = "Corsivo" Then
            nickultimato = "[i]" + secondopass + "[/i]"
        End If
        If stiledeltesto.SelectedItem = "Sottolineato" Then
            nickultimato = "[u]" + secondopass + "[/u]"
        End If
        If stiledeltesto.SelectedItem = "Grassetto" Then
            nickultimato = "[b]" + secondopass + "[/b]"
        End If


        ' Combined styles close in reverse order of opening, so the tags nest properly.
        If stiledeltesto.SelectedItem = "Corsivo+Sbarrato" Then
            nickultimato = "[i][s]" + secondopass + "[/s][/i]"
        End If

        If stiledeltesto.SelectedItem = "Corsivo+Sottolineato" Then
            nickultimato = "[i][u]" + secondopass + "[/u][/i]"
        End If

        If stiledeltesto.SelectedItem = "Corsivo+Grassetto" Then
            nickultimato = "[i][b]" + secondopass + "[/b][/i]"
        End If

        If stiledeltesto.SelectedItem = "Sbarrato+Sottolineato" Then
            nickultimato = "[s][u]" + secondopass + "[/u][/s]"
        End If

        If stiledeltesto.SelectedItem = "Sbarrato+Grassetto" Then
            nickultimato = "[s][b]" + secondopass + "[/b][/s]"
        End If

        If stiledeltesto.SelectedItem = "Sottolineato+Grassetto" Then
            nickultimato = "[u][b]" + secondopass + "[/b][/u]"
        End If


        If stiledeltesto.SelectedItem = "Corsivo+Sbarrato+Sottolineato" Then
            nickultimato = "[i][s][u]" + secondopass + "[/u][/s][/i]"
        End If

        If stiledeltesto.SelectedItem = "Sbarrato+Sottolineato+Grassetto" Then
            nickultimato = "[s][b][u]" + secondopass + "[/u][/b][/s]"
        End If

        If stiledeltesto.SelectedItem = "Sottolineato+Grassetto+Corsivo" Then
            nickultimato = "[u][b][i]" + secondopass + "[/i][/b][/u]"
        End If

        ' This item opens the tags in the order s, u, b, i, which differs from the order in its
        ' label, and closes them in reverse.
        If stiledeltesto.SelectedItem = "Corsivo+Sbarrato+Sottolineato+Grassetto" Then
            nickultimato = "[s][u][b][i]" + secondopass + "[/i][/b][/u][/s]"
        End If

        ' When no style is selected, nickultimato is still Nothing at first, so nickfinale shows
        ' empty text. After that it keeps the last styled result.
        nickfinale.Text = nickultimato

    End Sub
    ''' <summary>
    ''' Mirrors the text-colour handler with [a=N] background tags, enabling sfondoa once an opening
    ''' background is chosen. Unlisted items leave terzocolore unchanged.
    ''' </summary>
    Private Sub sfondoda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sfondoda.SelectedIndexChanged

        If sfondoda.SelectedItem = "Blu" Then
            terzocolore = "[a=12]"
        End If
        If sfondoda.SelectedItem = "Blu" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Verde" Then
            terzocolore = "[a=9]"
        End If
        If sfondoda.SelectedItem = "Verde" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Rosso" Then
            terzocolore = "[a=4]"
        End If
        If sfondoda.SelectedItem = "Rosso" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Viola" Then
            terzocolore = "[a=47]"
        End If
        If sfondoda.SelectedItem = "Viola" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Arancione" Then
            terzocolore = "[a=7]"
        End If
        If sfondoda.SelectedItem = "Arancione" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Giallo" Then
            terzocolore = "[a=8]"
        End If
        If sfondoda.SelectedItem = "Giallo" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Verde acqua" Then
            terzocolore = "[a=31]"
        End If
        If sfondoda.SelectedItem = "Verde acqua" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Celeste" Then
            terzocolore = "[a=11]"
        End If
        If sfondoda.SelectedItem = "Celeste" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Grigio" Then
            terzocolore = "[a=15]"
        End If
        If sfondoda.SelectedItem = "Grigio" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Nero" Then
            terzocolore = "[a=1]"
        End If
        If sfondoda.SelectedItem = "Nero" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Bianco" Then
            terzocolore = "[a=0]"
        End If
        If sfondoda.SelectedItem = "Bianco" Then
            sfondoa.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Sets the closing [/a=N] background tag independently of sfondoda. It remains Nothing, and so
    ''' adds no text, until an item here is chosen.
    ''' </summary>
    Private Sub sfondoa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sfondoa.SelectedIndexChanged

        If sfondoa.SelectedItem = "Blu" Then
            quartocolore = "[/a=12]"
        End If


        If sfondoa.SelectedItem = "Verde" Then
            quartocolore = "[/a=9]"
        End If


        If sfondoa.SelectedItem = "Rosso" Then
            quartocolore = "[/a=4]"
        End If


        If sfondoa.SelectedItem = "Viola" Then
            quartocolore = "[/a=47]"
        End If


        If sfondoa.SelectedItem = "Arancione" Then
            quartocolore = "[/a=7]"
        End If

        If sfondoa.SelectedItem = "Giallo" Then
            quartocolore = "[/a=8]"
        End If

        If sfondoa.SelectedItem = "Verde acqua" Then
            quartocolore = "[/a=31]"
        End If

        If sfondoa.SelectedItem = "Celeste" Then
            quartocolore = "[/a=11]"
        End If

        If sfondoa.SelectedItem = "Grigio" Then
            quartocolore = "[/a=15]"
        End If


        If sfondoa.SelectedItem = "Nero" Then
            quartocolore = "[/a=1]"
        End If

        If sfondoa.SelectedItem = "Bianco" Then
            quartocolore = "[/a=0]"
        End If

    End Sub
End Class
